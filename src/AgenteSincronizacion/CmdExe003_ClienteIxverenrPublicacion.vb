Imports RecursosComunes.Community

''' <summary>
''' CLIENTE. Ixverenr una Publicación descargada.
''' ON_SUCCESS => Listado del contenido del directorio con el resultado (si todo OK, vacío).
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe003_ClienteIxverenrPublicacion
    Inherits CmdDTO003_ClienteIxverenrPublicacion

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)

        '===========================================================================================
        '---> Inicializar objetos de retorno
        Me.CadenaError = ""

        '---> Directorio de descargas.
        Me.DownloadFolder = MiAplicacion.DirectorioPublicacionesEnCliente

        ' Cleared before validation, so every error reply carries an empty list.
        Me.ListaDescargas.Clear()

        '---> Leer el registro correspondiente a la publicación
        Dim RegLocalPublicacion As BD_Publicacion = MiAplicacion.Instancia.BaseDatos.ClienteLeerPublicacion(Me.IdPublicacion)

        '---> Comprobaciones previas
        If RegLocalPublicacion Is Nothing Then
            ' Checks run in order and only the first failure is reported. Marca and Aplicacion
            ' compare case-insensitively; Empresa and VersionDatos must match exactly.
            Me.CadenaError = "NO EXISTE LA PUBLICACIÓN ESPECIFICADA"
        ElseIf (String.Compare(RegLocalPublicacion.Marca, Me.Marca, True) <> 0) Then
            Me.CadenaError = "MARCA INCORRECTA"
        ElseIf (String.Compare(RegLocalPublicacion.Aplicacion, Me.Aplicacion, True) <> 0) Then
            Me.CadenaError = "APLICACIÓN INCORRECTA"
        ElseIf (RegLocalPublicacion.Empresa <> Me.Empresa) Then
            Me.CadenaError = "NÚMERO DE EMPRESA INCORRECTA"
        ElseIf (RegLocalPublicacion.VersionDatos <> Me.VersionDatos) Then
            Me.CadenaError = "VERSIÓN DE DATOS INCORRECTA"
        Else
            '---> Ejecutar acciones correspondientes segun el modo de ejecución del comando

            Select Case Me.Accion

                Case CmdDTO003_ClienteIxverenrPublicacion.TipoAccion.IniciarDescarga

                    '---> Crear carpeta específica para guardar la publicación.
                    If Not FileSystemUtils.IsSafeDirectory(RegLocalPublicacion.DirectorioDatosLocal) Then
                        ' DownloadFolder keeps the general publications directory when the
                        ' record's folder is refused.
                        Me.CadenaError = "DIRECTORIO DE PUBLICACIÓN INCORRECTO"
                    Else

                        '---> Aplicar a partir de ese punto DirectorioDatosLocal
                        Me.DownloadFolder = RegLocalPublicacion.DirectorioDatosLocal

                        '---> Poner la carpeta de Descarga en el comando de descarga de forma dinámica.
                        Dim StrResult As String = SetCmdDownload(ComandosDeSesion, Me.DownloadFolder)
                        If StrResult <> "" Then
                            ' The file listing is skipped when the download command could not be
                            ' configured.
                            Me.CadenaError = StrResult

                        ElseIf My.Computer.FileSystem.DirectoryExists(RegLocalPublicacion.DirectorioDatosLocal) Then

                            '---> Analizar los archivos con exito.
                            Dim ListaArchivos As System.Collections.ObjectModel.ReadOnlyCollection(Of String) = My.Computer.FileSystem.GetFiles(RegLocalPublicacion.DirectorioDatosLocal, FileIO.SearchOption.SearchAllSubDirectories)

                            '---> Copiar la lista en el retorno
                            For Each Archivo As String In ListaArchivos
                                ListaDescargas.Add(Archivo)
                            Next

                        End If
                    End If

                ' Cancelling deliberately does nothing: the publication stays unmarked and its
                ' files stay in place.
                Case CmdDTO003_ClienteIxverenrPublicacion.TipoAccion.CancelarProceso


                Case CmdDTO003_ClienteIxverenrPublicacion.TipoAccion.FinalizarOk

                    '---> Marcar la Publicación como ixverenda
                    Dim StrResult As String = AccionesPublicacionesCliente.MarcarPublicacionComoIxverenda(RegLocalPublicacion, Me.ID_BaseDatos)
                    ' Only FinalizarOk changes stored state, marking the publication as ixverented
                    ' for this ID_BaseDatos.
                    If StrResult <> "" Then
                        Me.CadenaError = StrResult
                    Else
                        '---> OK
                    End If

            End Select

        End If

        '===========================================================================================

    End Sub

    '---> Poner la carpeta de Descarga en el comando de descarga de forma dinámica.
    Private Function SetCmdDownload(ByVal ComandosDeSesion As Generic.Dictionary(Of Integer, ICommandDTO),
                                    ByVal CarpetaBase As String) As String
        '==========================================================================================================
        Try
            '---> Poner la carpeta de Descarga en el comando de descarga de forma dinámica.
            If ComandosDeSesion.ContainsKey(102) = False Then
                ' The download command must be registered in the session under key 102 for a later
                ' download to use the folder.
                Return "ERROR COMANDO DESCARGAR PUBLICACIÓN: EL COMANDO DOWNLOAD NO ES ACCESIBLE"
            End If

            '---> Cargar variables para la descarga.
            Dim CmdDownload As CmdExe102_DownloadFile = ComandosDeSesion(102)
            ' Sets the folder on the session's own download command instance, so later downloads
            ' in this session write under CarpetaBase. A wrong type under key 102 throws on the
            ' cast and is reported by the Catch.
            CmdDownload.DownloadFile_CarpetaBase = CarpetaBase

            '---> OK
            Return ""

        Catch ex As Exception
            Return "ERROR COMANDO PUBLICAR: EXCEPCIÓN DEL COMANDO DOWNLOAD: " & ex.Message()
        End Try
        '==========================================================================================================
    End Function


End Class
