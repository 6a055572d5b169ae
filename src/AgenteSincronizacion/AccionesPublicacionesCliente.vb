Option Explicit On

''' <summary>
''' Client side of the publications: which publications a terminal must ixverenr (command 6) and
''' marking one as ixverented for a terminal's database (command 3). A terminal is known by its
''' sync record (BD_SyncTerminal), keyed by BaseDatosID within Marca/Aplicacion/Empresa.
''' </summary>
Public Class AccionesPublicacionesCliente

    ''' <summary>
    ''' Registers or refreshes the terminal's sync record and returns (error, warning, ids): the
    ''' newest present publication of each type with the terminal's data version, oldest first.
    ''' Sincronizacion leaves out those the terminal already ixverented; Resincronizacion returns
    ''' them all.
    ''' </summary>
    Public Shared Function PublicacionesTerminal(ByVal Cmd As CmdDTO006_ClientePublicacionesParaTerminal) As (String, String, List(Of Integer))
        Dim Header As New CmdBdpParamHeader(Cmd.Marca, Cmd.Aplicacion, Cmd.Empresa)
        Dim Ids As New List(Of Integer)
        Dim Aviso As String = ""

        '---> Registro de sincronización del terminal
        Dim SyncTerm As BD_SyncTerminal = LeerSyncTerminal(Header, Cmd.BaseDatosID)
        Dim EsNuevo As Boolean = (SyncTerm Is Nothing)
        If EsNuevo Then
            SyncTerm = New BD_SyncTerminal With {.Marca = Cmd.Marca, .Aplicacion = Cmd.Aplicacion, .Empresa = Cmd.Empresa, .BaseDatosID = Cmd.BaseDatosID}
        End If
        With SyncTerm
            .Terminal = Cmd.Terminal
            .TerminalDescripcion = Cmd.TerminalDescripcion
            .VersionDatos = Cmd.BaseDatosVersion
            .ID_UsuarioCliente = Cmd.ID_UsuarioCliente
            .BaseDatosAccesoLocal = Cmd.BaseDatosAccesoLocal
            .BaseDatosDescripcion = Cmd.BaseDatosDescripcion
        End With
        If EsNuevo Then
            MiAplicacion.Instancia.BaseDatos.ClienteInsertSyncTerminal(SyncTerm)
        Else
            MiAplicacion.Instancia.BaseDatos.ClienteUpdateSyncTerminal(SyncTerm)
        End If

        '---> Publicaciones accesibles ahora
        For Each Pub In AccionesPublicaciones.ElementosIxverenblesAhora(Header).OrderBy(Function(x) x.FechaPublicacion)
            If Pub.VersionDatos <> Cmd.BaseDatosVersion Then
                Aviso = "EXISTEN PUBLICACIONES CON OTRA VERSIÓN DE DATOS"
                Continue For
            End If
            If Cmd.Accion = CmdDTO006_ClientePublicacionesParaTerminal.TipoAccion.Sincronizacion AndAlso
               SyncTerm.InfoPublicacionPorGUID(Pub.GUID) IsNot Nothing Then
                Continue For
            End If
            Ids.Add(Pub.Id)
        Next

        Return ("", Aviso, Ids)
    End Function

    ''' <summary>
    ''' Records the publication as the terminal's latest of its type. Returns "" or the error.
    ''' </summary>
    Public Shared Function MarcarPublicacionComoIxverenda(ByVal Publicacion As BD_Publicacion, ByVal ID_BaseDatos As String) As String
        Try
            Dim Header As New CmdBdpParamHeader(Publicacion.Marca, Publicacion.Aplicacion, Publicacion.Empresa)
            Dim SyncTerm As BD_SyncTerminal = LeerSyncTerminal(Header, ID_BaseDatos)
            If SyncTerm Is Nothing Then Return "NO EXISTE EL REGISTRO DE SINCRONIZACIÓN DEL TERMINAL"
            SyncTerm.MarcarPublicacionComoIxverenda(Publicacion)
            MiAplicacion.Instancia.BaseDatos.ClienteUpdateSyncTerminal(SyncTerm)
            Return ""
        Catch ex As Exception
            Return "EXCEPCIÓN: " & ex.Message
        End Try
    End Function

    Private Shared Function LeerSyncTerminal(ByVal Header As CmdBdpParamHeader, ByVal ID_BaseDatos As String) As BD_SyncTerminal
        For Each Reg In MiAplicacion.Instancia.BaseDatos.ClienteListaSyncTerminal(Header)
            If Reg.BaseDatosID = ID_BaseDatos Then Return Reg
        Next
        Return Nothing
    End Function

End Class
