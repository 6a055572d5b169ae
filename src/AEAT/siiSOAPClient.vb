' Implements a WCF client for the siiSOAP contract on top of ClientBase, which supplies the
' channel, binding and endpoint from configuration or from constructor arguments. Each of the five
' operations appears twice. One form is an explicit interface implementation, hidden from
' IntelliSense, that passes the wrapped request message to the channel. The other is a public
' convenience method that wraps a single body object, calls through the interface and unwraps the
' reply. Option Strict On is why every conversion, including the cast to the interface, is written
' out.
Option Strict On
Option Explicit On

Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' Each instance owns a WCF channel, so it should be closed or aborted after use. Once faulted,
    ''' it cannot be reused.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class siiSOAPClient
        Inherits System.ServiceModel.ClientBase(Of AEAT.SuministroFactEmitidas.siiSOAP)
        Implements AEAT.SuministroFactEmitidas.siiSOAP
        
        ''' <summary>
        ''' Reads the one endpoint configured for this contract. ClientBase throws if no matching
        ''' endpoint exists or if several match without a name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from the application configuration, taking its binding and
        ''' address from there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string replaces the configured address, while the binding and behaviors
        ''' still come from the named configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from the given binding and address, without reading endpoint
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract member under a different name, so callers reach it only through
        ''' the interface. The request message goes to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SuministroFactEmitidas_siiSOAP_SuministroLRFacturasEmitidas(ByVal request As AEAT.SuministroFactEmitidas.SuministroLRFacturasEmitidasRequest) As AEAT.SuministroFactEmitidas.SuministroLRFacturasEmitidasResponse Implements AEAT.SuministroFactEmitidas.siiSOAP.SuministroLRFacturasEmitidas
            Return MyBase.Channel.SuministroLRFacturasEmitidas(request)
        End Function
        
        ''' <summary>
        ''' Wraps the body in a request message, calls the interface member above where the actual
        ''' channel call happens, and returns only the reply's RespuestaLRFacturasEmitidas. For
        ''' example, passing body X sends a request whose SuministroLRFacturasEmitidas is X. Any
        ''' exception from the channel passes straight through, since nothing here handles it.
        ''' </summary>
        Public Function SuministroLRFacturasEmitidas(ByVal SuministroLRFacturasEmitidas1 As AEAT.SuministroFactEmitidas.SuministroLRFacturasEmitidas) As AEAT.SuministroFactEmitidas.RespuestaLRFEmitidasType
            Dim inValue As AEAT.SuministroFactEmitidas.SuministroLRFacturasEmitidasRequest = New AEAT.SuministroFactEmitidas.SuministroLRFacturasEmitidasRequest()
            inValue.SuministroLRFacturasEmitidas = SuministroLRFacturasEmitidas1
            ' No public method on this class takes the request type under this name, so the call
            ' has to go through the interface cast.
            Dim retVal As AEAT.SuministroFactEmitidas.SuministroLRFacturasEmitidasResponse = CType(Me,AEAT.SuministroFactEmitidas.siiSOAP).SuministroLRFacturasEmitidas(inValue)
            Return retVal.RespuestaLRFacturasEmitidas
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SuministroFactEmitidas_siiSOAP_AnulacionLRFacturasEmitidas(ByVal request As AEAT.SuministroFactEmitidas.AnulacionLRFacturasEmitidasRequest) As AEAT.SuministroFactEmitidas.AnulacionLRFacturasEmitidasResponse Implements AEAT.SuministroFactEmitidas.siiSOAP.AnulacionLRFacturasEmitidas
            Return MyBase.Channel.AnulacionLRFacturasEmitidas(request)
        End Function
        
        ''' <summary>
        ''' Repeats the wrap, call and unwrap pattern, but the body goes into BajaLRFacturasEmitidas
        ''' and the result comes from RespuestaLRBajaFacturasEmitidas. These member names differ
        ''' from the method's own name.
        ''' </summary>
        Public Function AnulacionLRFacturasEmitidas(ByVal BajaLRFacturasEmitidas As AEAT.SuministroFactEmitidas.BajaLRFacturasEmitidas) As AEAT.SuministroFactEmitidas.RespuestaLRBajaFEmitidasType
            Dim inValue As AEAT.SuministroFactEmitidas.AnulacionLRFacturasEmitidasRequest = New AEAT.SuministroFactEmitidas.AnulacionLRFacturasEmitidasRequest()
            inValue.BajaLRFacturasEmitidas = BajaLRFacturasEmitidas
            Dim retVal As AEAT.SuministroFactEmitidas.AnulacionLRFacturasEmitidasResponse = CType(Me,AEAT.SuministroFactEmitidas.siiSOAP).AnulacionLRFacturasEmitidas(inValue)
            Return retVal.RespuestaLRBajaFacturasEmitidas
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SuministroFactEmitidas_siiSOAP_ConsultaLRFacturasEmitidas(ByVal request As AEAT.SuministroFactEmitidas.ConsultaLRFacturasEmitidasRequest) As AEAT.SuministroFactEmitidas.ConsultaLRFacturasEmitidasResponse Implements AEAT.SuministroFactEmitidas.siiSOAP.ConsultaLRFacturasEmitidas
            Return MyBase.Channel.ConsultaLRFacturasEmitidas(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern: a LRConsultaEmitidasType body goes in, and the reply's
        ''' RespuestaConsultaLRFacturasEmitidas comes back.
        ''' </summary>
        Public Function ConsultaLRFacturasEmitidas(ByVal ConsultaLRFacturasEmitidas1 As AEAT.SuministroFactEmitidas.LRConsultaEmitidasType) As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFacturasEmitidasType
            Dim inValue As AEAT.SuministroFactEmitidas.ConsultaLRFacturasEmitidasRequest = New AEAT.SuministroFactEmitidas.ConsultaLRFacturasEmitidasRequest()
            inValue.ConsultaLRFacturasEmitidas = ConsultaLRFacturasEmitidas1
            Dim retVal As AEAT.SuministroFactEmitidas.ConsultaLRFacturasEmitidasResponse = CType(Me,AEAT.SuministroFactEmitidas.siiSOAP).ConsultaLRFacturasEmitidas(inValue)
            Return retVal.RespuestaConsultaLRFacturasEmitidas
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SuministroFactEmitidas_siiSOAP_ConsultaLRFactInformadasCliente(ByVal request As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasClienteRequest) As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasClienteResponse Implements AEAT.SuministroFactEmitidas.siiSOAP.ConsultaLRFactInformadasCliente
            Return MyBase.Channel.ConsultaLRFactInformadasCliente(request)
        End Function
        
        ''' <summary>
        ''' Follows the same pattern, putting the body into ConsultaLRFactInformadasCliente and
        ''' returning RespuestaConsultaLRFactInformadasCliente.
        ''' </summary>
        Public Function ConsultaLRFactInformadasCliente(ByVal ConsultaLRFactInformadasCliente1 As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasClienteType) As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFactInformadasClienteType
            Dim inValue As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasClienteRequest = New AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasClienteRequest()
            inValue.ConsultaLRFactInformadasCliente = ConsultaLRFactInformadasCliente1
            Dim retVal As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasClienteResponse = CType(Me,AEAT.SuministroFactEmitidas.siiSOAP).ConsultaLRFactInformadasCliente(inValue)
            Return retVal.RespuestaConsultaLRFactInformadasCliente
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function SuministroFactEmitidas_siiSOAP_ConsultaLRFactInformadasAgrupadasCliente(ByVal request As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasAgrupadasClienteRequest) As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasAgrupadasClienteResponse Implements AEAT.SuministroFactEmitidas.siiSOAP.ConsultaLRFactInformadasAgrupadasCliente
            Return MyBase.Channel.ConsultaLRFactInformadasAgrupadasCliente(request)
        End Function
        
        ''' <summary>
        ''' Last instance of the pattern: the grouped query body is wrapped and sent through the
        ''' interface, and only RespuestaConsultaLRFactInformadasAgrupadasCliente is handed back.
        ''' </summary>
        Public Function ConsultaLRFactInformadasAgrupadasCliente(ByVal ConsultaLRFactInformadasAgrupadasCliente1 As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasAgrupadasClienteType) As AEAT.SuministroFactEmitidas.RespuestaConsultaLRFactInformadasAgrupadasClienteType
            Dim inValue As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasAgrupadasClienteRequest = New AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasAgrupadasClienteRequest()
            inValue.ConsultaLRFactInformadasAgrupadasCliente = ConsultaLRFactInformadasAgrupadasCliente1
            Dim retVal As AEAT.SuministroFactEmitidas.ConsultaLRFactInformadasAgrupadasClienteResponse = CType(Me,AEAT.SuministroFactEmitidas.siiSOAP).ConsultaLRFactInformadasAgrupadasCliente(inValue)
            Return retVal.RespuestaConsultaLRFactInformadasAgrupadasCliente
        End Function
    End Class
End Namespace
