' Two XML-serializable classes model the tax agency's response to an invoice submission.
' RespuestaExpedidaType holds the outcome of one issued-invoice record. RespuestaComunAltaType
' holds the fields shared by the whole submission, and serves as the base for the seven response
' types listed in its XmlInclude attributes. In both classes every property setter stores the
' value in a private field and then raises PropertyChanged with the property's name, so bound
' views follow both direct edits and the values assigned during deserialization. The elements come
' out in the order set by each property's Order value.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' Outcome of one issued-invoice record. It pairs the invoice identification and an optional
    ''' external reference with the record state, an error code and description, a CSV value, and
    ''' details of a duplicate record. Every field starts as the default for its type until a setter
    ''' or the deserializer assigns it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")> _
    Public Class RespuestaExpedidaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private iDFacturaField As IDFacturaExpedidaType
        
        Private refExternaField As String
        
        Private estadoRegistroField As EstadoRegistroType
        
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        Private cSVField As String
        
        Private registroDuplicadoField As RegistroDuplicadoType

        ''' <summary>
        ''' The Order values 0 to 6 fix the element sequence that XmlSerializer writes and expects.
        ''' Reordering or renumbering them changes the XML shape, and input whose elements come in a
        ''' different order will not map back onto these properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property IDFactura() As IDFacturaExpedidaType
            Get
                Return Me.iDFacturaField
            End Get
            Set
                Me.iDFacturaField = value
                ' The event is raised after the field is stored and on every assignment, even when
                ' the new value equals the old one, so handlers must tolerate repeated
                ' notifications.
                Me.RaisePropertyChanged("IDFactura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property RefExterna() As String
            Get
                Return Me.refExternaField
            End Get
            Set
                Me.refExternaField = value
                Me.RaisePropertyChanged("RefExterna")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
        Public Property EstadoRegistro() As EstadoRegistroType
            Get
                Return Me.estadoRegistroField
            End Get
            Set
                Me.estadoRegistroField = value
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' The XML type is xs:integer, but the property holds it as a String. The code keeps its
        ''' text form and is not limited to the range of a .NET integer type, so callers must parse
        ''' it themselves before comparing it numerically.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=3)> _
        Public Property CodigoErrorRegistro() As String
            Get
                Return Me.codigoErrorRegistroField
            End Get
            Set
                Me.codigoErrorRegistroField = value
                Me.RaisePropertyChanged("CodigoErrorRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
        Public Property DescripcionErrorRegistro() As String
            Get
                Return Me.descripcionErrorRegistroField
            End Get
            Set
                Me.descripcionErrorRegistroField = value
                Me.RaisePropertyChanged("DescripcionErrorRegistro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
        Public Property CSV() As String
            Get
                Return Me.cSVField
            End Get
            Set
                Me.cSVField = value
                Me.RaisePropertyChanged("CSV")
            End Set
        End Property
        
        ''' <summary>
        ''' When this property is Nothing, XmlSerializer writes no element for it, so a record with
        ''' no duplicate simply lacks the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
        Public Property RegistroDuplicado() As RegistroDuplicadoType
            Get
                Return Me.registroDuplicadoField
            End Get
            Set
                Me.registroDuplicadoField = value
                Me.RaisePropertyChanged("RegistroDuplicado")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work without
        ''' subscribers. Handlers run synchronously on the setter's thread, and an exception thrown
        ''' in a handler propagates out of the property assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The XmlInclude attributes register the derived response types with XmlSerializer. A
    ''' serializer built for this base type can then read and write those subclasses, marking them
    ''' with xsi:type. A new derived type needs its own attribute here, or serializing it through
    ''' the base type fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaLROperacionesSegurosType)),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaLRAgenciasViajesType)),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaLRIMetalicoType)),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaLROComunitariasType)),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaLRBienesInversionType)),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaLRFRecibidasType)),
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaLRFEmitidasType)),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/RespuestaSuministro.xsd")>
    Public Class RespuestaComunAltaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private cSVField As String
        
        Private datosPresentacionField As DatosPresentacionType
        
        Private cabeceraField As CabeceraSii
        
        Private estadoEnvioField As EstadoEnvioType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>
        Public Property CSV() As String
            Get
                Return Me.cSVField
            End Get
            Set
                Me.cSVField = value
                Me.RaisePropertyChanged("CSV")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>
        Public Property DatosPresentacion() As DatosPresentacionType
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                Me.RaisePropertyChanged("DatosPresentacion")
            End Set
        End Property
        
        ''' <summary>
        ''' This uses the same CabeceraSii class that SuministroInformacion carries, so a header
        ''' read from a response has the shape used in a submission.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>
        Public Property Cabecera() As CabeceraSii
            Get
                Return Me.cabeceraField
            End Get
            Set
                Me.cabeceraField = value
                Me.RaisePropertyChanged("Cabecera")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>
        Public Property EstadoEnvio() As EstadoEnvioType
            Get
                Return Me.estadoEnvioField
            End Get
            Set
                Me.estadoEnvioField = value
                Me.RaisePropertyChanged("EstadoEnvio")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected rather than Private, so the derived response types can raise
        ''' notifications for their own properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
