' Wraps one ClienteApi for the TPV side. Before each save, one of four factory objects converts
' the TPV's VB configuration structures into the API's types. Start-up data read back is converted
' in the other direction. Most methods hand back the API's task without awaiting it; the async
' ones await only so they can reshape the result. The token given to Autenticar goes to the same
' client that every later call on this instance uses.
Imports DominioCustomerAndFood.Conexion
Imports DominioCustomerAndFood.Conexion.Consultas
Imports DominioCustomerAndFood.Conexion.Respuestas
Imports DominioCustomerAndFood.Almacenamiento.Estructuras

Public Class ClienteConexion

    ''' <summary>
    ''' Created once in the constructor and shared by every call, so authentication state stays with
    ''' this instance.
    ''' </summary>
    Private ReadOnly _cliente As ClienteApi

    ''' <summary>
    ''' Factories are created per instance and only convert data; the instance keeps them rather
    ''' than rebuilding them on each call.
    ''' </summary>
    Private _factoryDatosApp As New FactoryDatosCarta_VB
    Private _factoryDatosArranqueApp As New FactoryDatosArranqueApp_VB
    Private _factoryDatosConexionEstablecimiento As New FactoryDatosConexionEstablecimiento_VB
    Private _factoryTraducciones As New FactoryDatosTraducciones_VB

    Public Sub New()
        _cliente = ClienteApi.IniciarInstanciaRelease
    End Sub

    Public Sub Autenticar(jwtToken As String)
        _cliente.Autenticar(jwtToken)
    End Sub

    ''' <summary>
    ''' The conversion runs synchronously before the request starts, so a conversion failure throws
    ''' here rather than faulting the task.
    ''' </summary>
    Public Function GuardarDatosAsync(versionTpv As String, codigoSalon As String, codigoIdioma As String, datosTpv As EstructuraConfiguracionCarta_VB) As Task(Of Boolean)
        Return _cliente.TPV_GrabarDatosCartaAsync(versionTpv, codigoSalon, codigoIdioma, _factoryDatosApp.FromEstructuraConfiguracionCarta_TPV(datosTpv))
    End Function

    Public Function GuardarDatosArranqueAsync(versionTpv As String, datosArranqueTpv As EstructuraConfiguracionArranqueApp_VB) As Task(Of Boolean)
        Return _cliente.TPV_GrabarDatosArranqueAsync(versionTpv, _factoryDatosArranqueApp.FromEstructuraConfiguracionArranqueApp_VB(datosArranqueTpv))
    End Function

    Public Function DameLiteralesAplicacionAsync() As Task(Of Dictionary(Of Decimal, String))
        ' Passes the API task through untouched: the dictionary keys are decimal literal codes.
        Return _cliente.TPV_DameLiteralesAplicacion()
    End Function
    Public Function GuardarDatosConexionEstablecimiento(versionTpv As String, datosConexion As EstructuraConfiguracionConexionEstablecimiento_VB) As Task(Of Boolean)
        Return _cliente.TPV_GrabarDatosConexionEstablecimientoAsync(versionTpv, _factoryDatosConexionEstablecimiento.FromEstructuraConfiguracionConexionEstablecimiento_VB(datosConexion))
    End Function
    Public Function GuardarTraducciones(versionTpv As String, datos As EstructuraConfiguracionTraducciones_VB) As Task(Of Boolean)
        Return _cliente.TPV_GrabarTraduccionesAsync(versionTpv, _factoryTraducciones.FromEstructuraConfiguracionTraducciones_VB(datos))
    End Function

    Public Async Function LeerDatos(codigoLocal As String, codigoSalon As String, codigoIdioma As String) As Task
        Dim datosTpv = Await _cliente.DameDatosCartaAsync(codigoLocal, codigoSalon, codigoIdioma)
    End Function
    Public Async Function LeerDatosArranque(codigoLocal As String) As Task(Of EstructuraConfiguracionArranqueApp_VB)
        Return _factoryDatosArranqueApp.EstructuraConfiguracionArranqueApp(Await _cliente.DameDatosArranqueAppAsync(codigoLocal))
    End Function
    Public Async Function GuardarImagenes(datosEntrada As InSubirImagenes) As Task(Of RespuestaSubirImagenes)
        ' The request is rebuilt in the API's own InSubirImagenes type, copying width and bytes
        ' per image; a Nothing image list stays Nothing instead of becoming empty.
        Dim salida = Await _cliente.TPV_GuardarImagenesAsync(New DominioCustomerAndFood.Conexion.Consultas.InSubirImagenes() With
                                                             {.NombreBaseImagen = datosEntrada.NombreBaseImagen,
                                                             .BorrarImagenesAnteriores = datosEntrada.BorrarImagenesAnteriores,
                                                             .Imagenes = datosEntrada?.Imagenes?.Select(Function(datosImg) New DominioCustomerAndFood.Conexion.Consultas.InSubirImagenes_Imagen() With {.Ancho = datosImg.Ancho, .Bytes = datosImg.Bytes}).ToList()})
        ' Only UrlBase is carried back to the caller; any other reply data is dropped.
        Return New RespuestaSubirImagenes() With {.UrlBase = salida.UrlBase}
    End Function
    Public Async Function BorrarTodoAsync() As Task
        Await _cliente.TPV_BorrarTodo()
    End Function
End Class
