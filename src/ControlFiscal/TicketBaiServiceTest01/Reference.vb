' Defines two XML-serializable data types and a WCF client for the ptbaiSOAP contract. Respuesta
' and Error map elements of the service's XML namespace, and every property setter stores its
' value and then raises PropertyChanged with the property's name. ptbaiSOAPClient inherits
' ClientBase. Its verificarTicketBai method wraps a jagged byte array in a request message and
' sends it through the channel via the explicit contract method. It then unwraps the array of
' Respuesta carried by the reply message.
Option Strict On
Option Explicit On


Namespace TicketBaiServiceTest01
    
    ''' <summary>
    ''' XmlTypeAttribute puts the type itself in the service namespace, but every child element is
    ''' marked Unqualified, so children are written without a namespace. Each property carries an
    ''' explicit Order from 0 to 7. For example, nifEmisor is written first and listadoErrores last,
    ''' and the serializer expects that same sequence when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ptbai.ticketbai.eus")>  _
    Public Class Respuesta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These backing fields hold the raw values. Assigning a field directly skips the
        ''' PropertyChanged notification that the matching property raises.
        ''' </summary>
        Private nifEmisorField As String
        
        Private numeroSerieField As String
        
        Private numeroFacturaField As String
        
        ''' <summary>
        ''' The value is kept as text exactly as the XML carries it, with no date parsing in this
        ''' class.
        ''' </summary>
        Private fechaExpedicionField As String
        
        Private codigoSeguimientoField As String
        
        Private estadoRegistroField As String
        
        Private descripcionEstadoRegistroField As String
        
        Private listadoErroresField() As [Error]
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nifEmisor() As String
            Get
                Return Me.nifEmisorField
            End Get
            Set
                Me.nifEmisorField = value
                Me.RaisePropertyChanged("nifEmisor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property numeroSerie() As String
            Get
                Return Me.numeroSerieField
            End Get
            Set
                Me.numeroSerieField = value
                Me.RaisePropertyChanged("numeroSerie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property numeroFactura() As String
            Get
                Return Me.numeroFacturaField
            End Get
            Set
                Me.numeroFacturaField = value
                Me.RaisePropertyChanged("numeroFactura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fechaExpedicion() As String
            Get
                Return Me.fechaExpedicionField
            End Get
            Set
                Me.fechaExpedicionField = value
                Me.RaisePropertyChanged("fechaExpedicion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codigoSeguimiento() As String
            Get
                Return Me.codigoSeguimientoField
            End Get
            Set
                Me.codigoSeguimientoField = value
                Me.RaisePropertyChanged("codigoSeguimiento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property estadoRegistro() As String
            Get
                Return Me.estadoRegistroField
            End Get
            Set
                Me.estadoRegistroField = value
                Me.RaisePropertyChanged("estadoRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descripcionEstadoRegistro() As String
            Get
                Return Me.descripcionEstadoRegistroField
            End Get
            Set
                Me.descripcionEstadoRegistroField = value
                Me.RaisePropertyChanged("descripcionEstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' The array is serialized as a wrapper element named listadoErrores holding one child
        ''' element named error for each entry. Because IsNullable is false, an entry that is
        ''' Nothing produces no element rather than an xsi:nil one.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7),  _
         System.Xml.Serialization.XmlArrayItemAttribute("error", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
        Public Property listadoErrores() As [Error]()
            Get
                Return Me.listadoErroresField
            End Get
            Set
                Me.listadoErroresField = value
                Me.RaisePropertyChanged("listadoErrores")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A new PropertyChangedEventArgs is created on every assignment, even when the new value
        ''' equals the old one. RaiseEvent does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one item of Respuesta.listadoErrores. Its three Unqualified elements are ordered 0
    ''' to 2 and follow the same store-then-notify setter pattern as Respuesta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ptbai.ticketbai.eus")>  _
    Public Class [Error]
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codigoErrorField As String
        
        Private descripcionErrorField As String
        
        Private mensajeErrorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigoError() As String
            Get
                Return Me.codigoErrorField
            End Get
            Set
                Me.codigoErrorField = value
                Me.RaisePropertyChanged("codigoError")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descripcionError() As String
            Get
                Return Me.descripcionErrorField
            End Get
            Set
                Me.descripcionErrorField = value
                Me.RaisePropertyChanged("descripcionError")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property mensajeError() As String
            Get
                Return Me.mensajeErrorField
            End Get
            Set
                Me.mensajeErrorField = value
                Me.RaisePropertyChanged("mensajeError")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The client gets its channel, its endpoint handling and its open and close lifetime from
    ''' ClientBase. It adds only the contract implementation and a friendlier wrapper method.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ptbaiSOAPClient
        Inherits System.ServiceModel.ClientBase(Of ControlFiscal.TicketBaiServiceTest01.ptbaiSOAP)
        Implements ControlFiscal.TicketBaiServiceTest01.ptbaiSOAP
        
        ''' <summary>
        ''' Each overload only forwards to ClientBase. The string forms resolve a named endpoint
        ''' from configuration, and the remoteAddress forms override that endpoint's address.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This overload takes binding and address directly, so no endpoint configuration entry is
        ''' needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the explicit implementation of the contract operation. It hands the whole
        ''' request message to the ClientBase channel. EditorBrowsable Advanced hides it from normal
        ''' member lists, and verificarTicketBai reaches it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function TicketBaiServiceTest01_ptbaiSOAP_verificarTicketBai(ByVal request As ControlFiscal.TicketBaiServiceTest01.verificarTicketBai) As ControlFiscal.TicketBaiServiceTest01.verificarTicketBaiResponse Implements ControlFiscal.TicketBaiServiceTest01.ptbaiSOAP.verificarTicketBai
            Return MyBase.Channel.verificarTicketBai(request)
        End Function
        
        ''' <summary>
        ''' Builds a new request message, fills its VerificarTicketBaiRequest with the caller's
        ''' jagged array and sends everything in one call. It returns the reply's
        ''' VerificarTicketBaiResponse1 array unchanged. There is no error handling here, so any
        ''' exception raised by the channel call reaches the caller.
        ''' </summary>
        Public Function verificarTicketBai(ByVal VerificarTicketBaiRequest()() As Byte) As ControlFiscal.TicketBaiServiceTest01.Respuesta()
            Dim inValue As ControlFiscal.TicketBaiServiceTest01.verificarTicketBai = New ControlFiscal.TicketBaiServiceTest01.verificarTicketBai()
            inValue.VerificarTicketBaiRequest = VerificarTicketBaiRequest
            ' The cast to ptbaiSOAP is required because the contract method is implemented under a
            ' different public name. Calling verificarTicketBai on Me would instead pick this
            ' byte-array overload.
            Dim retVal As ControlFiscal.TicketBaiServiceTest01.verificarTicketBaiResponse = CType(Me,ControlFiscal.TicketBaiServiceTest01.ptbaiSOAP).verificarTicketBai(inValue)
            Return retVal.VerificarTicketBaiResponse1
        End Function
    End Class
End Namespace
