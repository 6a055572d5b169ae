' Imports departments from a source table into the department store in three passes. It returns an
' empty string on success and an error message otherwise. The first pass creates one department
' per source row from fixed columns, fills the remaining fields with defaults and retries saves
' after resetting a bad grouping type. The second pass reopens each department and adds
' sub-department lines from columns 11 to 36, using two code lists to limit repeated nesting. The
' last step adds a default department 99 when the source has none, and progress text goes to the
' optional callback while problems go to the log.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports CapaDatos
Imports CapaUtil
Imports ControlFiscal
Imports ControlFiscal.ControlFiscalIU
Imports CapaDatos_Gestion
Imports Perifericos
Imports CapaRecursos
Imports Traducs.Traducs

Partial Public Class ArticleImporter3
    ''' <summary>
    ''' Collects codes of imported departments whose column 37 holds 1, each code once. It lives on
    ''' the instance and is never cleared here, so repeated calls keep adding to it.
    ''' </summary>
    Private _importedDepartmentCodes As New List(Of Decimal)

    ''' <summary>
    ''' The same DepartmentLookup and DatarowFATS objects are reused for every row: Enlazar rebinds
    ''' the wrapper, and Nuevo or Leer sets the current department before its fields are written.
    ''' </summary>
    Public Function ImportDepartments() As String
        Dim datdpt As DataTable = New DataTable
        Dim datpr As DataRow
        Dim datpr2 As CapaUtil.DatarowFATS = New CapaUtil.DatarowFATS
        Dim depar As DepartmentLookup = New DepartmentLookup(True, False)
        Dim rutaplu As String = "@" & "\Plus\"
        Dim rutaaux As String
        Dim arefr() As System.Data.DataColumn

        _progressCallback?.Invoke(Traduc(11940)) 'Exportando Departamentos
        datdpt = Me.LoadFatsTable(73, 1, 37)
        ' LoadFatsTable signals failure with Nothing, and the import then stops before anything is
        ' saved.
        If datdpt Is Nothing Then
            Return Traduc(11941) 'Error obteniendo Art?culos.
        End If

        WriteLog("--- DEPARTAMENTOS ---", 1)
        '  DEPARTAMENTOS
        ''''''''''''''''
        For Each datpr In datdpt.Select
            datpr2.Enlazar(datpr)
            _progressCallback?.Invoke(Traduc(11943) & datpr2.CampoCodigo(1, 0) & "...") 'Preparando Departamento n?  
            depar.Nuevo(datpr2.CampoCodigo(1, 0))
            depar.CurrentRow.Descripcion = datpr2.CampoString(2, 0)
            depar.CurrentRow.Descripcion_Abreviada = datpr2.CampoString(3, 0)
            Try
                ' Only the file name from column 4 is kept and placed under @\Plus\, so
                ' C:\img\cafe.bmp becomes @\Plus\cafe.bmp. An empty name stays empty, and any
                ' exception from a bad path leaves the department with no image.
                rutaaux = My.Computer.FileSystem.GetName(datpr2.CampoString(4, 0))
                If rutaaux <> "" Then rutaaux = (rutaplu & rutaaux)
            Catch ex As Exception
                rutaaux = ""
            End Try
            depar.CurrentRow.Ruta_Grafico = rutaaux
            depar.CurrentRow.Desc_Grafico_Lin1 = datpr2.CampoString(5, 0)
            depar.CurrentRow.Desc_Grafico_Lin2 = datpr2.CampoString(6, 0)
            depar.CurrentRow.Nivel_Impresion = datpr2.CampoDecimal(7, 1D)
            depar.CurrentRow.Tipo_Agrupacion_General = datpr2.CampoDecimal(9, 1D)
            depar.CurrentRow.Desc_Grafico_Lin3 = ""
            depar.CurrentRow.Color_Fondo = 16777215
            depar.CurrentRow.Color_Letra = 0
            depar.CurrentRow.Ruta_Imagen_Carta = ""
            depar.CurrentRow.Descripcion_Idioma1 = ""
            depar.CurrentRow.Descripcion_Idioma2 = ""
            depar.CurrentRow.Descripcion_Idioma3 = ""
            depar.CurrentRow.Descripcion_Idioma4 = ""
            depar.CurrentRow.TipoCarta = 1
            depar.CurrentRow.Tamanyo_PLUs = 1
            depar.CurrentRow.Desc_Grafico_Lin1_Vending = ""
            depar.CurrentRow.Desc_Grafico_Lin2_Vending = ""
            depar.CurrentRow.Desc_Grafico_Lin3_Vending = ""
            depar.CurrentRow.Ruta_Grafico_Vending = ""
            depar.CurrentRow.Color_Fondo_Vending = 16777215
            depar.CurrentRow.Color_Letra1_Vending = 1
            depar.CurrentRow.Color_Borde_Vending = 0
            depar.CurrentRow.Adaptar_Articulos_EnPantalla_Vending = False
            depar.CurrentRow.KeyWords = ""

            ' The code is recorded only when column 37 is 1 and the code is not already listed, so
            ' duplicate source rows add it once.
            If Not (_importedDepartmentCodes.Contains(depar.CurrentRow.Codigo) OrElse datpr2.CampoDecimal(37, 0D) <> 1) Then
                _importedDepartmentCodes.Add(depar.CurrentRow.Codigo)
            End If

            ' Grabar is retried for as long as it fails. A bad Tipo_Agrupacion_General is reset to
            ' 1 and saved again, and any other column in error drops this department and moves on
            ' to the next row. A failure with no column in error ends the whole import with its
            ' message.
            While Not depar.Grabar(False, True, True, True)
                arefr = CType(depar.CurrentRow, System.Data.DataRow).GetColumnsInError
                If arefr.Length > 0 Then
                    For Each colerr As System.Data.DataColumn In arefr
                        Select Case colerr.ColumnName
                            Case "Tipo_Agrupacion_General"
                                WriteLog("Tipo de Agrupación General para Departamento " & datpr2.CampoCodigo(1, 0) & " incorrecta, cambiada a Tipo 1", 1)
                                depar.CurrentRow.Tipo_Agrupacion_General = 1
                            Case Else
                                WriteLog("Departamento " & datpr2.CampoCodigo(1, 0) & " no generado." & depar.CadenaExcepcion, 2)
                                GoTo intv
                        End Select
                    Next
                Else
                    Return depar.CadenaExcepcion
                End If
            End While
intv:
        Next
        Dim ikli As New List(Of Long)
        Dim ikil As New List(Of Long)
        'lo ultimo, relaciones, si no ... el resto =0
        ' si todos 0, no hay
        Dim strsel As String = ""
        Dim liratot As Integer = 0
        ' Builds the filter C11<>0 OR C12<>0 ... OR C36<>0, which matches any source row naming at
        ' least one sub-department.
        For i = 11 To 35
            strsel = strsel & "C" & i.ToString & "<>0" & " OR "
        Next
        strsel = strsel & "C36<>0"

        For Each datpr In datdpt.Select
            datpr2.Enlazar(datpr)
            depar.Leer(datpr2.CampoCodigo(1, 0))
            _progressCallback?.Invoke(Traduc(11944) & datpr2.CampoCodigo(1, 0) & "...") 'Generando relaciones del Departamento n?  
            ' The filter runs on the whole table, so lines are skipped for every row only when no
            ' row has any. A department already listed as a sub-department of an earlier row is
            ' not given sub-departments itself.
            If ikil.Contains(datpr2.CampoCodigo(1, 0)) OrElse datdpt.Select(strsel).Length <= 0 Then GoTo seg
            For i = 11 To 36
                If datpr2.CampoCodigo(i, 0) = 0 Then GoTo nos
                Dim rw2 As DsDepartamentos.DepartamentosAsociadosRow
                ' The sub-department's own source row supplies its description from C2; a code
                ' with no matching row gives an empty description.
                Dim datur = datdpt.Select("C1='" & datpr2.CampoString(i, 0) & "'")
                liratot = liratot + 1
                rw2 = depar.Lin(1).NewRow
                ' Con_SubDepartamentos is set as soon as any non-zero column is seen, even when
                ' the line itself is not added.
                depar.CurrentRow.Con_SubDepartamentos = True
                rw2.Codigo = datpr2.CampoCodigo(1, 0)
                rw2.Linea = liratot
                rw2.SubDepartamento = datpr2.CampoCodigo(i, 0)
                If Not ikil.Contains(datpr2.CampoCodigo(i, 0)) Then ikil.Add(datpr2.CampoCodigo(i, 0))
                If Not datur Is Nothing And datur.Length > 0 Then
                    rw2.Descripcion = datur(0)("C2")
                Else
                    rw2.Descripcion = ""
                End If
                ' A line is added only when the sub-department code is not in ikli and the new row
                ' has no errors; the parent code is then recorded in ikli.
                If Not ikli.Contains(datpr2.CampoCodigo(i, 0)) Then
                    If Not CType(rw2, System.Data.DataRow).HasErrors Then depar.Lin(1).Rows.Add(rw2)
                    ikli.Add(datpr2.CampoCodigo(1, 0))
                End If
nos:        Next
seg:        liratot = 0
            ' Unlike the first pass, a failed save here is only logged, and the loop goes on to
            ' the next department.
            If Not depar.Grabar(False, True, True, True) Then
                WriteLog("Departamento " & datpr2.CampoCodigo(1, 0) & " no generado." & depar.CadenaExcepcion, 2)
            End If
        Next
        ' C1=99 is a numeric match, so a source department 99 prevents the default from being
        ' created. Otherwise 99 is built with translated texts and the same defaults as imported
        ' departments, and a failed save returns its message.
        If datdpt.Select("C1=99").Length <= 0 Then
            _progressCallback?.Invoke(Traduc(11945)) 'Generando Departamento por defecto.
            depar.Nuevo(99)
            depar.CurrentRow.Descripcion = Traduc(11946) 'Importaci?n con Sub-Departamentos
            depar.CurrentRow.Descripcion_Abreviada = Traduc(11947) 'Importaci?n
            depar.CurrentRow.Ruta_Grafico = ""
            depar.CurrentRow.Desc_Grafico_Lin1 = ""
            depar.CurrentRow.Desc_Grafico_Lin2 = ""
            depar.CurrentRow.Desc_Grafico_Lin3 = ""
            depar.CurrentRow.Nivel_Impresion = 1
            depar.CurrentRow.Tipo_Agrupacion_General = 1
            depar.CurrentRow.Color_Fondo = 16777215
            depar.CurrentRow.Color_Letra = 0
            depar.CurrentRow.Ruta_Imagen_Carta = ""
            depar.CurrentRow.Descripcion_Idioma1 = ""
            depar.CurrentRow.Descripcion_Idioma2 = ""
            depar.CurrentRow.Descripcion_Idioma3 = ""
            depar.CurrentRow.Descripcion_Idioma4 = ""
            depar.CurrentRow.TipoCarta = 1
            depar.CurrentRow.Tamanyo_PLUs = 1
            depar.CurrentRow.Desc_Grafico_Lin1_Vending = ""
            depar.CurrentRow.Desc_Grafico_Lin2_Vending = ""
            depar.CurrentRow.Desc_Grafico_Lin3_Vending = ""
            depar.CurrentRow.Ruta_Grafico_Vending = ""
            depar.CurrentRow.Color_Fondo_Vending = 16777215
            depar.CurrentRow.Color_Letra1_Vending = 1
            depar.CurrentRow.Color_Borde_Vending = 0
            depar.CurrentRow.Adaptar_Articulos_EnPantalla_Vending = False
            depar.CurrentRow.KeyWords = ""
            If Not depar.Grabar(False, True, True, True) Then Return depar.CadenaExcepcion
        End If
        ' An empty string tells the caller that every pass finished without a fatal error.
        ' Departments that were skipped or only logged are not reported here.
        Return ""
    End Function

End Class
