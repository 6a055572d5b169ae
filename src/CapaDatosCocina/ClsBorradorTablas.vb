' Deletes or copies the rows of a set of database tables chosen by marking entries in a table
' catalogue loaded once at construction. Marcar sets or clears marks over a table and the entries
' nested below it, and NecesitamosFiltro tells callers whether range values are needed.
' BorrarMarcados then visits marked tables from the deepest level up, and TraspasarMarcados from
' level 1 down. Both per-table methods build the same WHERE clause from the table's filter
' letters. Deletions and file removals are appended to a shared log file, and progress is reported
' through events.
Imports System.IO
Imports Microsoft.Win32
Imports CapaUtil.zTableAdapter
Imports CapaUtil

Public Class ClsBorradorTablas

    ''' <summary>
    ''' Filled once in the constructor. Marcar relies on its Tablas array being ordered so that the
    ''' entries right after a table with a greater Nivel sit below it.
    ''' </summary>
    Public Conjunto As ConjuntoTablas

    Public Sub New()
        Conjunto = zEstructuraBD.DameInfoConjuntoTablas()
    End Sub

    Public Event estado_borrador(estado As String)
    ''' <summary>
    ''' Stops at the first table that fails, so the tables already deleted stay deleted. An empty
    ''' string means success, and any other value is the message to show.
    ''' </summary>
    Public Function BorrarMarcados(TermIni As Decimal, TermFin As Decimal, FechaIni As Date, FechaFin As Date, TipoDoc As Decimal, NoFiltrar As Boolean,
                                   Optional tadest As zTableAdapter = Nothing) As String
        AddLogBorrado(" --------------------------------------")

        With Conjunto
            ' Deepest level first, so the entries below a table are removed before that table
            ' itself.
            For I As Integer = .MaxNivel To 1 Step -1
                For iG As Integer = 0 To .Tablas.GetUpperBound(0)
                    With .Tablas(iG)
                        If .Nivel = I AndAlso .Marcado = True Then
                            RaiseEvent estado_borrador("Borrando tabla " & .NombreTabla & "...")
                            If BorrarTabla(Conjunto.Tablas(iG), TermIni, TermFin, FechaIni, FechaFin, TipoDoc, NoFiltrar, tadest) = False Then
                                ' When no target adapter is passed, CrearDatosMinimos runs on both
                                ' the failure and success paths.
                                If tadest Is Nothing Then ClsDatosMinimos.CrearDatosMinimos()
                                Return "NO SE HAN PODIDO BORRAR TODAS LAS TABLAS INDICADAS"
                            End If
                        End If
                    End With
                Next
            Next
        End With
        If tadest Is Nothing Then ClsDatosMinimos.CrearDatosMinimos()
        Return ""
    End Function

    ''' <summary>
    ''' Returns True without touching tables that are not Activo or not SoyTablaBorrable, so skipped
    ''' tables count as success.
    ''' </summary>
    Public Function BorrarTabla(TB As DefinicionTabla, TermIni As Decimal, TermFin As Decimal, FechaIni As Date, FechaFin As Date, TipoDoc As Decimal, NoFiltrar As Boolean,
                                Optional tadest As zTableAdapter = Nothing) As Boolean

        Dim Where As String = ""
        ' For example, Filtro "TF" with terminals 1 to 3 gives "Terminal >= 1 AND Terminal <= 3
        ' AND " followed by the FechaEntre condition for Fecha. An empty Where deletes every row.
        If TB.Filtro <> "" And Not NoFiltrar Then
            If TB.Filtro.Contains("T") Then
                If Where <> "" Then Where &= " AND "
                Where &= String.Format("Terminal >= {0} AND Terminal <= {1}", TermIni, TermFin)
            End If
            If TB.Filtro.Contains("F") Then
                If Where <> "" Then Where &= " AND "
                Where &= zSQL.FechaEntre("Fecha", FechaIni, FechaFin)
            End If
            If TB.Filtro.Contains("D") Then
                ' A TipoDoc of 0 or less adds no condition, so every document type is included.
                If TipoDoc > 0 Then
                    If Where <> "" Then Where &= " AND "
                    Where &= String.Format("Tipo = {0} ", TipoDoc)
                End If
            End If
            If TB.Filtro.Contains("P") Then
                If Where <> "" Then Where &= " AND "
                Where &= zSQL.FechaEntre("FechaHora_Entrada", FechaIni, FechaFin)
            End If
        End If
        ' A passed adapter replaces the class's own adapter for the delete, and the method returns
        ' here without falling through.
        If Not tadest Is Nothing Then
            If TB.Activo AndAlso TB.SoyTablaBorrable Then
                ' The log entry is written before the delete runs, so it records an attempt and
                ' not a confirmed result.
                AddLogBorradoTabla(TB.NombreTabla, Where)
                tadest.TimeOut = 1800
                If tadest.Borrar(TB.NombreTabla, Where, "") = False Then
                    zInterCU.MessageBoxOk("ERROR AL BORRAR LA TABLA: " & TB.NombreTabla & vbCrLf & "(" & tadest.ErrorDescripcion & ")", MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
                    Return False
                End If
            End If
            Return True
        End If
        If TB.Activo AndAlso TB.SoyTablaBorrable Then
            AddLogBorradoTabla(TB.NombreTabla, Where)
            Ta.TimeOut = 1800
            If Ta.Borrar(TB.NombreTabla, Where, "") = False Then
                zInterCU.MessageBoxOk("ERROR AL BORRAR LA TABLA: " & TB.NombreTabla & vbCrLf & "(" & Ta.ErrorDescripcion & ")", MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
                Return False
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Empty names are skipped. A file that fails to delete is passed over silently after being
    ''' logged.
    ''' </summary>
    Private Sub BorraFicherosRemotos(sPath As String, Patron As String)
        For Each F As String In zClsAplicacion.RemoteFileSystem.GetFilesIO(sPath, Patron, SearchOption.TopDirectoryOnly)
            Try
                If F = "" Then Continue For
                AddLogBorradoFichero(F)
                zClsAplicacion.RemoteFileSystem.DeleteFile(F)
            Catch ex As Exception
                'Mal asunto, no somos capaces de borrarlo, lo dejamos pasar.
            End Try
        Next
    End Sub

    Protected Sub AddLogBorradoTabla(sTabla As String, sWhere As String)
        If sWhere = "" Then
            AddLogBorrado(String.Format("TABLE: {0}", sTabla))
        Else
            AddLogBorrado(String.Format("TABLE: {0}  - WHERE: {1}", sTabla, sWhere))
        End If
    End Sub

    Protected Sub AddLogBorradoFichero(sFichero As String)
        AddLogBorrado(String.Format("FILE: {0}", sFichero))
    End Sub

    Protected Sub AddLogBorrado(sContenido As String)
        ' Every entry goes to one log file under the DatosClientes path. WriteAllText is called
        ' with True, so the file grows across runs instead of being replaced.
        Dim sFich = zClsAplicacion.Rutas.DatosClientes & "\LogBorrado.log"
        ' Each line starts with a timestamp in yyyyMMdd-HHmmss form and a hyphen, then the
        ' content.
        sContenido = String.Format("{0}-{1}{2}", DateTime.Now.ToString("yyyyMMdd-HHmmss"), sContenido, vbCrLf)
        zClsAplicacion.RemoteFileSystem.WriteAllText(sFich, sContenido, True)
    End Sub

    ''' <summary>
    ''' Returns True as soon as one marked table has a non-empty filter. Callers can use it to
    ''' decide whether terminal, date or type ranges must be asked for.
    ''' </summary>
    Public Function NecesitamosFiltro() As Boolean

        With Conjunto
            For iG As Integer = 0 To .Tablas.GetUpperBound(0)
                If .Tablas(iG).Marcado = True AndAlso .Tablas(iG).Filtro <> "" Then
                    Return True
                End If
            Next
        End With

        Return False
    End Function

    ''' <summary>
    ''' Acts only on the first table whose name matches. Its IndiceGeneral is used as the array
    ''' index for the positional overload, and False means no name matched.
    ''' </summary>
    Public Function Marcar(sTabla As String, b As Boolean) As Boolean
        Dim padreG As Integer = -1
        For Each tb As CapaUtil.DefinicionTabla In Conjunto.Tablas
            If tb.NombreTabla = sTabla Then
                RaiseEvent estado_borrador("Marcando tabla " & sTabla & "...")
                padreG = tb.IndiceGeneral
                Marcar(padreG, b)
                Return True
            End If
        Next
        Return False
    End Function

    Public Sub Marcar(pG As Integer, b As Boolean)
        ' An index outside the array is ignored silently.
        If pG < 0 OrElse pG > Conjunto.Tablas.GetUpperBound(0) Then Exit Sub

        Dim padre As DefinicionTabla = Conjunto.Tablas(pG)
        Dim nivel As Integer = padre.Nivel
        padre.Marcado = b

        Dim iP As Integer
        ' Marks spread forward until the next entry at the same or a shallower level. With levels
        ' [1,2,3,2,1], marking index 1 changes indices 1 and 2 and stops at index 3.
        For iG As Integer = pG + 1 To Conjunto.Tablas.GetUpperBound(0)
            With Conjunto.Tablas(iG)
                If .Nivel <= nivel Then Exit For
                .Marcado = b
            End With
        Next

        ' Clearing a mark also clears the nearest entry above it at each shallower level. With
        ' levels [1,2,3,2,1], unmarking index 2 clears index 1, then index 0. Setting a mark never
        ' marks the ancestors.
        If Not b AndAlso nivel > 1 Then
            iP = nivel - 1
            For iG As Integer = pG - 1 To 0 Step -1
                If iP <= 0 Then Exit For
                With Conjunto.Tablas(iG)
                    If .Nivel = iP Then
                        iP -= 1
                        .Marcado = False
                    End If
                End With
            Next
        End If
    End Sub

#Region "Traspasos"

    Public Event estado_traspaso(estado As String)
    ''' <summary>
    ''' This adapter is used for deletes when no other adapter is passed, and it is always the
    ''' source of transfers. WithEvents lets its copy progress reach Ta_FilasCopiadas.
    ''' </summary>
    Private WithEvents Ta As New zTableAdapter
    Public Function TraspasarMarcados(TaEmpresaDestino As zTableAdapter, TermIni As Decimal, TermFin As Decimal, FechaIni As Date, FechaFin As Date, TipoDoc As Decimal, NoFiltrar As Boolean) As String

        With Conjunto
            ' Shallowest level first, the opposite order to deletion, so a table reaches the
            ' destination before the entries below it.
            For I As Integer = 1 To .MaxNivel
                For iG As Integer = 0 To .Tablas.GetUpperBound(0)
                    With .Tablas(iG)
                        If .Nivel = I AndAlso .Marcado = True Then
                            RaiseEvent estado_traspaso("Traspasando tabla " & .NombreTabla & "...")
                            If TraspasarTabla(TaEmpresaDestino, Conjunto.Tablas(iG), TermIni, TermFin, FechaIni, FechaFin, TipoDoc, NoFiltrar) = False Then
                                Return "NO SE HAN PODIDO TRASPASAR TODAS LAS TABLAS INDICADAS"
                            End If
                        End If
                    End With
                Next
            Next
        End With
        Return ""
    End Function
    Public Function TraspasarTabla(TaEmpresaDestino As zTableAdapter, TB As DefinicionTabla, TermIni As Decimal, TermFin As Decimal, FechaIni As Date, FechaFin As Date, TipoDoc As Decimal, NoFiltrar As Boolean) As Boolean

        Dim Where As String = ""
        ' The T, F, D and P letters build conditions here.
        If TB.Filtro <> "" And Not NoFiltrar Then
            If TB.Filtro.Contains("T") Then
                If Where <> "" Then Where &= " AND "
                Where &= String.Format("Terminal >= {0} AND Terminal <= {1}", TermIni, TermFin)
            End If
            If TB.Filtro.Contains("F") Then
                If Where <> "" Then Where &= " AND "
                Where &= zSQL.FechaEntre("Fecha", FechaIni, FechaFin)
            End If
            If TB.Filtro.Contains("D") Then
                If TipoDoc > 0 Then
                    If Where <> "" Then Where &= " AND "
                    Where &= String.Format("Tipo = {0} ", TipoDoc)
                End If
            End If
            If TB.Filtro.Contains("P") Then
                If Where <> "" Then Where &= " AND "
                Where &= zSQL.FechaEntre("FechaHora_Entrada", FechaIni, FechaFin)
            End If
        End If

        ' Only tables flagged SoyTablaBD are copied, and the Activo flag is not checked here. A
        ' table that is not copied still returns True.
        If TB.SoyTablaBD Then
            Ta.TimeOut = 1800
            Try
                RaiseEvent estado_traspaso("Traspasando tabla " & TB.NombreTabla)
                Ta.BulkCopy(TB.NombreTabla, TaEmpresaDestino, "", Where, Nothing)
                ' Success is judged by an empty ErrorDescripcion after BulkCopy, not by any return
                ' value.
                If Ta.ErrorDescripcion <> "" Then
                    zInterCU.MessageBoxOk("ERROR AL TRASPASAR LA TABLA: " & TB.NombreTabla & vbCrLf & "(" & Ta.ErrorDescripcion & ")", MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
                    Return False
                End If
            Catch ex As Exception
                zInterCU.MessageBoxOk("ERROR AL TRASPASAR LA TABLA: " & TB.NombreTabla & vbCrLf & "(" & Ta.ErrorDescripcion & ")", MessageBoxIcon.Information, zMsgBox.EstiloBasico.Medio, 0, False)
                Return False
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Only the running count is forwarded, and Total is not used. Cancelar is never set here, so a
    ''' copy is not stopped from this handler.
    ''' </summary>
    Private Sub Ta_FilasCopiadas(nf As Long, Total As Long, ByRef Cancelar As Boolean) Handles Ta.FilasCopiadas
        RaiseEvent estado_traspaso("Registros copiados: " & nf)
    End Sub

#End Region

End Class
