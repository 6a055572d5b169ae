' Defines the XML data contracts that XmlSerializer maps to and from the invoice identification,
' rectification, property, exemption and breakdown elements of the supply and query messages. Each
' class keeps one private backing field per element and exposes it through a property whose setter
' stores the value and then raises PropertyChanged, so bound views see every assignment. Element
' order on the wire comes from each XmlElement Order value, not from the order of declaration.
' Some optional elements have an XmlIgnore Specified flag that the serializer reads when writing
' and sets when reading, and callers must set that flag themselves alongside the value. Amounts,
' dates and identifiers are kept as strings and are written and read verbatim, with no numeric or
' date parsing here.
Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' Identifies an issuer's invoice by its series and number and by its issue date. Both are
    ''' plain strings, so whatever text the caller assigns is emitted unchanged and no format check
    ''' happens in this class. DebuggerStepThrough makes the debugger step over these accessors
    ''' instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatribut"& _ 
        "aria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/Su"& _ 
        "ministroInformacion.xsd")>  _
    Public Class IDFacturaARType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs NumSerieFacturaEmisor. Strings here have no Specified flag, so a Nothing value
        ''' causes the element to be omitted on serialization.
        ''' </summary>
        Private numSerieFacturaEmisorField As String
        
        ''' <summary>
        ''' Sits at Order 1 and is always written after the series and number whenever both fields
        ''' are set.
        ''' </summary>
        Private fechaExpedicionFacturaEmisorField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NumSerieFacturaEmisor() As String
            Get
                Return Me.numSerieFacturaEmisorField
            End Get
            Set
                ' The value is stored before the notification, so a handler that reads the
                ' property inside PropertyChanged already sees the new value. The event fires on
                ' every assignment, even one that repeats the current value, because the setter
                ' makes no equality check.
                Me.numSerieFacturaEmisorField = value
                Me.RaisePropertyChanged("NumSerieFacturaEmisor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FechaExpedicionFacturaEmisor() As String
            Get
                Return Me.fechaExpedicionFacturaEmisorField
            End Get
            Set
                Me.fechaExpedicionFacturaEmisorField = value
                Me.RaisePropertyChanged("FechaExpedicionFacturaEmisor")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here are invoked by RaisePropertyChanged. VB exposes the delegate
        ''' behind this event as the hidden PropertyChangedEvent field used below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this with its property's name as a string literal. If a property is
        ''' renamed, its literal must be renamed too, or listeners will receive a stale name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler removed on another thread
            ' between the check and the call cannot leave Nothing under the invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and no event is raised, so setting
            ' properties on an unbound instance costs only the store.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatribut"& _ 
        "aria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/Su"& _ 
        "ministroInformacion.xsd")>  _
    Public Class DesgloseRectificacionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Rectified base, rectified quota and rectified surcharge quota are written in the order
        ''' 0, 1, 2 regardless of which ones are set. A field left as Nothing is skipped, and the
        ''' remaining fields keep their relative order.
        ''' </summary>
        Private baseRectificadaField As String
        
        Private cuotaRectificadaField As String
        
        ''' <summary>
        ''' Only the third element of the breakdown, so it is written last even when it is assigned
        ''' first.
        ''' </summary>
        Private cuotaRecargoRectificadoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property BaseRectificada() As String
            Get
                Return Me.baseRectificadaField
            End Get
            Set
                Me.baseRectificadaField = value
                Me.RaisePropertyChanged("BaseRectificada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property CuotaRectificada() As String
            Get
                Return Me.cuotaRectificadaField
            End Get
            Set
                Me.cuotaRectificadaField = value
                Me.RaisePropertyChanged("CuotaRectificada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CuotaRecargoRectificado() As String
            Get
                Return Me.cuotaRecargoRectificadoField
            End Get
            Set
                ' All three values are strings, so a value such as "-12.50" passes through
                ' untouched. Any rules on sign or decimal separator must be applied before
                ' assignment.
                Me.cuotaRecargoRectificadoField = value
                Me.RaisePropertyChanged("CuotaRecargoRectificado")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Uses the same snapshot-and-invoke logic as the other classes. Each class keeps its own
        ''' copy because these classes inherit only from Object and share no common base.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatribut"& _ 
        "aria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/Re"& _ 
        "spuestaConsultaLR.xsd")>  _
    Public Class FacturaRespuestaInformadaProveedorType
        Inherits FacturaRespuestaType
        
        ''' <summary>
        ''' Extends FacturaRespuestaType with the fields that a provider-reported invoice carries in
        ''' a query response, and belongs to the response schema's namespace rather than the supply
        ''' one. It declares no event and no RaisePropertyChanged of its own. Its setters call the
        ''' one inherited from FacturaRespuestaType, so notifications flow through the base class's
        ''' PropertyChanged. XmlSerializer writes the base type's elements first, then these, in the
        ''' Order shown here.
        ''' </summary>
        Private datosInmuebleField() As DatosInmuebleType
        
        Private importeTransmisionInmueblesSujetoAIVAField As String
        
        Private emitidaPorTercerosODestinatarioField As EmitidaPorTercerosType
        
        ''' <summary>
        ''' Each FieldSpecified Boolean pairs with the field above it and defaults to False. A new
        ''' instance therefore omits EmitidaPorTercerosODestinatario on output, even after a value
        ''' is assigned, until EmitidaPorTercerosODestinatarioSpecified is set to True.
        ''' </summary>
        Private emitidaPorTercerosODestinatarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has the same type as EmitidaPorTercerosODestinatario, but is serialized as a separate
        ''' element at Order 3 with its own Specified flag.
        ''' </summary>
        Private facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasField As EmitidaPorTercerosType
        
        Private facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasFieldSpecified As Boolean
        
        Private variosDestinatariosField As VariosDestinatariosType
        
        Private variosDestinatariosFieldSpecified As Boolean
        
        Private cuponField As CuponType
        
        Private cuponFieldSpecified As Boolean
        
        ''' <summary>
        ''' The XML element name contains dots, which a VB identifier cannot, so the attribute maps
        ''' FacturaSinIdentifDestinatarioAritculo6.1.d onto this property. Renaming the property
        ''' leaves the XML unchanged, but changing the attribute string stops it from matching the
        ''' schema's element.
        ''' </summary>
        Private facturaSinIdentifDestinatarioAritculo61dField As CompletaSinDestinatarioType
        
        Private facturaSinIdentifDestinatarioAritculo61dFieldSpecified As Boolean
        
        ''' <summary>
        ''' Wraps a choice between two breakdown shapes in its own type. It has no Specified flag,
        ''' so a Nothing value simply omits the element.
        ''' </summary>
        Private tipoDesgloseField As FacturaRespuestaInformadaProveedorTypeTipoDesglose
        
        ''' <summary>
        ''' Cobros is the last element, at Order 8, and reuses FacturaARType. Like TipoDesglose, it
        ''' has no Specified flag and is omitted when Nothing.
        ''' </summary>
        Private cobrosField As FacturaARType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DetalleInmueble", IsNullable:=false)>  _
        Public Property DatosInmueble() As DatosInmuebleType()
            Get
                ' Serialized as a DatosInmueble wrapper that holds one DetalleInmueble element per
                ' array entry. A Nothing array omits the wrapper, and an empty array writes an
                ' empty wrapper. Nothing entries are left out because IsNullable is False.
                Return Me.datosInmuebleField
            End Get
            Set
                Me.datosInmuebleField = value
                Me.RaisePropertyChanged("DatosInmueble")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ImporteTransmisionInmueblesSujetoAIVA() As String
            Get
                Return Me.importeTransmisionInmueblesSujetoAIVAField
            End Get
            Set
                Me.importeTransmisionInmueblesSujetoAIVAField = value
                Me.RaisePropertyChanged("ImporteTransmisionInmueblesSujetoAIVA")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EmitidaPorTercerosODestinatario() As EmitidaPorTercerosType
            Get
                Return Me.emitidaPorTercerosODestinatarioField
            End Get
            Set
                Me.emitidaPorTercerosODestinatarioField = value
                Me.RaisePropertyChanged("EmitidaPorTercerosODestinatario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EmitidaPorTercerosODestinatarioSpecified() As Boolean
            Get
                Return Me.emitidaPorTercerosODestinatarioFieldSpecified
            End Get
            Set
                ' On deserialization the serializer sets this flag to True when the element was
                ' present. That is the only way to tell an absent element from one that holds a
                ' default value.
                Me.emitidaPorTercerosODestinatarioFieldSpecified = value
                Me.RaisePropertyChanged("EmitidaPorTercerosODestinatarioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FacturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGas() As EmitidaPorTercerosType
            Get
                Return Me.facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasField
            End Get
            Set
                Me.facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasField = value
                Me.RaisePropertyChanged("FacturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FacturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasSpecified() As Boolean
            Get
                Return Me.facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasFieldSpecified
            End Get
            Set
                ' Setting this flag raises its own notification under the Specified name, so
                ' listeners tracking presence and listeners tracking the value receive separate
                ' events.
                Me.facturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasFieldSpecified = value
                Me.RaisePropertyChanged("FacturacionDispAdicionalTerceraYsextayDelMercadoOrganizadoDelGasSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property VariosDestinatarios() As VariosDestinatariosType
            Get
                Return Me.variosDestinatariosField
            End Get
            Set
                Me.variosDestinatariosField = value
                Me.RaisePropertyChanged("VariosDestinatarios")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property VariosDestinatariosSpecified() As Boolean
            Get
                Return Me.variosDestinatariosFieldSpecified
            End Get
            Set
                ' Clearing this flag hides VariosDestinatarios from the output without discarding
                ' the stored value. Setting it back to True writes the previous value again.
                Me.variosDestinatariosFieldSpecified = value
                Me.RaisePropertyChanged("VariosDestinatariosSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Cupon() As CuponType
            Get
                Return Me.cuponField
            End Get
            Set
                ' Cupon is written only when CuponSpecified is True. The two setters never touch
                ' each other, so assigning Cupon does not change CuponSpecified.
                Me.cuponField = value
                Me.RaisePropertyChanged("Cupon")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CuponSpecified() As Boolean
            Get
                Return Me.cuponFieldSpecified
            End Get
            Set
                Me.cuponFieldSpecified = value
                Me.RaisePropertyChanged("CuponSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("FacturaSinIdentifDestinatarioAritculo6.1.d", Order:=6)>  _
        Public Property FacturaSinIdentifDestinatarioAritculo61d() As CompletaSinDestinatarioType
            Get
                Return Me.facturaSinIdentifDestinatarioAritculo61dField
            End Get
            Set
                Me.facturaSinIdentifDestinatarioAritculo61dField = value
                Me.RaisePropertyChanged("FacturaSinIdentifDestinatarioAritculo61d")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FacturaSinIdentifDestinatarioAritculo61dSpecified() As Boolean
            Get
                Return Me.facturaSinIdentifDestinatarioAritculo61dFieldSpecified
            End Get
            Set
                Me.facturaSinIdentifDestinatarioAritculo61dFieldSpecified = value
                Me.RaisePropertyChanged("FacturaSinIdentifDestinatarioAritculo61dSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property TipoDesglose() As FacturaRespuestaInformadaProveedorTypeTipoDesglose
            Get
                Return Me.tipoDesgloseField
            End Get
            Set
                Me.tipoDesgloseField = value
                Me.RaisePropertyChanged("TipoDesglose")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property Cobros() As FacturaARType
            Get
                Return Me.cobrosField
            End Get
            Set
                Me.cobrosField = value
                Me.RaisePropertyChanged("Cobros")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatribut"& _ 
        "aria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/Su"& _ 
        "ministroInformacion.xsd")>  _
    Public Class DatosInmuebleType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One property entry, as held in the DatosInmueble array: its location is written first
        ''' and the cadastral reference string second.
        ''' </summary>
        Private situacionInmuebleField As SituacionInmuebleType
        
        Private referenciaCatastralField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property SituacionInmueble() As SituacionInmuebleType
            Get
                Return Me.situacionInmuebleField
            End Get
            Set
                Me.situacionInmuebleField = value
                Me.RaisePropertyChanged("SituacionInmueble")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ReferenciaCatastral() As String
            Get
                Return Me.referenciaCatastralField
            End Get
            Set
                ' A Nothing reference omits the element, while an empty string writes an empty
                ' element. No check on length or content is made here.
                Me.referenciaCatastralField = value
                Me.RaisePropertyChanged("ReferenciaCatastral")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' This test is equivalent to IsNot Nothing. It guards only the call, not the store,
            ' which the setter has already made.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https"& _ 
        "://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/e"& _ 
        "s/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Public Class FacturaRespuestaInformadaProveedorTypeTipoDesglose
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one of two breakdown kinds in an untyped Item. When writing, XmlSerializer picks
        ''' the element name from the runtime type; when reading, it picks the type from the element
        ''' name.
        ''' </summary>
        Private itemField As Object
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("DesgloseFactura", GetType(TipoSinDesgloseType), Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("DesgloseTipoOperacion", GetType(TipoConDesgloseType), Order:=0)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                ' Only two types serialize here: a TipoSinDesgloseType value is written as
                ' DesgloseFactura, and a TipoConDesgloseType value as DesgloseTipoOperacion. The
                ' setter accepts any other type, but serialization then fails with an
                ' InvalidOperationException. A Nothing Item writes neither element.
                Me.itemField = value
                Me.RaisePropertyChanged("Item")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatribut"& _ 
        "aria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/Su"& _ 
        "ministroInformacion.xsd")>  _
    Public Class TipoSinDesgloseType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Splits an undivided breakdown into a subject part and a non-subject part, written as
        ''' Sujeta and then NoSujeta. Either part may be Nothing and is then omitted.
        ''' </summary>
        Private sujetaField As SujetaType
        
        Private noSujetaField As NoSujetaType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Sujeta() As SujetaType
            Get
                Return Me.sujetaField
            End Get
            Set
                Me.sujetaField = value
                Me.RaisePropertyChanged("Sujeta")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NoSujeta() As NoSujetaType
            Get
                Return Me.noSujetaField
            End Get
            Set
                Me.noSujetaField = value
                Me.RaisePropertyChanged("NoSujeta")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatribut"& _ 
        "aria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/Su"& _ 
        "ministroInformacion.xsd")>  _
    Public Class SujetaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Exempt lines go in an Exenta wrapper of DetalleExenta items, followed by the non-exempt
        ''' part. The array follows the same rules for Nothing, empty arrays and Nothing items as
        ''' DatosInmueble.
        ''' </summary>
        Private exentaField() As DetalleExentaType
        
        Private noExentaField As SujetaTypeNoExenta
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("DetalleExenta", IsNullable:=false)>  _
        Public Property Exenta() As DetalleExentaType()
            Get
                Return Me.exentaField
            End Get
            Set
                ' Assigning a new array raises Exenta, but changing an element inside the existing
                ' array raises nothing, because only the setter sends notifications.
                Me.exentaField = value
                Me.RaisePropertyChanged("Exenta")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NoExenta() As SujetaTypeNoExenta
            Get
                Return Me.noExentaField
            End Get
            Set
                Me.noExentaField = value
                Me.RaisePropertyChanged("NoExenta")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatribut"& _ 
        "aria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssii/fact/ws/Su"& _ 
        "ministroInformacion.xsd")>  _
    Public Class DetalleExentaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One exempt line: an optional exemption cause, followed by its taxable base.
        ''' </summary>
        Private causaExencionField As CausaExencionType
        
        ''' <summary>
        ''' CausaExencion is written only when this flag is True, so a line that must carry a cause
        ''' needs both to be set. If the XML being read lacks the element, the flag stays False and
        ''' CausaExencion keeps its default.
        ''' </summary>
        Private causaExencionFieldSpecified As Boolean
        
        Private baseImponibleField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CausaExencion() As CausaExencionType
            Get
                Return Me.causaExencionField
            End Get
            Set
                Me.causaExencionField = value
                Me.RaisePropertyChanged("CausaExencion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CausaExencionSpecified() As Boolean
            Get
                Return Me.causaExencionFieldSpecified
            End Get
            Set
                Me.causaExencionFieldSpecified = value
                Me.RaisePropertyChanged("CausaExencionSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property BaseImponible() As String
            Get
                Return Me.baseImponibleField
            End Get
            Set
                ' BaseImponible has no Specified flag. A Nothing value omits the element, while an
                ' empty string writes an empty BaseImponible element.
                Me.baseImponibleField = value
                Me.RaisePropertyChanged("BaseImponible")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The event is raised synchronously on the setter's thread. If a handler throws,
                ' the exception propagates out of the property assignment after the new value has
                ' already been stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
