' Defines data classes that XmlSerializer turns into, and reads back from, the XML elements of
' tax-record submissions and queries. Each class keeps one private backing field per element and
' exposes it through a property whose XmlElement Order fixes the position of that element in the
' output. Every setter stores the value and then raises a change notification. Classes that
' inherit RegistroSii use the base class's RaisePropertyChanged, while IDFacturaConsulta2Type
' declares its own event. Two optional elements of the query filter use a Boolean Specified
' companion that decides whether the element is written at all.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' The XmlType namespace below is built from two string pieces joined with &amp;. XmlSerializer
    ''' qualifies this type's child elements with the joined value, so it must match the schema
    ''' namespace character for character, or the elements will not match on read or write.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/" & _ 
        "es/aeat/ssii/fact/ws/ConsultaLR.xsd")>  _
    Public Class LRFiltroEmitidasType
        Inherits RegistroSii
        
        ''' <summary>
        ''' Like the other reference-typed fields in these classes, this starts as Nothing.
        ''' XmlSerializer omits an element whose value is Nothing, so any element the caller never
        ''' sets is left out of the query filter.
        ''' </summary>
        Private iDFacturaField As IDFacturaConsulta2Type
        
        Private contraparteField As ContraparteConsultaType
        
        Private fechaPresentacionField As RangoFechaPresentacionType
        
        ''' <summary>
        ''' FechaCuadre uses the same range type as FechaPresentacion, so both date filters have the
        ''' same shape and differ only in element name and position.
        ''' </summary>
        Private fechaCuadreField As RangoFechaPresentacionType
        
        ''' <summary>
        ''' The element is not written just because a value is assigned here. The serializer checks
        ''' facturaModificadaFieldSpecified to decide whether to emit it.
        ''' </summary>
        Private facturaModificadaField As FacturaModificadaType
        
        ''' <summary>
        ''' Defaults to False, so FacturaModificada is left out of the XML until the caller sets
        ''' FacturaModificadaSpecified to True. On deserialization the serializer sets this flag
        ''' when the element was present.
        ''' </summary>
        Private facturaModificadaFieldSpecified As Boolean
        
        Private estadoCuadreField As EstadoCuadreType
        
        ''' <summary>
        ''' Works with estadoCuadreField the same way facturaModificadaFieldSpecified works with
        ''' facturaModificadaField. Without setting it, a chosen EstadoCuadre value is silently
        ''' dropped from the output.
        ''' </summary>
        Private estadoCuadreFieldSpecified As Boolean
        
        Private clavePaginacionField As IDFacturaExpedidaBCType
        
        ''' <summary>
        ''' Order values 0 to 6 on this class set the sequence in which the elements are written.
        ''' XmlSerializer requires every serialized element member of a type to carry an Order once
        ''' one does, so any new property added here needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDFactura() As IDFacturaConsulta2Type
            Get
                Return Me.iDFacturaField
            End Get
            Set
                Me.iDFacturaField = value
                ' The setter does not compare old and new values, so assigning the same value
                ' again still raises a notification. Listeners must tolerate repeated events.
                Me.RaisePropertyChanged("IDFactura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Contraparte() As ContraparteConsultaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FechaPresentacion() As RangoFechaPresentacionType
            Get
                Return Me.fechaPresentacionField
            End Get
            Set
                Me.fechaPresentacionField = value
                Me.RaisePropertyChanged("FechaPresentacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FechaCuadre() As RangoFechaPresentacionType
            Get
                Return Me.fechaCuadreField
            End Get
            Set
                Me.fechaCuadreField = value
                Me.RaisePropertyChanged("FechaCuadre")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property FacturaModificada() As FacturaModificadaType
            Get
                Return Me.facturaModificadaField
            End Get
            Set
                Me.facturaModificadaField = value
                Me.RaisePropertyChanged("FacturaModificada")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still recognises it by
        ''' the name pattern MemberName plus Specified, so renaming either property breaks the link
        ''' between them.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FacturaModificadaSpecified() As Boolean
            Get
                Return Me.facturaModificadaFieldSpecified
            End Get
            Set
                Me.facturaModificadaFieldSpecified = value
                Me.RaisePropertyChanged("FacturaModificadaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property EstadoCuadre() As EstadoCuadreType
            Get
                Return Me.estadoCuadreField
            End Get
            Set
                Me.estadoCuadreField = value
                Me.RaisePropertyChanged("EstadoCuadre")
            End Set
        End Property
        
        ''' <summary>
        ''' The same Specified rule applies here. For example, setting EstadoCuadre alone produces
        ''' no element. Setting EstadoCuadre and then EstadoCuadreSpecified = True writes it as the
        ''' sixth child, at Order 5.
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
        
        ''' <summary>
        ''' ClavePaginacion is written last, at Order 6, after all the filter criteria.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property ClavePaginacion() As IDFacturaExpedidaBCType
            Get
                Return Me.clavePaginacionField
            End Get
            Set
                Me.clavePaginacionField = value
                Me.RaisePropertyChanged("ClavePaginacion")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class does not inherit RegistroSii, so it carries its own PropertyChanged event and
    ''' raiser below. Its schema namespace differs from the filter class that holds it, so its child
    ''' elements are qualified with a different namespace from their parent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/" & _ 
        "es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class IDFacturaConsulta2Type
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private numSerieFacturaEmisorField As String
        
        ''' <summary>
        ''' The date is kept as a String and is written exactly as given. No date parsing or
        ''' formatting happens here, so the caller must supply the text in the form the schema
        ''' expects.
        ''' </summary>
        Private fechaExpedicionFacturaEmisorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NumSerieFacturaEmisor() As String
            Get
                Return Me.numSerieFacturaEmisorField
            End Get
            Set
                Me.numSerieFacturaEmisorField = value
                Me.RaisePropertyChanged("NumSerieFacturaEmisor")
            End Set
        End Property
        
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
        ''' Anything that listens for changes on these objects subscribes here. This is separate
        ''' from the event used by the RegistroSii-derived classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a subclass can raise the event. Visual Basic's
        ''' RaiseEvent does nothing when no handler is attached, so setters work without
        ''' subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A record class for intra-community operations. It shares the invoice-identity type used by
    ''' LRBajaBienesInversionType and takes a PersonaFisicaJuridicaType counterpart, unlike the
    ''' query filter's counterpart type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/" & _ 
        "es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Public Class LROperacionIntracomunitariaType
        Inherits RegistroSii
        
        Private iDFacturaField As IDFacturaComunitariaType
        
        Private contraparteField As PersonaFisicaJuridicaType
        
        Private operacionIntracomunitariaField As OperacionIntracomunitariaType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDFactura() As IDFacturaComunitariaType
            Get
                Return Me.iDFacturaField
            End Get
            Set
                Me.iDFacturaField = value
                Me.RaisePropertyChanged("IDFactura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Contraparte() As PersonaFisicaJuridicaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property OperacionIntracomunitaria() As OperacionIntracomunitariaType
            Get
                Return Me.operacionIntracomunitariaField
            End Get
            Set
                Me.operacionIntracomunitariaField = value
                ' As elsewhere, a Nothing value here means the element is omitted rather than
                ' written empty.
                Me.RaisePropertyChanged("OperacionIntracomunitaria")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One of three RegistroSii records built from the same pattern: counterpart, total amount and
    ''' succeeded entity. This one adds ClaveOperacion between the counterpart and the amount, so
    ''' its Order values shift by one compared with the other two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/" & _ 
        "es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Public Class LROperacionesSegurosType
        Inherits RegistroSii
        
        Private contraparteField As PersonaFisicaJuridicaType
        
        Private claveOperacionField As ClaveOperacionType
        
        ''' <summary>
        ''' Amounts are held as String, so the serializer writes the text unchanged. A value such as
        ''' "1500.00" goes out exactly as typed, and no rounding, separator conversion or range
        ''' check happens in this class.
        ''' </summary>
        Private importeTotalField As String
        
        ''' <summary>
        ''' The succeeded entity uses a different person type from Contraparte, so the two cannot be
        ''' swapped even though both describe a party.
        ''' </summary>
        Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Contraparte() As PersonaFisicaJuridicaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ClaveOperacion() As ClaveOperacionType
            Get
                Return Me.claveOperacionField
            End Get
            Set
                Me.claveOperacionField = value
                Me.RaisePropertyChanged("ClaveOperacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ImporteTotal() As String
            Get
                Return Me.importeTotalField
            End Get
            Set
                Me.importeTotalField = value
                Me.RaisePropertyChanged("ImporteTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property EntidadSucedida() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.entidadSucedidaField
            End Get
            Set
                Me.entidadSucedidaField = value
                Me.RaisePropertyChanged("EntidadSucedida")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same element layout as LRAgenciasViajesType: Contraparte, ImporteTotal and
    ''' EntidadSucedida at Orders 0 to 2. The two differ only in class name, which the serializer
    ''' uses to tell the records apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/" & _ 
        "es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Public Class LRCobrosMetalicoType
        Inherits RegistroSii
        
        Private contraparteField As PersonaFisicaJuridicaType
        
        ''' <summary>
        ''' Stored as unvalidated text, like ImporteTotal in the other record classes. Format it
        ''' before assigning.
        ''' </summary>
        Private importeTotalField As String
        
        Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Contraparte() As PersonaFisicaJuridicaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ImporteTotal() As String
            Get
                Return Me.importeTotalField
            End Get
            Set
                Me.importeTotalField = value
                Me.RaisePropertyChanged("ImporteTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EntidadSucedida() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.entidadSucedidaField
            End Get
            Set
                Me.entidadSucedidaField = value
                Me.RaisePropertyChanged("EntidadSucedida")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Shares its members and order with LRCobrosMetalicoType. A change to one layout is not
    ''' reflected in the other, so keep both in step by hand if the schema for either changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/" & _ 
        "es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Public Class LRAgenciasViajesType
        Inherits RegistroSii
        
        Private contraparteField As PersonaFisicaJuridicaType
        
        Private importeTotalField As String
        
        Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Contraparte() As PersonaFisicaJuridicaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ImporteTotal() As String
            Get
                Return Me.importeTotalField
            End Get
            Set
                Me.importeTotalField = value
                Me.RaisePropertyChanged("ImporteTotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EntidadSucedida() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.entidadSucedidaField
            End Get
            Set
                Me.entidadSucedidaField = value
                Me.RaisePropertyChanged("EntidadSucedida")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs an invoice identity with two free-text fields. All three are reference types, so each
    ''' is omitted from the XML when left as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/" & _ 
        "es/aeat/ssii/fact/ws/SuministroLR.xsd")>  _
    Public Class LRBajaBienesInversionType
        Inherits RegistroSii
        
        Private iDFacturaField As IDFacturaComunitariaType
        
        Private identificacionBienField As String
        
        ''' <summary>
        ''' RefExterna is passed through as plain text, with no length or format checks here.
        ''' </summary>
        Private refExternaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDFactura() As IDFacturaComunitariaType
            Get
                Return Me.iDFacturaField
            End Get
            Set
                Me.iDFacturaField = value
                Me.RaisePropertyChanged("IDFactura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property IdentificacionBien() As String
            Get
                Return Me.identificacionBienField
            End Get
            Set
                Me.identificacionBienField = value
                Me.RaisePropertyChanged("IdentificacionBien")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RefExterna() As String
            Get
                Return Me.refExternaField
            End Get
            Set
                Me.refExternaField = value
                Me.RaisePropertyChanged("RefExterna")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Inherits FacturaType, whose own members are not declared in this class. The Orders 0 to 3
    ''' below only set the order of the four elements declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/" & _ 
        "es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class FacturaRecibidaType
        Inherits FacturaType
        
        Private desgloseFacturaField As DesgloseFacturaRecibidasType
        
        Private contraparteField As PersonaFisicaJuridicaType
        
        ''' <summary>
        ''' The accounting registration date is a String like the other dates in this document, so
        ''' the caller is responsible for its format.
        ''' </summary>
        Private fechaRegContableField As String
        
        ''' <summary>
        ''' The deductible amount is text and is not checked against any other amount in the
        ''' invoice. Any consistency with the breakdown or totals must be enforced by the caller.
        ''' </summary>
        Private cuotaDeducibleField As String
        
        ''' <summary>
        ''' The breakdown uses a received-invoice type and is written first among this class's own
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DesgloseFactura() As DesgloseFacturaRecibidasType
            Get
                Return Me.desgloseFacturaField
            End Get
            Set
                Me.desgloseFacturaField = value
                Me.RaisePropertyChanged("DesgloseFactura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Contraparte() As PersonaFisicaJuridicaType
            Get
                Return Me.contraparteField
            End Get
            Set
                Me.contraparteField = value
                Me.RaisePropertyChanged("Contraparte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property FechaRegContable() As String
            Get
                Return Me.fechaRegContableField
            End Get
            Set
                Me.fechaRegContableField = value
                Me.RaisePropertyChanged("FechaRegContable")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property CuotaDeducible() As String
            Get
                Return Me.cuotaDeducibleField
            End Get
            Set
                Me.cuotaDeducibleField = value
                Me.RaisePropertyChanged("CuotaDeducible")
            End Set
        End Property
    End Class
End Namespace
