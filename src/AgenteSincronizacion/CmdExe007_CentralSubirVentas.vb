''' <summary>
''' CENTRAL. Recibir un envío de ventas de un cliente (IniciarSubida => UploadFolder para el comando 101;
''' FinalizarOk => registro del envío en la central; CancelarProceso => se borra lo subido).
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe007_CentralSubirVentas
    Inherits CmdDTO007_CentralSubirVentas

    ''' <summary>
    ''' Holds the folder of the upload in progress between calls on this instance. It is what
    ''' CancelarProceso deletes and what FinalizarOk stores in the record.
    ''' </summary>
    Private Estado_UploadFolder As String = ""      'Directorio de recepción en proceso ("" = en reposo)

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        CadenaError = ""
        ' UploadFolder is cleared on each call and set only by a successful IniciarSubida, so the
        ' client receives a folder only when command 101 was configured.
        UploadFolder = ""

        'COMPROBAR PERMISO:
        Dim RetornoPermisos As String = CmdExe104_AccessControl.PuedoAcceder(ComandosDeSesion)
        If RetornoPermisos <> "" Then
            CadenaError = RetornoPermisos
            ForzarCierreConexion = True
            Return
        End If

        Select Case Me.Accion
            Case TipoAccionSubida.IniciarSubida : IniciarSubida(ComandosDeSesion)
            Case TipoAccionSubida.CancelarProceso : CancelarProceso()
            Case TipoAccionSubida.FinalizarOk : FinalizarOk()
        End Select
    End Sub

    Private Sub IniciarSubida(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO))
        ' Starting again first discards any unfinished upload and its folder, so at most one
        ' reception is in progress per instance.
        CancelarProceso()

        ' The folder is built from the Envio header under the central receptions root and must
        ' resolve inside that root. If any check fails, Estado_UploadFolder stays empty after the
        ' cancel above.
        Dim Carpeta As String = MiAplicacion.Instancia.ComponerCarpetaMovimientos(MiAplicacion.DirectorioRecepcionesEnCentral, Envio.Marca, Envio.Aplicacion, Envio.Empresa,
                                                                                 Envio.VersionDatos, Envio.FechaEnvio, Envio.Terminal)
        Try
            If Not FileSystemUtils.PathInsideBaseDirectory(Carpeta, MiAplicacion.DirectorioRecepcionesEnCentral) Then
                CadenaError = "ERROR COMANDO SUBIR VENTAS: CARPETA DE RECEPCION NO VALIDA"
                Return
            End If
            If Not ComandosDeSesion.ContainsKey(101) Then
                CadenaError = "ERROR COMANDO SUBIR VENTAS: EL COMANDO UPLOAD NO ES ACCESIBLE"
                Return
            End If
            Dim Cmd101 As CmdExe101_UploadFile = ComandosDeSesion(101)
            Cmd101.UploadFile_CarpetaBase = Carpeta
        Catch ex As Exception
            CadenaError = "ERROR COMANDO SUBIR VENTAS: EXCEPCIÓN DEL COMANDO UPLOAD: " & ex.Message
            Return
        End Try

        UploadFolder = Carpeta
        Estado_UploadFolder = Carpeta
    End Sub

    Private Sub CancelarProceso()
        ' Deletion needs a recorded folder that is still inside the receptions root and exists on
        ' disk. The state is cleared either way.
        If Estado_UploadFolder <> "" AndAlso
           FileSystemUtils.PathInsideBaseDirectory(Estado_UploadFolder, MiAplicacion.DirectorioRecepcionesEnCentral) AndAlso
           My.Computer.FileSystem.DirectoryExists(Estado_UploadFolder) Then FileSystemUtils.BorrarCarpetaySubcarpetas(Estado_UploadFolder)
        Estado_UploadFolder = ""
    End Sub

    Private Sub FinalizarOk()
        ' FinalizarOk without a prior successful IniciarSubida is rejected, and nothing is
        ' written.
        If Estado_UploadFolder = "" Then
            CadenaError = "ERROR COMANDO SUBIR VENTAS: NO HAY NINGUNA SUBIDA EN CURSO"
            Return
        End If
        ' A shallow clone leaves the request's Envio unchanged. Id 0 lets LiteDB assign a new key
        ' on insert, and the stored folder is the one the files were uploaded to, not the path
        ' sent by the client.
        Dim Dato As BD_Envio = Envio.ClonadoSuperficial()
        Dato.Id = 0
        Dato.DirectorioDatosLocal = Estado_UploadFolder
        MiAplicacion.Instancia.BaseDatos.CentralInsertEnvio(Dato)
        Estado_UploadFolder = ""
    End Sub

    'ABORTAR (BORRAR FICHEROS RECIBIDOS) SI LA SESIÓN SE CIERRA A MEDIAS:
    Public Overrides Sub onSessionClosed()
        ' A session that closes mid-upload loses the partial files through the same cancel path.
        CancelarProceso()
    End Sub

End Class
