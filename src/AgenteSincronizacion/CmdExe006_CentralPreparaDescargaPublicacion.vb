''' <summary>
''' CENTRAL. Preparar la descarga de una publicación: lista sus ficheros y limita el comando 102 a su carpeta.
''' ON_SUCCESS => ListaDescargas
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe006_CentralPreparaDescargaPublicacion
    Inherits CmdDTO006_CentralPreparaDescargaPublicacion

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        Me.CadenaError = ""
        Me.ListaDescargas.Clear()

        'COMPROBAR PERMISO:
        Dim RetornoPermisos As String = CmdExe104_AccessControl.PuedoAcceder(ComandosDeSesion)
        If RetornoPermisos <> "" Then
            Me.CadenaError = RetornoPermisos
            ForzarCierreConexion = True
            Return
        End If

        Try
            ' An empty folder, or one outside the publications root, is refused before the disk or
            ' command 102 are touched.
            If String.IsNullOrEmpty(Me.CarpetaPublicacion) OrElse
               Not FileSystemUtils.PathInsideBaseDirectory(Me.CarpetaPublicacion, MiAplicacion.DirectorioPublicaciones) Then
                Me.CadenaError = "DIRECTORIO DE PUBLICACIÓN INCORRECTO"
                Return
            End If
            If Not My.Computer.FileSystem.DirectoryExists(Me.CarpetaPublicacion) Then
                Me.CadenaError = "NO EXISTE EL DIRECTORIO DE LA PUBLICACIÓN"
                Return
            End If

            ' Command 102 gets this folder as its base before the files are listed, so a missing
            ' command leaves ListaDescargas empty.
            If ComandosDeSesion.ContainsKey(102) = False Then
                Me.CadenaError = "ERROR COMANDO DESCARGAR PUBLICACIÓN: EL COMANDO DOWNLOAD NO ES ACCESIBLE"
                Return
            End If
            Dim CmdDownload As CmdExe102_DownloadFile = ComandosDeSesion(102)
            CmdDownload.DownloadFile_CarpetaBase = Me.CarpetaPublicacion

            ' Every file in the folder and its subfolders is added with the full path GetFiles
            ' returns. An exception midway leaves a partial list alongside the error text.
            For Each Archivo As String In My.Computer.FileSystem.GetFiles(Me.CarpetaPublicacion, FileIO.SearchOption.SearchAllSubDirectories)
                Me.ListaDescargas.Add(Archivo)
            Next
        Catch ex As Exception
            Me.CadenaError = ex.Message()
        End Try
    End Sub

End Class
