' Defines data classes that XmlSerializer maps to and from XML elements: a text date range, an
' imputation period, four filter variants built on a shared base, and a header with the base class
' that carries it. Each class keeps its values in private fields behind properties. Every setter
' stores the value first and then raises PropertyChanged, so listeners read the new value. The
' XmlElement Order values fix the element sequence. The XmlInclude lists on the two base classes
' let the serializer handle the named subclasses where only the base type is declared. An optional
' status element in each filter is written only when its paired Specified flag is true.
Namespace SuministroFactEmitidas
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssi"& _ 
        "i/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class RangoFechaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Lower bound of a pair written as two ordered elements, Desde then Hasta. Neither bound
        ''' is parsed or checked here, so any text is stored and serialized exactly as given. A null
        ''' bound is left out of the XML because no IsNullable is set.
        ''' </summary>
        Private desdeField As String
        
        ''' <summary>
        ''' Upper bound. Nothing compares it with Desde, so a range whose end comes before its start
        ''' is kept and sent unchanged.
        ''' </summary>
        Private hastaField As String
        
        ''' <summary>
        ''' Once any serialized member carries Order, XmlSerializer rejects the class unless every
        ''' other serialized member has one too. A new property here therefore needs Order 2 or an
        ''' XmlIgnore attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Desde() As String
            Get
                Return Me.desdeField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads Desde
                ' during PropertyChanged already sees the new value.
                Me.desdeField = value
                ' There is no equality check, so the event fires on every set, including a set to
                ' the same value.
                Me.RaisePropertyChanged("Desde")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Hasta() As String
            Get
                Return Me.hastaField
            End Get
            Set
                Me.hastaField = value
                Me.RaisePropertyChanged("Hasta")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the literal name passed to RaisePropertyChanged. If a property is
        ''' renamed without changing that string, listeners keep matching the old name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so properties can be set before
            ' any binding exists. Handlers run synchronously on the setter's thread, and an
            ' exception from one of them surfaces from the property assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssi"& _ 
        "i/fact/ws/SuministroInformacion.xsd"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroFactInformadasAgrupadasProveedorType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroFactInformadasProveedorType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroFactInformadasAgrupadasClienteType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LRFiltroFactInformadasClienteType))>  _
    Partial Public Class RegistroSiiImputacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base of the four filter classes named in XmlInclude. Those attributes let XmlSerializer
        ''' write and read a subclass instance, tagged with xsi:type, where this type is declared. A
        ''' subclass missing from that list makes serialization throw an unexpected-type error.
        ''' </summary>
        Private periodoImputacionField As RegistroSiiImputacionPeriodoImputacion
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property PeriodoImputacion() As RegistroSiiImputacionPeriodoImputacion
            Get
                Return Me.periodoImputacionField
            End Get
            Set
                ' As in the other setters, the value is stored before the event so handlers see
                ' it.
                Me.periodoImputacionField = value
                Me.RaisePropertyChanged("PeriodoImputacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the filter subclasses, which declare no event of their own, raise this same
        ''' PropertyChanged from their setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones"& _ 
        "/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class RegistroSiiImputacionPeriodoImputacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AnonymousType:=true maps this class to an inline schema type. It has no named type for
        ''' xsi:type and is written as the content of the PeriodoImputacion element. The year is
        ''' held as text with no numeric or length check.
        ''' </summary>
        Private ejercicioImputacionField As String
        
        ''' <summary>
        ''' Shares its name with the outer RegistroSiiImputacion property that holds this object. A
        ''' listener attached to both receives "PeriodoImputacion" from each and must check the
        ''' sender to tell them apart.
        ''' </summary>
        Private periodoImputacionField As TipoPeriodoType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property EjercicioImputacion() As String
            Get
                Return Me.ejercicioImputacionField
            End Get
            Set
                Me.ejercicioImputacionField = value
                Me.RaisePropertyChanged("EjercicioImputacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property PeriodoImputacion() As TipoPeriodoType
            Get
                Return Me.periodoImputacionField
            End Get
            Set
                Me.periodoImputacionField = value
                ' Raised on this inner object only. Handlers attached to the outer
                ' RegistroSiiImputacion are not notified when this value changes.
                Me.RaisePropertyChanged("PeriodoImputacion")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssi"& _ 
        "i/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRFiltroFactInformadasAgrupadasProveedorType
        Inherits RegistroSiiImputacion
        
        ''' <summary>
        ''' Uses a different XML namespace from its base. Order restarts at 0 because XmlSerializer
        ''' sorts each declaring class's members separately and writes the inherited
        ''' PeriodoImputacion before these.
        ''' </summary>
        Private proveedorField As PersonaFisicaJuridicaUnicaESType
        
        Private estadoCuadreField As EstadoCuadreImputacionType
        
        ''' <summary>
        ''' Paired with EstadoCuadre by XmlSerializer's Specified naming convention. While false,
        ''' the EstadoCuadre element is left out whatever its value. On reading, the serializer sets
        ''' it true when the element is present.
        ''' </summary>
        Private estadoCuadreFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Proveedor() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.proveedorField
            End Get
            Set
                Me.proveedorField = value
                Me.RaisePropertyChanged("Proveedor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property EstadoCuadre() As EstadoCuadreImputacionType
            Get
                Return Me.estadoCuadreField
            End Get
            Set
                ' Assigning EstadoCuadre does not touch EstadoCuadreSpecified. Callers must set
                ' both, or the value is silently dropped from the output.
                Me.estadoCuadreField = value
                Me.RaisePropertyChanged("EstadoCuadre")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML and exempts it from the rule that every
        ''' serialized member needs an Order.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EstadoCuadreSpecified() As Boolean
            Get
                Return Me.estadoCuadreFieldSpecified
            End Get
            Set
                Me.estadoCuadreFieldSpecified = value
                Me.RaisePropertyChanged("EstadoCuadreSpecified")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssi"& _ 
        "i/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRFiltroFactInformadasProveedorType
        Inherits RegistroSiiImputacion
        
        ''' <summary>
        ''' Holds the same members as the grouped provider filter plus a number text, two date
        ''' ranges and a paging key. The two classes share no code, so a change to a common member
        ''' must be repeated in both.
        ''' </summary>
        Private proveedorField As PersonaFisicaJuridicaUnicaESType
        
        Private numSerieFacturaEmisorField As String
        
        Private estadoCuadreField As EstadoCuadreImputacionType
        
        ''' <summary>
        ''' Same Specified rule as in the grouped filter: EstadoCuadre is written only while this
        ''' flag is true, and setting EstadoCuadre does not raise it.
        ''' </summary>
        Private estadoCuadreFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each date range is optional. A null range is omitted, while a RangoFechaType instance
        ''' with both bounds null is written as an empty element.
        ''' </summary>
        Private fechaExpedicionField As RangoFechaType
        
        Private fechaOperacionField As RangoFechaType
        
        ''' <summary>
        ''' The paging key type differs between the provider and client filters, so a key taken from
        ''' one class cannot be assigned to the other.
        ''' </summary>
        Private clavePaginacionField As ClavePaginacionProveedorType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Proveedor() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.proveedorField
            End Get
            Set
                Me.proveedorField = value
                Me.RaisePropertyChanged("Proveedor")
            End Set
        End Property
        
        ''' <summary>
        ''' Sits between Proveedor and EstadoCuadre in the output. Inserting a member means
        ''' renumbering the later Order values so the sequence stays unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NumSerieFacturaEmisor() As String
            Get
                Return Me.numSerieFacturaEmisorField
            End Get
            Set
                ' Stored as given. Null leaves the element out, while an empty string writes an
                ' empty element.
                Me.numSerieFacturaEmisorField = value
                Me.RaisePropertyChanged("NumSerieFacturaEmisor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EstadoCuadre() As EstadoCuadreImputacionType
            Get
                Return Me.estadoCuadreField
            End Get
            Set
                Me.estadoCuadreField = value
                Me.RaisePropertyChanged("EstadoCuadre")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EstadoCuadreSpecified() As Boolean
            Get
                Return Me.estadoCuadreFieldSpecified
            End Get
            Set
                Me.estadoCuadreFieldSpecified = value
                Me.RaisePropertyChanged("EstadoCuadreSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' FechaExpedicion and FechaOperacion share a type but are separate instances. Assigning
        ''' the same RangoFechaType object to both makes later edits through one show in both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FechaExpedicion() As RangoFechaType
            Get
                Return Me.fechaExpedicionField
            End Get
            Set
                Me.fechaExpedicionField = value
                Me.RaisePropertyChanged("FechaExpedicion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property FechaOperacion() As RangoFechaType
            Get
                Return Me.fechaOperacionField
            End Get
            Set
                Me.fechaOperacionField = value
                Me.RaisePropertyChanged("FechaOperacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Last in the sequence, so it is written after both date ranges.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ClavePaginacion() As ClavePaginacionProveedorType
            Get
                Return Me.clavePaginacionField
            End Get
            Set
                ' Replacing the paging key raises the event even if the new object holds the same
                ' values, because only the reference is stored.
                Me.clavePaginacionField = value
                Me.RaisePropertyChanged("ClavePaginacion")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssi"& _ 
        "i/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRFiltroFactInformadasAgrupadasClienteType
        Inherits RegistroSiiImputacion
        
        ''' <summary>
        ''' Mirrors the grouped provider filter with Cliente in place of Proveedor, using the same
        ''' Order values and the same EstadoCuadreSpecified rule.
        ''' </summary>
        Private clienteField As PersonaFisicaJuridicaUnicaESType
        
        Private estadoCuadreField As EstadoCuadreImputacionType
        
        ''' <summary>
        ''' EstadoCuadre appears in the XML only while this is true.
        ''' </summary>
        Private estadoCuadreFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Cliente() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                Me.RaisePropertyChanged("Cliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property EstadoCuadre() As EstadoCuadreImputacionType
            Get
                Return Me.estadoCuadreField
            End Get
            Set
                Me.estadoCuadreField = value
                Me.RaisePropertyChanged("EstadoCuadre")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EstadoCuadreSpecified() As Boolean
            Get
                Return Me.estadoCuadreFieldSpecified
            End Get
            Set
                Me.estadoCuadreFieldSpecified = value
                Me.RaisePropertyChanged("EstadoCuadreSpecified")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssi"& _ 
        "i/fact/ws/ConsultaLR.xsd")>  _
    Partial Public Class LRFiltroFactInformadasClienteType
        Inherits RegistroSiiImputacion
        
        ''' <summary>
        ''' Mirrors the full provider filter with Cliente in place of Proveedor and a client paging
        ''' key type. Order runs from 0 to 5 after the inherited PeriodoImputacion.
        ''' </summary>
        Private clienteField As PersonaFisicaJuridicaUnicaESType
        
        Private numSerieFacturaEmisorField As String
        
        Private estadoCuadreField As EstadoCuadreImputacionType
        
        ''' <summary>
        ''' Must be set alongside EstadoCuadre for that element to be written.
        ''' </summary>
        Private estadoCuadreFieldSpecified As Boolean
        
        Private fechaExpedicionField As RangoFechaType
        
        Private fechaOperacionField As RangoFechaType
        
        ''' <summary>
        ''' Client-side paging key, not interchangeable with the provider filter's key type.
        ''' </summary>
        Private clavePaginacionField As ClavePaginacionClienteType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Cliente() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.clienteField
            End Get
            Set
                Me.clienteField = value
                Me.RaisePropertyChanged("Cliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NumSerieFacturaEmisor() As String
            Get
                Return Me.numSerieFacturaEmisorField
            End Get
            Set
                Me.numSerieFacturaEmisorField = value
                Me.RaisePropertyChanged("NumSerieFacturaEmisor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EstadoCuadre() As EstadoCuadreImputacionType
            Get
                Return Me.estadoCuadreField
            End Get
            Set
                Me.estadoCuadreField = value
                Me.RaisePropertyChanged("EstadoCuadre")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property EstadoCuadreSpecified() As Boolean
            Get
                Return Me.estadoCuadreFieldSpecified
            End Get
            Set
                Me.estadoCuadreFieldSpecified = value
                Me.RaisePropertyChanged("EstadoCuadreSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FechaExpedicion() As RangoFechaType
            Get
                Return Me.fechaExpedicionField
            End Get
            Set
                Me.fechaExpedicionField = value
                Me.RaisePropertyChanged("FechaExpedicion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property FechaOperacion() As RangoFechaType
            Get
                Return Me.fechaOperacionField
            End Get
            Set
                Me.fechaOperacionField = value
                Me.RaisePropertyChanged("FechaOperacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept at Order 5, after both date ranges, matching the provider variant's layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property ClavePaginacion() As ClavePaginacionClienteType
            Get
                Return Me.clavePaginacionField
            End Get
            Set
                ' As elsewhere, the stored reference is shared with the caller, so later edits to
                ' that object change what this filter serializes.
                Me.clavePaginacionField = value
                Me.RaisePropertyChanged("ClavePaginacion")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssi"& _ 
        "i/fact/ws/SuministroInformacion.xsd")>  _
    Partial Public Class CabeceraConsultaSiiCliente
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Header with two ordered elements, version then holder. Either one left null is omitted
        ''' from the output.
        ''' </summary>
        Private iDVersionSiiField As VersionSiiType
        
        Private titularLRFEField As PersonaFisicaJuridicaUnicaESType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDVersionSii() As VersionSiiType
            Get
                Return Me.iDVersionSiiField
            End Get
            Set
                ' Each header property raises PropertyChanged on this header only. Listeners on
                ' the ConsultaInformacionCliente that holds it are not notified.
                Me.iDVersionSiiField = value
                Me.RaisePropertyChanged("IDVersionSii")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property TitularLRFE() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.titularLRFEField
            End Get
            Set
                Me.titularLRFEField = value
                Me.RaisePropertyChanged("TitularLRFE")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es/aeat/ssi"& _ 
        "i/fact/ws/SuministroInformacion.xsd"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFacturasAgrupadasClienteType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFactInformadasAgrupadasClienteType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFacturasClienteType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(RespuestaConsultaLRFactInformadasClienteType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConsultaLRFactInformadasAgrupadasClienteType)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ConsultaLRFactInformadasClienteType))>  _
    Partial Public Class ConsultaInformacionCliente
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base for the six request and response types named in XmlInclude. Because inherited
        ''' members are written first, Cabecera precedes each subclass's own elements.
        ''' </summary>
        Private cabeceraField As CabeceraConsultaSiiCliente
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Cabecera() As CabeceraConsultaSiiCliente
            Get
                Return Me.cabeceraField
            End Get
            Set
                ' Replacing the header object raises the event here, but edits made inside the
                ' existing header raise only on that header.
                Me.cabeceraField = value
                Me.RaisePropertyChanged("Cabecera")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as the other classes: synchronous, a no-op without handlers, and passes
            ' the property name as given.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
