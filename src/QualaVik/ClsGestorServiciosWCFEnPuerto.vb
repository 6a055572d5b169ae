Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Xml

Public Class ClsGestorServiciosWCFEnPuerto
    Private mBaseUrl As String
    Private mListServicios As New List(Of ServiceHost)

    ''' <summary>
    ''' Constuctor que permite instanciar un objeto que arrancará y abrirá su puerto TCP permitiendo el acceso a servicios WCF
    ''' </summary>
    Public Sub New(ByVal puerto As Integer, strProtocolo As String)

        mBaseUrl = String.Format("{0}://localhost:{1}", strProtocolo, puerto)
        mListServicios = New List(Of ServiceHost)
    End Sub
    ''' <summary>
    ''' Constuctor que permite instanciar un objeto que arrancará y abrirá su puerto TCP permitiendo el acceso a servicios WCF
    ''' </summary>
    ''' <param name="baseurl">Url que indica como acceder al puerto por el que van las peticiones WCF</param>
    Public Sub New(ByVal baseurl As String)
        mBaseUrl = baseurl
        mListServicios = New List(Of ServiceHost)
    End Sub
    ''' <summary>
    ''' Arranca los servicios que se han instalado en la clase. Si hay cualquier error se devuelve una envoltura en la que se incluyen los mensajes de error de cada puerto. 
    ''' </summary>
    Public Sub ArrancarServicios()
        Dim MsgError As New Text.StringBuilder
        For Each ItemServicio In mListServicios
            Try    'Abrimos el servicio
                ItemServicio.Open()
            Catch ex As Exception
                MsgError.Append(ex.Message)
            End Try
        Next
        If MsgError.Length > 0 Then
            Throw New Exception(MsgError.ToString)
        End If
    End Sub
    ''' <summary>
    ''' Finaliza todos los servicios que estén ejecutándose en la clase, ignorando cualquier error que pudiera generarse en el proceso de cierre
    ''' </summary>
    Public Sub PararServicios()
        For Each ItemServicio In mListServicios
            Try    'finalizamos el servicio
                If ItemServicio.State <= CommunicationState.Opened Then
                    ItemServicio.Close()
                End If
            Catch ex As Exception
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Añade a la clase una implementación de una intefaz y especifica que estará disponible en la baseurl configurada para esta clase. Si no hay ninguna baseurl especificada se genera una excepción
    ''' </summary>
    Public Sub AddServicio(ByVal TipoInterface As Type, ByVal Implementador As Object)
        AddServicio(TipoInterface, Implementador, "")
    End Sub
    ''' <summary>
    ''' Permite añadir a la clase un servicio y un nombre con el que podrá localizarse a través de la URL del objeto.
    ''' </summary>
    ''' <param name="TipoInterface">Tipo de la interface generada que se desea localizar</param>
    ''' <param name="Implementador">Objeto que implementa la interfaz- Debe de estar instanciado</param>
    ''' <param name="NombreServicioEnPuerto">Nombre que se desee utilizar para localizar el servicio publicado por WCF</param>
    Public Sub AddServicio(ByVal TipoInterface As Type, ByVal Implementador As Object, ByVal NombreServicioEnPuerto As String)
        Dim ListServicios As New List(Of Uri)
        If NombreServicioEnPuerto <> "" Then
            ListServicios.Add(New Uri(mBaseUrl & "/" & NombreServicioEnPuerto))
        Else
            ListServicios.Add(New Uri(mBaseUrl))
        End If

        Dim MiServicio As New ServiceHost(Implementador, ListServicios.ToArray)
        Dim MiBehavior As New ServiceThrottlingBehavior
        MiBehavior.MaxConcurrentCalls = 150
        MiBehavior.MaxConcurrentSessions = 150
        MiServicio.Description.Behaviors.Add(MiBehavior)
        Dim endp As ServiceEndpoint = MiServicio.AddServiceEndpoint(TipoInterface, GeneraBinding, ListServicios.Item(0))
        mListServicios.Add(MiServicio)
    End Sub
    ''' <summary>
    ''' Retorna un binding disponible para montar el puerto
    ''' </summary>
    Private Function GeneraBinding() As Channels.Binding
        Dim MiOpenTimeOut As New TimeSpan(0, 0, 10)
        Dim MiCloseTimeOut As New TimeSpan(0, 0, 10)
        Dim MiRecevieTimeOut As New TimeSpan(48, 0, 10)
        Dim MiSendTimeOut As New TimeSpan(48, 0, 10)
        Dim MiReadQuotas As New XmlDictionaryReaderQuotas
        MiReadQuotas.MaxArrayLength = 536870912 '512 Mb de array de mensajes
        Dim MyBinding As New NetTcpBinding
        MyBinding.MaxConnections = 150
        MyBinding.ListenBacklog = 150
        MyBinding.MaxReceivedMessageSize = 536870912 'Para permitir mensajes de hasta 512 Mb
        MyBinding.MaxBufferSize = 536870912
        MyBinding.MaxBufferPoolSize = 536870912
        MyBinding.ReceiveTimeout = MiRecevieTimeOut
        MyBinding.OpenTimeout = MiOpenTimeOut
        MyBinding.SendTimeout = MiSendTimeOut
        MyBinding.CloseTimeout = MiCloseTimeOut
        MyBinding.ReaderQuotas = MiReadQuotas
        MyBinding.PortSharingEnabled = False
        MyBinding.Security.Mode = SecurityMode.None
        Return MyBinding
    End Function

End Class
