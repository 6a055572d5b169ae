Public Class CmdExe001_CentralPublicar
    Inherits CmdDTO001_CentralPublicar

    Private EstadoInterno As TipoPublicacion = TipoPublicacion.SinAsignar   'Controla los cambios de estado
    Private EstadoInternoParam As String = ""                               'si el estado ha sido de tipo "Plantilla" (Planes, Tareas Programadas, etc)
    Private Estado_UploadFolder As String = ""                              'Directorio de publicación en proceso

    'Cuando el directorio CARPETA BASE existe, conozco de antemano el subdirectorio:
    Private CarpetaBaseDefecto As String = MiAplicacion.DirectorioPublicaciones
    Private _Publicar_BaseFolder As String = CarpetaBaseDefecto
    Public Property Publicar_BaseFolder As String
        Get
            Return _Publicar_BaseFolder
        End Get
        Set(value As String)
            _Publicar_BaseFolder = FileSystemUtils.SafeDirectory(value, CarpetaBaseDefecto)
        End Set
    End Property

    'EJECUTAR EL COMANDO (SUBIR PAQUETE DE FICHEROS):
    Public Overrides Sub Execute(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), ByRef ForzarCierreConexion As Boolean)
        CadenaError = ""
        UploadFolder = "" 'NO ASIGNAMOS UN VALOR, MANDAMOS SIEMPRE EL CONFIGURADO EN EL CMD019

        'COMPROBAR PERMISO:
        'El class 104 hace 2 cosas: comprueba la autorización y configura los comandos 101 que serán accesibles a posteriori.
        Dim RetornoPermisos As String = CmdExe104_AccessControl.PuedoAcceder(ComandosDeSesion)
        If RetornoPermisos <> "" Then
            CadenaError = RetornoPermisos
            ForzarCierreConexion = True
            Return
        End If

        'ACCION INDICADA EN EL COMANDO:
        Select Case Me.Accion
            Case TipoAccion.IniciarPublicacionConfig : CadenaError = AccionesPublicaciones.PuedoPublicarPlantilla(Me.Accion, Marca, Aplicacion, Empresa, FechaPublicacion, EsAFuturo, VersionDatos) : If CadenaError = "" Then IniciarPublicacionPlantilla(ComandosDeSesion)
            Case TipoAccion.IniciarPublicacionTotal : CadenaError = AccionesPublicaciones.PuedoPublicarTPC(Me.Accion, Marca, Aplicacion, Empresa, FechaPublicacion, EsAFuturo, VersionDatos) : If CadenaError = "" Then IniciarPublicacionTotal(ComandosDeSesion)
            Case TipoAccion.IniciarPublicacionParcial : CadenaError = AccionesPublicaciones.PuedoPublicarTPC(Me.Accion, Marca, Aplicacion, Empresa, FechaPublicacion, EsAFuturo, VersionDatos) : If CadenaError = "" Then IniciarPublicacionParcial(ComandosDeSesion)
            Case TipoAccion.CancelarProceso : CancelarProceso()
            Case TipoAccion.FinalizarOk : FinalizarOk()
        End Select
    End Sub

    '#########
    'PUBLICAR:

    'INICIAR:
    Private Sub IniciarPublicacionTotal(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO))
        'Máquina de estados:
        CancelarProceso()

        'Componemos el directorio donde grabar los ficheros a subir:
        UploadFolder = MiAplicacion.Instancia.ComponerCarpetaMovimientos(_Publicar_BaseFolder, Marca, Aplicacion, Empresa, VersionDatos,  FechaPublicacion, , "Total")

        'Inyectamos el valor en el comando que sube el fichero:
        If Not SetCmdUpload(ComandosDeSesion, UploadFolder) Then Return

        'Configuramos el estado interno:
        AjustarEstadoInterno("", TipoPublicacion.Total, UploadFolder, "")
    End Sub
    Private Sub IniciarPublicacionParcial(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO))
        'Máquina de estados:
        CancelarProceso()

        'Componemos el directorio donde grabar los ficheros a subir:
        UploadFolder = MiAplicacion.Instancia.ComponerCarpetaMovimientos(_Publicar_BaseFolder, Marca, Aplicacion, Empresa, VersionDatos,  FechaPublicacion, , "Parcial")

        'Inyectamos el valor en el comando que sube el fichero:
        If Not SetCmdUpload(ComandosDeSesion, UploadFolder) Then Return

        'Configuramos el estado interno:
        AjustarEstadoInterno("", TipoPublicacion.Parcial, UploadFolder, "")
    End Sub

    Private Sub IniciarPublicacionConfig(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO))
        'Máquina de estados:
        CancelarProceso()

        'Componemos el directorio donde grabar los ficheros a subir:
        UploadFolder = MiAplicacion.Instancia.ComponerCarpetaMovimientos(_Publicar_BaseFolder, Marca, Aplicacion, Empresa, VersionDatos,  FechaPublicacion, , "Config")

        'Inyectamos el valor en el comando que sube el fichero:
        If Not SetCmdUpload(ComandosDeSesion, UploadFolder) Then Return

        'Configuramos el estado interno:
        AjustarEstadoInterno("", TipoPublicacion.Config, UploadFolder, "")
    End Sub

    Private Sub IniciarPublicacionPlantilla(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO))
        'Máquina de estados:
        CancelarProceso()

        'Componemos el directorio donde grabar los ficheros a subir:
        UploadFolder = MiAplicacion.Instancia.ComponerCarpetaMovimientos(_Publicar_BaseFolder, Marca, Aplicacion, Empresa, VersionDatos,  FechaPublicacion, , "Plantilla")

        'Inyectamos el valor en el comando que sube el fichero:
        If Not SetCmdUpload(ComandosDeSesion, UploadFolder) Then Return

        'Configuramos el estado interno:
        AjustarEstadoInterno("", TipoPublicacion.Plantilla, UploadFolder, AccionParam)
    End Sub

    'CANCELAR SINCRONIZACIÓN:
    Private Sub CancelarProceso()
        If EstadoInterno <> TipoPublicacion.SinAsignar AndAlso Estado_UploadFolder <> "" Then
            If FileSystemUtils.PathInsideBaseDirectory(Estado_UploadFolder, _Publicar_BaseFolder) AndAlso
               My.Computer.FileSystem.DirectoryExists(Estado_UploadFolder) Then FileSystemUtils.BorrarCarpetaySubcarpetas(Estado_UploadFolder)
        End If
        EstadoInterno = TipoPublicacion.SinAsignar
        Estado_UploadFolder = ""
    End Sub

    'FINALIZAR OK:
    Private Sub FinalizarOk()
        'INSERTAR EN BASE DE DATOS (VERSIÓN 01: MAPEAMOS A MANO):
        Dim Dato As New BD_Publicacion
        With Dato
            .GUID = Guid.NewGuid.ToString
            .Marca = Marca
            .Aplicacion = Aplicacion
            .Empresa = Empresa
            .TipoPublicacion = Convierte(EstadoInterno, EstadoInternoParam)
            .FechaPublicacion = FechaPublicacion
            .VersionDatos = VersionDatos
            .ID_UsuarioCentral = ID_UsuarioCentral
            .DirectorioDatosLocal = Estado_UploadFolder
            .Descripcion = Descripcion
            .EsAFuturo = EsAFuturo
        End With
        MiAplicacion.Instancia.BaseDatos.CentralInsertPublicacion(Dato)

        'Máquina de estados:
        EstadoInterno = TipoPublicacion.SinAsignar
        Estado_UploadFolder = ""
    End Sub

    'SOPORTE:
    Private Sub AjustarEstadoInterno(sCadenaError As String, EstadoInterno As TipoPublicacion, sUploadFolder As String, EstadoInternoParam As String)
        CadenaError = sCadenaError
        Me.EstadoInterno = EstadoInterno
        Me.EstadoInternoParam = EstadoInternoParam
        Estado_UploadFolder = sUploadFolder
    End Sub

    'INYECTAR LA CARPETA DONDE SE SUBEN LOS FICHEROS:
    Private Function SetCmdUpload(ComandosDeSesion As Dictionary(Of Integer, ICommandDTO), CarpetaBase As String) As Boolean
        Try
            If Not FileSystemUtils.PathInsideBaseDirectory(CarpetaBase, _Publicar_BaseFolder) Then
                UploadFolder = ""
                AjustarEstadoInterno("ERROR COMANDO PUBLICAR: CARPETA DE PUBLICACION NO VALIDA", TipoPublicacion.SinAsignar, "", "")
                Return False
            End If

            If Not ComandosDeSesion.ContainsKey(101) Then
                AjustarEstadoInterno("ERROR COMANDO PUBLICAR: EL COMANDO UPLOAD NO ES ACCESIBLE", TipoPublicacion.SinAsignar, "", "")
                Return False
            End If

            Dim Cmd101 As CmdExe101_UploadFile = ComandosDeSesion(101)
            Cmd101.UploadFile_CarpetaBase = CarpetaBase
            Return True
        Catch ex As Exception
            AjustarEstadoInterno("ERROR COMANDO PUBLICAR: EXCEPCIÓN DEL COMANDO UPLOAD: " & ex.Message, TipoPublicacion.SinAsignar, "", "")
            Return False
        End Try
    End Function

    'ABORTAR (BORRAR FICHEROS TEMPORALES O EN PROGRESO (CMD101)) SI ES NECESARIO:
    Public Overrides Sub onSessionClosed()
        CancelarProceso()
    End Sub

End Class
