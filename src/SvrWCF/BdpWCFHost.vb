Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.ServiceModel.Channels
Imports System.Xml

''' <summary>
''' Builds a WCF service endpoint for a given contract interface and address, using the TCP binding
''' configured in GeneraBinding.
''' </summary>
Public Class BdpWCFHost

    Private mTipoInterface As Type
    Private mTipoImpementacionInterfaces As Type
    Private mBaseUrl As String

    ''' <summary>
    ''' Set only by GeneraBinding, so the Binding property returns Nothing until
    ''' GenerarServiceEndPoint has been called.
    ''' </summary>
    Private _Binding As Binding

    Public Sub New(tipoInterface As Type, tipoImpementacionInterfaces As Type, BaseUrl As String)
        mTipoImpementacionInterfaces = tipoImpementacionInterfaces
        mTipoInterface = tipoInterface
        mBaseUrl = BaseUrl
    End Sub

    Public ReadOnly Property Binding As System.ServiceModel.Channels.Binding
        Get
            Return _Binding
        End Get
    End Property

    Public Function GenerarServiceEndPoint() As ServiceEndpoint
        ' Each call creates a fresh binding and replaces the one held in _Binding.
        Return New Description.ServiceEndpoint(Description.ContractDescription.GetContract(mTipoInterface), GeneraBinding(), New EndpointAddress(mBaseUrl))
    End Function
    Private Function GeneraBinding() As Binding
        Dim ts As New TimeSpan(0, 0, 10)
        Dim tsr As New TimeSpan(0, 0, 10)
        ' This is 48 hours and 10 seconds, used for the receive and send timeouts, while open and
        ' close get 10 seconds.
        Dim tsc As New TimeSpan(48, 0, 10)
        Dim tsc2 As New TimeSpan(48, 0, 10)
        Dim xmlR As New XmlDictionaryReaderQuotas

        ' 536870912 bytes is 512 MiB (2^29), applied to the maximum message size, the buffer size
        ' and the buffer pool.
        Dim _bind = New NetTcpBinding With {.MaxConnections = 150, .ListenBacklog = 150, .MaxReceivedMessageSize = 536870912, .MaxBufferSize = 536870912, .MaxBufferPoolSize = 536870912,
                                 .ReceiveTimeout = tsc, .OpenTimeout = ts, .SendTimeout = tsc2, .CloseTimeout = tsr, .ReaderQuotas = xmlR,
                                 .PortSharingEnabled = False}
        _bind.Security.Mode = SecurityMode.None
        _Binding = _bind

        Return _bind
    End Function
End Class
