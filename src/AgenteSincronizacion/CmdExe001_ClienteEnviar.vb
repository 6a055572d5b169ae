Public Class CmdExe001_ClienteEnviar
    Inherits CmdDTO001_ClienteEnviar

    Private Enum EstadoPublicacion
        Reposo
        IniciadaPublicacionTotal
        IniciadaPublicacionParcial
    End Enum
    Private EstadoInterno As EstadoPublicacion = EstadoPublicacion.Reposo   'Controla los cambios de estado
    Private Estado_UploadFolder As String = ""                              'Directorio de recepción en proceso

    'Cuando el directorio CARPETA BASE existe, conozco de antemano el subdirectorio:
    Private CarpetaBaseDefecto As String = MiAplicacion.DirectorioRecepciones
    Private _Recepcion_BaseFolder As String = CarpetaBaseDefecto
    Public Property Recepcion_BaseFolder As String
        Get
            Return _Recepcion_BaseFolder
        End Get
        Set(value As String)
            _Recepcion_BaseFolder = FileSystemUtils.SafeDirectory(value, CarpetaBaseDefecto)
        End Set
    End Property

    'EJECUTAR EL COMANDO (SUBIR PAQUETE DE FICHEROS):
    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        CadenaError = ""
        UploadFolder = "" 'NO ASIGNAMOS UN VALOR, MANDAMOS SIEMPRE EL CONFIGURADO EN EL CMD019

        'ACCION INDICADA EN EL COMANDO:
        Select Case Me.Accion
            Case TipoAccion.IniciarEnvio : IniciarEnvio(ComandosDeSesion)
            Case TipoAccion.CancelarProceso : CancelarProceso()
            Case TipoAccion.FinalizarOk : FinalizarOk()
        End Select
    End Sub

    'INICIAR:
    Private Sub IniciarEnvio(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO))
        'Máquina de estados:
        CancelarProceso()

        'Componemos el directorio donde grabar los ficheros a subir:
        UploadFolder = MiAplicacion.Instancia.ComponerCarpetaMovimientos(_Recepcion_BaseFolder, Marca, Aplicacion, Empresa,
                                                                         VersionDatos, FechaPublicacion, Terminal)

        'Inyectamos el valor en el comando que sube el fichero:
        If Not SetCmdUpload(ComandosDeSesion, UploadFolder) Then Return

        'Configuramos el estado interno:
        AjustarEstadoInterno("", EstadoPublicacion.IniciadaPublicacionTotal, UploadFolder)
    End Sub

    'CANCELAR SINCRONIZACIÓN:
    Private Sub CancelarProceso()
        If EstadoInterno <> EstadoPublicacion.Reposo AndAlso Estado_UploadFolder <> "" Then
            If FileSystemUtils.PathInsideBaseDirectory(Estado_UploadFolder, _Recepcion_BaseFolder) AndAlso
               My.Computer.FileSystem.DirectoryExists(Estado_UploadFolder) Then FileSystemUtils.BorrarCarpetaySubcarpetas(Estado_UploadFolder)
        End If
        EstadoInterno = EstadoPublicacion.Reposo
        Estado_UploadFolder = ""
    End Sub

    'FINALIZAR OK:
    Private Sub FinalizarOk()
        'INSERTAR EN BASE DE DATOS (VERSIÓN 01: MAPEAMOS A MANO):
        BaseDatosNuevoEnvio()
        BaseDatosActualizaTerminalSync()

        'Máquina de estados:
        EstadoInterno = EstadoPublicacion.Reposo
        Estado_UploadFolder = ""
    End Sub
    Private Sub BaseDatosNuevoEnvio()
        Dim Dato As New BD_Envio
        With Dato
            .GUID = Guid.NewGuid.ToString
            .Marca = Marca
            .Aplicacion = Aplicacion
            .Empresa = Empresa
            .FechaEnvio = FechaPublicacion
            .VersionDatos = VersionDatos
            .ID_UsuarioCliente = ID_UsuarioCliente
            .DirectorioDatosLocal = Estado_UploadFolder
            .Terminal = Terminal
        End With
        MiAplicacion.Instancia.BaseDatos.ClienteInsertEnvio(Dato)
    End Sub
    Private Sub BaseDatosActualizaTerminalSync()
        Dim Criteria As New CmdBdpParamHeader(Marca, Aplicacion, Empresa)
        Dim lista As List(Of BD_SyncTerminal) = MiAplicacion.Instancia.BaseDatos.ClienteListaSyncTerminal(Criteria)
        For Each termi In lista
            If termi.Terminal = Terminal Then
                termi.EnvioCentralUltimo = Date.Now
                MiAplicacion.Instancia.BaseDatos.ClienteUpdateSyncTerminal(termi)
                Return
            End If
        Next
    End Sub

    'SOPORTE:
    Private Sub AjustarEstadoInterno(sCadenaError As String, EstadoInterno As EstadoPublicacion, sUploadFolder As String)
        CadenaError = sCadenaError
        Me.EstadoInterno = EstadoInterno
        Estado_UploadFolder = sUploadFolder
    End Sub

    'INYECTAR LA CARPETA DONDE SE SUBEN LOS FICHEROS:
    Private Function SetCmdUpload(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), CarpetaBase As String) As Boolean
        Try
            If Not FileSystemUtils.PathInsideBaseDirectory(CarpetaBase, _Recepcion_BaseFolder) Then
                UploadFolder = ""
                AjustarEstadoInterno("ERROR COMANDO PUBLICAR: CARPETA DE RECEPCION NO VALIDA", EstadoPublicacion.Reposo, "")
                Return False
            End If

            If Not ComandosDeSesion.ContainsKey(101) Then
                AjustarEstadoInterno("ERROR COMANDO PUBLICAR: EL COMANDO UPLOAD NO ES ACCESIBLE", EstadoPublicacion.Reposo, "")
                Return False
            End If

            Dim Cmd101 As CmdExe101_UploadFile = ComandosDeSesion(101)
            Cmd101.UploadFile_CarpetaBase = CarpetaBase
            Return True
        Catch ex As Exception
            AjustarEstadoInterno("ERROR COMANDO PUBLICAR: EXCEPCIÓN DEL COMANDO UPLOAD: " & ex.Message, EstadoPublicacion.Reposo, "")
            Return False
        End Try
    End Function

    'ABORTAR (BORRAR FICHEROS TEMPORALES O EN PROGRESO (CMD101)) SI ES NECESARIO:
    Public Overrides Sub onSessionClosed()
        CancelarProceso()
    End Sub

End Class
