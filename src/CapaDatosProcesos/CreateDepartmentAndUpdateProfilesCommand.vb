' Handles the "createdepartmentandupdateprofile" command. EjecutarProceso first saves a new
' department, then appends a line for it to each target profile and reports back through the
' output object. A failure before or during the department save sets ErrorMessage and ends the
' request. A failure on a single profile only adds a line to ListaErroresArticulo and the loop
' goes on to the next profile. CrearObjetoSalida builds an output that carries only an error text,
' and onDispose has nothing to release.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class CreateDepartmentAndUpdateProfilesCommand

    Inherits CapaUtil.BdpSocketCommand(Of wsInputCreateDepartmentAndUpdateProfiles, wsOutputCreateDepartmentAndUpdateProfiles)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "createdepartmentandupdateprofile"
        End Get
    End Property

    ''' <summary>
    ''' Creates the department (code Code, or the next free one with AutomaticCode) from the
    ''' request's texts and printer level, then adds it to the profiles of ProfileList (every
    ''' profile with AllProfiles). A profile that cannot take it adds a line to
    ''' ListaErroresArticulo and the others go on.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputCreateDepartmentAndUpdateProfiles, pOutputParam As wsOutputCreateDepartmentAndUpdateProfiles, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' With MostrarMensajesError off, failures are read back below from CadenaExcepcion and
        ' RapportErroresMantenimiento and copied into ErrorMessage.
        Dim Depto As New DepartmentLookup(False, False) With {.MostrarMensajesError = False}
        Dim Iniciado As Boolean
        If pInputParam.AutomaticCode Then
            Iniciado = Depto.NuevoConBloqueoAutocodigo()
        Else
            Iniciado = Depto.NuevoConBloqueo(CDec(pInputParam.Code))
        End If
        If Not Iniciado Then
            pOutputParam.ErrorMessage = Depto.CadenaExcepcion
            Exit Sub
        End If

        ' If(x, "") writes an empty string instead of Nothing when the request leaves a text out.
        Depto.CurrentRow.Descripcion = If(pInputParam.Description, "")
        Depto.CurrentRow.Descripcion_Abreviada = If(pInputParam.ShortDescription, "")
        Depto.CurrentRow.Desc_Grafico_Lin1 = If(pInputParam.GraphDescription1, "")
        Depto.CurrentRow.Desc_Grafico_Lin2 = If(pInputParam.GraphDescription2, "")
        Depto.CurrentRow.Desc_Grafico_Lin3 = If(pInputParam.GraphDescription3, "")
        Depto.CurrentRow.Nivel_Impresion = pInputParam.PrinterLevel
        Depto.RellenaNulosCabecera()
        If Not Depto.Grabar(False, True, True, True) Then
            pOutputParam.ErrorMessage = Depto.RapportErroresMantenimiento()
            Exit Sub
        End If

        ' When AllProfiles is set, ProfileList is ignored and replaced by whatever GetAllProfiles
        ' returns.
        Dim Perfiles As List(Of ProfilesListInfo) = pInputParam.ProfileList
        If pInputParam.AllProfiles Then Perfiles = New ProfileArticleService().GetAllProfiles()
        Dim Perfil As New ProfileLineValidator(True) With {.MostrarMensajesError = False}
        For Each Destino As ProfilesListInfo In Perfiles
            ' OrElse short-circuits, so Leer runs only for codes 1..999. For example, profile 0 or
            ' 1000 gets translated text 20610, formatted with code 400716 and the profile number,
            ' and gets no line.
            If Destino.Profile < 1 OrElse Destino.Profile > 999 OrElse Not Perfil.Leer(Destino.Profile) Then
                pOutputParam.ListaErroresArticulo.Add(String.Format(Traducs.Traducs.Traduc(20610), CType(400716, ErrorMessages.ErrorCode), Destino.Profile))
                Continue For
            End If
            ' The department goes last in the profile, with the settings the profile line copies
            ' from its department (those of the same name).
            Dim Linea As CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow = CType(Perfil.Lin(1).NewRow(), CapaDatos.DsPerfilesArticulos.Departamentos_PerfilesRow)
            ' Copies every line column that also exists on the department row, skipping Perfil,
            ' Linea and Posicion, which are set just below.
            For Each Columna As DataColumn In Perfil.Lin(1).Columns
                If Columna.ColumnName <> "Perfil" AndAlso Columna.ColumnName <> "Linea" AndAlso Columna.ColumnName <> "Posicion" AndAlso
                   Depto.CurrentRow.Table.Columns.Contains(Columna.ColumnName) Then Linea(Columna) = Depto.CurrentRow(Columna.ColumnName)
            Next
            Linea.Perfil = Destino.Profile
            Linea.Linea = Perfil.Lineas_MaximoValorEntero(1) + 1
            Linea.Posicion = Perfil.Lineas_MaximoValorEntero(1, "Posicion") + 1
            ' Codigo is read from the department row after it was saved, so an automatic code is
            ' the one just written.
            Linea.Cod_Departamento = Depto.CurrentRow.Codigo
            Perfil.Lin(1).Rows.Add(Linea)
            ' The department stays saved even when a profile save fails; only that profile's
            ' report is collected.
            If Not Perfil.Grabar(False, True, True, True) Then pOutputParam.ListaErroresArticulo.Add(Perfil.RapportErroresMantenimiento())
        Next
    End Sub

    ''' <summary>
    ''' Builds the output holding only sError as ErrorMessage.
    ''' </summary>
    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputCreateDepartmentAndUpdateProfiles
        Return New wsOutputCreateDepartmentAndUpdateProfiles With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
