' Defines data classes that XmlSerializer maps to and from the XML of the records
' RegistroRespuestaConsultaBienesType and RegistroRespuestaConsultaRecibidasType. Each of those
' two records holds the other classes as child elements, for example the invoice identifier, the
' investment-good data and the invoice status. Every class stores values in private fields and
' exposes them through properties. XmlElementAttribute Order values on those properties fix the
' element sequence. Every setter raises PropertyChanged through the class's own
' RaisePropertyChanged. No class checks, parses or converts values, so dates, codes and other text
' pass through exactly as read or assigned.
Option Strict On
Option Explicit On


Namespace SuministroFactEmitidas
    
    ''' <summary>
    ''' AnonymousType:=true maps this class to a schema type with no name of its own, nested inside
    ''' an enclosing element, so XmlSerializer finds it through that element. It pairs an optional
    ''' NombreRazon with an Item that holds either form of identifier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica"& _ 
        "ciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class IDFacturaComunitariaTypeIDEmisorFactura
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private nombreRazonField As String
        
        ''' <summary>
        ''' Typed as Object because it holds one of two element forms. Only a String or an
        ''' IDOtroType value can be serialized.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' Once any serialized member of a class has an Order, XmlSerializer requires an Order on
        ''' all of them. Order:=0 places NombreRazon before the identifier element, both when
        ''' writing and when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NombreRazon() As String
            Get
                Return Me.nombreRazonField
            End Get
            Set
                ' The event is raised on every assignment, even when the new value equals the old
                ' one, so listeners may get repeated notifications.
                Me.nombreRazonField = value
                Me.RaisePropertyChanged("NombreRazon")
            End Set
        End Property
        
        ''' <summary>
        ''' Two XmlElementAttribute entries with the same Order form a choice. On write,
        ''' XmlSerializer emits NIF for a String value and IDOtro for an IDOtroType value. On read,
        ''' the element name decides which type is created. Any other runtime type makes
        ''' serialization throw InvalidOperationException, and Nothing writes neither element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IDOtro", GetType(IDOtroType), Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute("NIF", GetType(String), Order:=1)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
                Me.RaisePropertyChanged("Item")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the property name string that each setter passes in, so binding code
        ''' must match those exact names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the event's implicit backing field PropertyChangedEvent into a local before
        ''' testing it. A handler removed on another thread between the test and the call therefore
        ''' cannot leave a null delegate to invoke. With no subscribers the method does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Its XmlType namespace differs from the namespace of the child types it holds. Each class's
    ''' namespace qualifies the elements it writes, so one record mixes two namespaces in the same
    ''' document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Public Class RegistroRespuestaConsultaBienesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Uses IDFacturaComunitariaType, while the Recibidas record uses IDFacturaRecibidaType.
        ''' Code that reads invoice identifiers must therefore handle the two record kinds
        ''' separately.
        ''' </summary>
        Private iDFacturaField As IDFacturaComunitariaType
        
        Private datosBienInversionField As BienDeInversionType
        
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' Typed as EstadoFactura2Type, not the EstadoFacturaType defined below. Status-reading
        ''' code written for the Recibidas record does not apply here unchanged.
        ''' </summary>
        Private estadoFacturaField As EstadoFactura2Type
        
        ''' <summary>
        ''' Orders 0 to 3 give the sequence IDFactura, DatosBienInversion, DatosPresentacion,
        ''' EstadoFactura. A new member needs an Order that keeps this sequence.
        ''' </summary>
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
        Public Property DatosBienInversion() As BienDeInversionType
            Get
                Return Me.datosBienInversionField
            End Get
            Set
                Me.datosBienInversionField = value
                Me.RaisePropertyChanged("DatosBienInversion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DatosPresentacion() As DatosPresentacion2Type
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                Me.RaisePropertyChanged("DatosPresentacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property EstadoFactura() As EstadoFactura2Type
            Get
                Return Me.estadoFacturaField
            End Get
            Set
                Me.estadoFacturaField = value
                Me.RaisePropertyChanged("EstadoFactura")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-test pattern as the other classes. Each class carries its own copy
        ''' because none of them inherits from another.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Nine optional elements, eight of them plain strings. A property left as Nothing is omitted
    ''' on write, and an element absent from the input leaves its property Nothing after reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class BienDeInversionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Kept as text, so whatever identifier format the XML carries is preserved without
        ''' interpretation.
        ''' </summary>
        Private identificacionBienField As String
        
        ''' <summary>
        ''' Stored as a String, not a Date. The date keeps its XML text form, and callers must parse
        ''' it themselves.
        ''' </summary>
        Private fechaInicioUtilizacionField As String
        
        ''' <summary>
        ''' Held as text rather than a number, so this class does no rounding or culture-dependent
        ''' decimal conversion.
        ''' </summary>
        Private prorrataAnualDefinitivaField As String
        
        Private regularizacionAnualDeduccionField As String
        
        Private identificacionEntregaField As String
        
        Private regularizacionDeduccionEfectuadaField As String
        
        Private refExternaField As String
        
        Private numRegistroAcuerdoFacturacionField As String
        
        ''' <summary>
        ''' The only member that is itself a complex element. It serializes as nested child elements
        ''' rather than as text.
        ''' </summary>
        Private entidadSucedidaField As PersonaFisicaJuridicaUnicaESType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IdentificacionBien() As String
            Get
                Return Me.identificacionBienField
            End Get
            Set
                Me.identificacionBienField = value
                Me.RaisePropertyChanged("IdentificacionBien")
            End Set
        End Property
        
        ''' <summary>
        ''' Setters assign the value unchanged, so a malformed date string is accepted here and
        ''' surfaces only where it is later parsed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FechaInicioUtilizacion() As String
            Get
                Return Me.fechaInicioUtilizacionField
            End Get
            Set
                Me.fechaInicioUtilizacionField = value
                Me.RaisePropertyChanged("FechaInicioUtilizacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ProrrataAnualDefinitiva() As String
            Get
                Return Me.prorrataAnualDefinitivaField
            End Get
            Set
                Me.prorrataAnualDefinitivaField = value
                Me.RaisePropertyChanged("ProrrataAnualDefinitiva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property RegularizacionAnualDeduccion() As String
            Get
                Return Me.regularizacionAnualDeduccionField
            End Get
            Set
                Me.regularizacionAnualDeduccionField = value
                Me.RaisePropertyChanged("RegularizacionAnualDeduccion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property IdentificacionEntrega() As String
            Get
                Return Me.identificacionEntregaField
            End Get
            Set
                Me.identificacionEntregaField = value
                Me.RaisePropertyChanged("IdentificacionEntrega")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property RegularizacionDeduccionEfectuada() As String
            Get
                Return Me.regularizacionDeduccionEfectuadaField
            End Get
            Set
                Me.regularizacionDeduccionEfectuadaField = value
                Me.RaisePropertyChanged("RegularizacionDeduccionEfectuada")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 places RefExterna after the two regularization-related strings and before
        ''' NumRegistroAcuerdoFacturacion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property RefExterna() As String
            Get
                Return Me.refExternaField
            End Get
            Set
                Me.refExternaField = value
                Me.RaisePropertyChanged("RefExterna")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property NumRegistroAcuerdoFacturacion() As String
            Get
                Return Me.numRegistroAcuerdoFacturacionField
            End Get
            Set
                Me.numRegistroAcuerdoFacturacionField = value
                Me.RaisePropertyChanged("NumRegistroAcuerdoFacturacion")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8 makes EntidadSucedida the last element of this type. Inserting a member before
        ''' it means renumbering the later Order values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property EntidadSucedida() As PersonaFisicaJuridicaUnicaESType
            Get
                Return Me.entidadSucedidaField
            End Get
            Set
                Me.entidadSucedidaField = value
                Me.RaisePropertyChanged("EntidadSucedida")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised from all nine setters. A listener that reacts to several fields sees one event
        ''' per assignment, not one per object update.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Five child elements, one more than the Bienes record. DatosDescuadreContraparte comes last,
    ''' at Order 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Public Class RegistroRespuestaConsultaRecibidasType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private iDFacturaField As IDFacturaRecibidaType
        
        Private datosFacturaRecibidaField As FacturaRespuestaRecibidaType
        
        Private datosPresentacionField As DatosPresentacion2Type
        
        ''' <summary>
        ''' Typed as EstadoFacturaType, defined further down, whose EstadoCuadre element may be
        ''' absent.
        ''' </summary>
        Private estadoFacturaField As EstadoFacturaType
        
        ''' <summary>
        ''' Nothing when the input carries no DatosDescuadreContraparte element, so readers must
        ''' test it before use.
        ''' </summary>
        Private datosDescuadreContraparteField As DatosDescuadreContraparteType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDFactura() As IDFacturaRecibidaType
            Get
                Return Me.iDFacturaField
            End Get
            Set
                Me.iDFacturaField = value
                Me.RaisePropertyChanged("IDFactura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DatosFacturaRecibida() As FacturaRespuestaRecibidaType
            Get
                Return Me.datosFacturaRecibidaField
            End Get
            Set
                Me.datosFacturaRecibidaField = value
                Me.RaisePropertyChanged("DatosFacturaRecibida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DatosPresentacion() As DatosPresentacion2Type
            Get
                Return Me.datosPresentacionField
            End Get
            Set
                Me.datosPresentacionField = value
                Me.RaisePropertyChanged("DatosPresentacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property EstadoFactura() As EstadoFacturaType
            Get
                Return Me.estadoFacturaField
            End Get
            Set
                Me.estadoFacturaField = value
                Me.RaisePropertyChanged("EstadoFactura")
            End Set
        End Property
        
        ''' <summary>
        ''' Because this is the last Order, a missing element still leaves the four earlier members
        ''' readable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property DatosDescuadreContraparte() As DatosDescuadreContraparteType
            Get
                Return Me.datosDescuadreContraparteField
            End Get
            Set
                Me.datosDescuadreContraparteField = value
                Me.RaisePropertyChanged("DatosDescuadreContraparte")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Uses the same local-copy guard against a concurrent handler removal as the other
        ''' classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Identifies an invoice by its issuer, its series number, an optional ResumenFin series number
    ''' and its issue date, written in Order 0 to 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class IDFacturaRecibidaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the IDEmisorFactura in IDFacturaComunitariaType, this issuer type has no
        ''' NombreRazon, only the identifier choice.
        ''' </summary>
        Private iDEmisorFacturaField As IDFacturaRecibidaTypeIDEmisorFactura
        
        Private numSerieFacturaEmisorField As String
        
        Private numSerieFacturaEmisorResumenFinField As String
        
        Private fechaExpedicionFacturaEmisorField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property IDEmisorFactura() As IDFacturaRecibidaTypeIDEmisorFactura
            Get
                Return Me.iDEmisorFacturaField
            End Get
            Set
                Me.iDEmisorFacturaField = value
                Me.RaisePropertyChanged("IDEmisorFactura")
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
        
        ''' <summary>
        ''' Held between the series number and the date by Order 2. It stays Nothing and is omitted
        ''' when not set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property NumSerieFacturaEmisorResumenFin() As String
            Get
                Return Me.numSerieFacturaEmisorResumenFinField
            End Get
            Set
                Me.numSerieFacturaEmisorResumenFinField = value
                Me.RaisePropertyChanged("NumSerieFacturaEmisorResumenFin")
            End Set
        End Property
        
        ''' <summary>
        ''' The issue date is text, so comparisons on this property are string comparisons unless
        ''' the caller parses it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property FechaExpedicionFacturaEmisor() As String
            Get
                Return Me.fechaExpedicionFacturaEmisorField
            End Get
            Set
                Me.fechaExpedicionFacturaEmisorField = value
                Me.RaisePropertyChanged("FechaExpedicionFacturaEmisor")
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
    
    ''' <summary>
    ''' Anonymous nested type holding only the NIF-or-IDOtro choice. Item therefore takes Order 0
    ''' here instead of Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplica"& _ 
        "ciones/es/aeat/ssii/fact/ws/SuministroInformacion.xsd")>  _
    Public Class IDFacturaRecibidaTypeIDEmisorFactura
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private itemField As Object
        
        ''' <summary>
        ''' As in the other issuer class, the runtime type of Item selects the element name on
        ''' write, and the element name selects the created type on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("IDOtro", GetType(IDOtroType), Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("NIF", GetType(String), Order:=0)>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
                Me.RaisePropertyChanged("Item")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the delegate before invoking it, so the null test and the call operate on the
        ''' same handler list.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries the status fields of a Recibidas record. EstadoCuadre has an explicit presence flag,
    ''' while the string members are simply Nothing when absent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www2.agenciatributaria.gob.es/static_files/common/internet/dep/aplicaciones/es"& _ 
        "/aeat/ssii/fact/ws/RespuestaConsultaLR.xsd")>  _
    Public Class EstadoFacturaType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private estadoCuadreField As EstadoCuadreType
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified naming convention for EstadoCuadre. When False, the
        ''' EstadoCuadre element is not written. When reading, the serializer sets it to True only
        ''' if the element was present.
        ''' </summary>
        Private estadoCuadreFieldSpecified As Boolean
        
        Private timestampEstadoCuadreField As String
        
        Private timestampUltimaModificacionField As String
        
        Private estadoRegistroField As EstadoRegistroSIIType1
        
        Private codigoErrorRegistroField As String
        
        Private descripcionErrorRegistroField As String
        
        ''' <summary>
        ''' Assigning EstadoCuadre alone does not put it in the output. EstadoCuadreSpecified must
        ''' also be set to True, or the value is dropped on write.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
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
        ''' XmlIgnore keeps the flag itself out of the XML. Its only role is to control and report
        ''' whether EstadoCuadre is present.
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
        ''' Timestamps are kept as raw strings, so their precision and time-zone text survive
        ''' unchanged and no conversion can fail here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property TimestampEstadoCuadre() As String
            Get
                Return Me.timestampEstadoCuadreField
            End Get
            Set
                Me.timestampEstadoCuadreField = value
                Me.RaisePropertyChanged("TimestampEstadoCuadre")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property TimestampUltimaModificacion() As String
            Get
                Return Me.timestampUltimaModificacionField
            End Get
            Set
                Me.timestampUltimaModificacionField = value
                Me.RaisePropertyChanged("TimestampUltimaModificacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property EstadoRegistro() As EstadoRegistroSIIType1
            Get
                Return Me.estadoRegistroField
            End Get
            Set
                Me.estadoRegistroField = value
                Me.RaisePropertyChanged("EstadoRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' DataType "integer" maps the element to the schema's xs:integer type while the property
        ''' holds text. This class does no numeric conversion, so codes of any length and any
        ''' leading zeros are kept as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
        Public Property CodigoErrorRegistro() As String
            Get
                Return Me.codigoErrorRegistroField
            End Get
            Set
                Me.codigoErrorRegistroField = value
                Me.RaisePropertyChanged("CodigoErrorRegistro")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with CodigoErrorRegistro at the next Order, so the description element follows
        ''' the code element in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property DescripcionErrorRegistro() As String
            Get
                Return Me.descripcionErrorRegistroField
            End Get
            Set
                Me.descripcionErrorRegistroField = value
                Me.RaisePropertyChanged("DescripcionErrorRegistro")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This class's own copy of the notification helper, called by all seven setters, including
        ''' the one for EstadoCuadreSpecified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
