''' <summary>
''' CENTRAL. Ixverenr un envío de ventas recibido (IdBaseDatos = Id del envío en la central).
''' IniciarDescarga => DownloadFolder y ListaDescargas (el comando 102 queda limitado a esa carpeta).
''' FinalizarOk => el envío ya ixverendo se borra (carpeta y registro).
''' ON_ERROR => CadenaError
''' </summary>
Public Class CmdExe005_CentralIxverenrVentas
    Inherits CmdDTO005_CentralIxverenrVentas

    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        Me.CadenaError = ""
        ' DownloadFolder starts at the central receptions root. It is replaced by the send's own
        ' folder only when IniciarDescarga passes its checks, so every failure path reports the
        ' root.
        Me.DownloadFolder = MiAplicacion.DirectorioRecepcionesEnCentral
        Me.ListaDescargas.Clear()

        'COMPROBAR PERMISO:
        Dim RetornoPermisos As String = CmdExe104_AccessControl.PuedoAcceder(ComandosDeSesion)
        If RetornoPermisos <> "" Then
            Me.CadenaError = RetornoPermisos
            ForzarCierreConexion = True
            Return
        End If

        ' The send is looked up by IdBaseDatos. It must match the request's Marca and Aplicacion
        ' ignoring case, and its Empresa and VersionDatos exactly. This read is outside any Try,
        ' so a database exception leaves the method.
        Dim Envio As BD_Envio = MiAplicacion.Instancia.BaseDatos.CentralLeerEnvio(Me.IdBaseDatos)
        If Envio Is Nothing Then
            Me.CadenaError = "NO EXISTE EL ENVÍO ESPECIFICADO"
        ElseIf (String.Compare(Envio.Marca, Me.Marca, True) <> 0) Then
            Me.CadenaError = "MARCA INCORRECTA"
        ElseIf (String.Compare(Envio.Aplicacion, Me.Aplicacion, True) <> 0) Then
            Me.CadenaError = "APLICACIÓN INCORRECTA"
        ElseIf (Envio.Empresa <> Me.Empresa) Then
            Me.CadenaError = "NÚMERO DE EMPRESA INCORRECTA"
        ElseIf (Envio.VersionDatos <> Me.VersionDatos) Then
            Me.CadenaError = "VERSIÓN DE DATOS INCORRECTA"
        Else
            Select Case Me.Accion
                Case TipoAccion.IniciarDescarga
                    ' The stored folder must lie inside the central receptions root before command
                    ' 102 is pointed at it. Otherwise the error is set and ListaDescargas stays
                    ' empty.
                    If Not FileSystemUtils.PathInsideBaseDirectory(Envio.DirectorioDatosLocal, MiAplicacion.DirectorioRecepcionesEnCentral) Then
                        Me.CadenaError = "DIRECTORIO DE ENVÍO INCORRECTO"
                        Return
                    End If
                    Me.DownloadFolder = Envio.DirectorioDatosLocal
                    Me.CadenaError = SetCmdDownload(ComandosDeSesion, Me.DownloadFolder)
                    ' Files are listed only when command 102 was set and the folder exists. A
                    ' missing folder gives an empty list with no error.
                    If Me.CadenaError = "" AndAlso My.Computer.FileSystem.DirectoryExists(Envio.DirectorioDatosLocal) Then
                        For Each Archivo As String In My.Computer.FileSystem.GetFiles(Envio.DirectorioDatosLocal, FileIO.SearchOption.SearchAllSubDirectories)
                            Me.ListaDescargas.Add(Archivo)
                        Next
                    End If

                ' CancelarProceso only goes through the header checks above and deletes nothing.
                Case TipoAccion.CancelarProceso

                Case TipoAccion.FinalizarOk
                    ' The record is removed only if the folder deletion reported no error, so a
                    ' failed deletion keeps both the record and its error text.
                    Me.CadenaError = FileSystemUtils.BorrarCarpetaySubcarpetas(Envio.DirectorioDatosLocal)
                    If Me.CadenaError = "" Then Me.CadenaError = MiAplicacion.Instancia.BaseDatos.CentralBorrarEnvio(Envio.Id)
            End Select
        End If
    End Sub

    '---> Poner la carpeta de Descarga en el comando de descarga de forma dinámica.
    Private Function SetCmdDownload(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), CarpetaBase As String) As String
        ' Returns an empty string on success or the error text otherwise. Command 102 is taken
        ' from the session dictionary under key 102, and a failed cast to CmdExe102_DownloadFile
        ' is reported through the Catch.
        Try
            If ComandosDeSesion.ContainsKey(102) = False Then
                Return "ERROR COMANDO IXVERENR VENTAS: EL COMANDO DOWNLOAD NO ES ACCESIBLE"
            End If
            Dim CmdDownload As CmdExe102_DownloadFile = ComandosDeSesion(102)
            CmdDownload.DownloadFile_CarpetaBase = CarpetaBase
            Return ""
        Catch ex As Exception
            Return "ERROR COMANDO IXVERENR VENTAS: EXCEPCIÓN DEL COMANDO DOWNLOAD: " & ex.Message()
        End Try
    End Function

End Class
