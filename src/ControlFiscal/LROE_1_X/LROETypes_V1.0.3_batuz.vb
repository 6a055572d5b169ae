' Maps a family of report records to and from XML through XmlSerializer. Each record kind comes as
' a pair of classes: a container whose only property is a list, and an item class whose properties
' each become one unqualified child element in the schema namespace given on the type. No logic
' runs here: a caller builds the object graph and the serializer walks it property by property,
' and when reading it creates each object and fills it through the setters. Amounts and dates are
' plain strings and codes are enums declared elsewhere, so formatting and checking rest with the
' code that fills these objects.
Imports System.Xml.Serialization

Namespace LROE_1_X
''' <summary>
''' Container for the collection entries. XmlRoot with IsNullable true lets this type also stand as
''' the document root, and a root of Nothing is then written as an element marked xsi:nil rather
''' than left out. DebuggerStepThrough makes the debugger step over these accessors, so breakpoints
''' must go inside them to stop here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class CriterioCajaCobrosPJType
    
    ''' <summary>
    ''' Stays Nothing until a caller assigns a list; the getter does not create one, so code that
    ''' adds items must assign a list first.
    ''' </summary>
    Private _cobro As System.Collections.Generic.List(Of CriterioCajaCobroPJType)
    
    ''' <summary>
    ''' XmlElement on a List, rather than XmlArray, flattens the collection: each item becomes its
    ''' own Cobro element directly under the container, with no wrapper. A list of three entries
    ''' gives three sibling Cobro elements, and a Nothing or empty list gives none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Cobro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cobro() As System.Collections.Generic.List(Of CriterioCajaCobroPJType)
        Get
            Return Me._cobro
        End Get
        Set
            Me._cobro = value
        End Set
    End Property
End Class

''' <summary>
''' One collection entry: the invoice it refers to, the date, the amount collected, the VAT amount
''' accrued and the means of collection. It carries no XmlRoot, so it is serialized only as a child
''' of the container above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class CriterioCajaCobroPJType

    ''' <summary>
    ''' A reference type with the default IsNullable of false on its element, so a Nothing value is
    ''' left out of the output entirely rather than written as an empty or nil element.
    ''' </summary>
    Private _operacionOriginal As IDFacturaType
    
    ''' <summary>
    ''' Written verbatim as element text. The serializer applies no date conversion, so the caller
    ''' must put the value in the layout the schema expects before assigning it.
    ''' </summary>
    Private _fechaCobro As String
    
    ''' <summary>
    ''' Kept as a string, so no numeric formatting happens at serialization. For example, a Decimal
    ''' turned to text with a culture that uses a comma as separator keeps that comma in the XML.
    ''' </summary>
    Private _importeCobrado As String
    
    Private _cuotaIVADevengada As String
    
    ''' <summary>
    ''' An enum is a value type and has no companion Specified property, so this element is written
    ''' for every entry. If the caller never sets it, it is written with the enum's zero value.
    ''' </summary>
    Private _medioDeCobro As MedioDeCobroPagoEnum
    
    ''' <summary>
    ''' Optional in practice: when left Nothing, no DescripcionMedio element appears.
    ''' </summary>
    Private _descripcionMedio As String
    
    ''' <summary>
    ''' Unqualified form writes the child element without the type's namespace. The record type
    ''' stays in the schema namespace, while its children carry none, as local elements in such a
    ''' schema do.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionOriginal() As IDFacturaType
        Get
            Return Me._operacionOriginal
        End Get
        Set
            Me._operacionOriginal = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaCobro() As String
        Get
            Return Me._fechaCobro
        End Get
        Set
            Me._fechaCobro = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteCobrado() As String
        Get
            Return Me._importeCobrado
        End Get
        Set
            Me._importeCobrado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaIVADevengada() As String
        Get
            Return Me._cuotaIVADevengada
        End Get
        Set
            Me._cuotaIVADevengada = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property MedioDeCobro() As MedioDeCobroPagoEnum
        Get
            Return Me._medioDeCobro
        End Get
        Set
            Me._medioDeCobro = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripcionMedio() As String
        Get
            Return Me._descripcionMedio
        End Get
        Set
            Me._descripcionMedio = value
        End Set
    End Property
End Class

''' <summary>
''' Container for the payment entries. It works like the collection container: it can be the
''' nullable root, and it flattens its list into repeated Pago elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class CriterioCajaPagosPJType
    
    ''' <summary>
    ''' Nothing by default; assign a list before adding payments.
    ''' </summary>
    Private _pago As System.Collections.Generic.List(Of CriterioCajaPagoPJType)
    
    ''' <summary>
    ''' Each list item is emitted as a separate Pago element with no enclosing wrapper, in list
    ''' order. Reordering the list reorders the output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Pago", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Pago() As System.Collections.Generic.List(Of CriterioCajaPagoPJType)
        Get
            Return Me._pago
        End Get
        Set
            Me._pago = value
        End Set
    End Property
End Class

''' <summary>
''' One payment entry: who issued the received invoice, which invoice it was, and the date, the
''' amount paid, both VAT amounts and the means of payment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class CriterioCajaPagoPJType
    
    ''' <summary>
    ''' Identifies the counterpart through the shared DocumentoPersonaType. Left Nothing, the
    ''' element is omitted and the entry carries no issuer.
    ''' </summary>
    Private _emisorFacturaRecibida As DocumentoPersonaType
    
    Private _operacionOriginal As IDFacturaType
    
    ''' <summary>
    ''' Date text passed through unchanged, with the same rule as FechaCobro on the collection side.
    ''' </summary>
    Private _fechaPago As String
    
    Private _importePagado As String
    
    ''' <summary>
    ''' The supported and deductible VAT amounts are independent strings. Nothing here checks that
    ''' one fits within the other or within ImportePagado; any such rule must be enforced where the
    ''' values are set.
    ''' </summary>
    Private _cuotaIVASoportada As String
    
    Private _cuotaIVADeducible As String
    
    ''' <summary>
    ''' Uses the same enum as MedioDeCobro on the collection entry, so one set of codes serves both
    ''' directions. Being a value type, it is always written.
    ''' </summary>
    Private _medioDePago As MedioDeCobroPagoEnum
    
    Private _descripcionMedio As String
    
    ''' <summary>
    ''' The serializer follows member order when it writes child elements, so moving these
    ''' properties can change the element order in the output, and a schema built on sequences would
    ''' reject that.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EmisorFacturaRecibida() As DocumentoPersonaType
        Get
            Return Me._emisorFacturaRecibida
        End Get
        Set
            Me._emisorFacturaRecibida = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionOriginal() As IDFacturaType
        Get
            Return Me._operacionOriginal
        End Get
        Set
            Me._operacionOriginal = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaPago() As String
        Get
            Return Me._fechaPago
        End Get
        Set
            Me._fechaPago = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImportePagado() As String
        Get
            Return Me._importePagado
        End Get
        Set
            Me._importePagado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaIVASoportada() As String
        Get
            Return Me._cuotaIVASoportada
        End Get
        Set
            Me._cuotaIVASoportada = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaIVADeducible() As String
        Get
            Return Me._cuotaIVADeducible
        End Get
        Set
            Me._cuotaIVADeducible = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property MedioDePago() As MedioDeCobroPagoEnum
        Get
            Return Me._medioDePago
        End Get
        Set
            Me._medioDePago = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripcionMedio() As String
        Get
            Return Me._descripcionMedio
        End Get
        Set
            Me._descripcionMedio = value
        End Set
    End Property
End Class

''' <summary>
''' Container for stock-change records. It flattens its list into repeated VariacionExistencias
''' elements and can be a nullable root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class VariacionesExistenciasType
    
    ''' <summary>
    ''' The list property and the element inside it share the name VariacionExistencias. Only the
    ''' item type name, VariacionExistenciasType, differs from this container's name by one letter,
    ''' so take care when choosing the type.
    ''' </summary>
    Private _variacionExistencias As System.Collections.Generic.List(Of VariacionExistenciasType)
    
    ''' <summary>
    ''' A list left as Nothing writes no VariacionExistencias elements, so the container serializes
    ''' as an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("VariacionExistencias", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property VariacionExistencias() As System.Collections.Generic.List(Of VariacionExistenciasType)
        Get
            Return Me._variacionExistencias
        End Get
        Set
            Me._variacionExistencias = value
        End Set
    End Property
End Class

''' <summary>
''' One stock-change record: a heading code, an estimation method, opening and closing stock values,
''' and a yes or no flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class VariacionExistenciasType
    
    ''' <summary>
    ''' Free text written unchanged. Any length or pattern limit from the schema is not enforced
    ''' here.
    ''' </summary>
    Private _epigrafe As String
    
    ''' <summary>
    ''' Always serialized, because an enum has no null state. A record built without setting it
    ''' reports the enum's zero value as the method.
    ''' </summary>
    Private _metodoEstimacion As MetodoEstimacionEnum
    
    ''' <summary>
    ''' The opening and closing values are separate strings, and no difference between them is
    ''' computed here. Callers that need the change must parse both.
    ''' </summary>
    Private _existenciasIniciales As String
    
    Private _existenciasFinales As String
    
    ''' <summary>
    ''' SiNoEnum is a value type too, so the flag is always written, and an unset flag takes the
    ''' zero value of that enum, whatever it maps to.
    ''' </summary>
    Private _criterioCobrosYPagos As SiNoEnum
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Epigrafe() As String
        Get
            Return Me._epigrafe
        End Get
        Set
            Me._epigrafe = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property MetodoEstimacion() As MetodoEstimacionEnum
        Get
            Return Me._metodoEstimacion
        End Get
        Set
            Me._metodoEstimacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ExistenciasIniciales() As String
        Get
            Return Me._existenciasIniciales
        End Get
        Set
            Me._existenciasIniciales = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ExistenciasFinales() As String
        Get
            Return Me._existenciasFinales
        End Get
        Set
            Me._existenciasFinales = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CriterioCobrosYPagos() As SiNoEnum
        Get
            Return Me._criterioCobrosYPagos
        End Get
        Set
            Me._criterioCobrosYPagos = value
        End Set
    End Property
End Class

''' <summary>
''' Container for lease records, written as repeated ArrendamientoLocalNegocio elements with no
''' wrapper, and usable as a nullable root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class ArrendamientosLocalesNegociosType
    
    ''' <summary>
    ''' Nothing until assigned, and the getter never creates the list on demand.
    ''' </summary>
    Private _arrendamientoLocalNegocio As System.Collections.Generic.List(Of ArrendamientoLocalNegocioType)
    
    <System.Xml.Serialization.XmlElementAttribute("ArrendamientoLocalNegocio", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ArrendamientoLocalNegocio() As System.Collections.Generic.List(Of ArrendamientoLocalNegocioType)
        Get
            Return Me._arrendamientoLocalNegocio
        End Get
        Set
            Me._arrendamientoLocalNegocio = value
        End Set
    End Property
End Class

''' <summary>
''' One lease record made of three nested objects: the declared party, the property data, and the
''' amounts held in ImportesTrimestresType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class ArrendamientoLocalNegocioType
    
    ''' <summary>
    ''' Shares DocumentoPersonaType with several other records in this namespace, so a change to
    ''' that type alters every record that embeds it.
    ''' </summary>
    Private _declarado As DocumentoPersonaType
    
    ''' <summary>
    ''' Holds the property's location and one identifier chosen from two element names; see
    ''' DatosInmuebleType for how that choice is made.
    ''' </summary>
    Private _datosInmueble As DatosInmuebleType
    
    ''' <summary>
    ''' The amounts come as one nested object rather than as strings on this record. Left Nothing,
    ''' the Importes element is omitted.
    ''' </summary>
    Private _importes As ImportesTrimestresType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Declarado() As DocumentoPersonaType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DatosInmueble() As DatosInmuebleType
        Get
            Return Me._datosInmueble
        End Get
        Set
            Me._datosInmueble = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Importes() As ImportesTrimestresType
        Get
            Return Me._importes
        End Get
        Set
            Me._importes = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a choice between two element names for one value. Item holds the text and
''' ItemElementName says which element name to use, so the two must be set together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class DatosInmuebleType
    
    ''' <summary>
    ''' An enum with no Specified property, so SituacionInmueble is written for every property
    ''' record.
    ''' </summary>
    Private _situacionInmueble As SituacionInmuebleEnum
    
    ''' <summary>
    ''' Holds the text of whichever choice element is active. The same string could be an address or
    ''' a cadastral reference, depending on ItemElementName.
    ''' </summary>
    Private _item As String
    
    ''' <summary>
    ''' Not serialized itself, but it controls the element name chosen for Item. On reading, the
    ''' serializer sets it from the element it finds.
    ''' </summary>
    Private _itemElementName As DatosInmuebleTypeItemChoiceType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SituacionInmueble() As SituacionInmuebleEnum
        Get
            Return Me._situacionInmueble
        End Get
        Set
            Me._situacionInmueble = value
        End Set
    End Property

    ''' <summary>
    ''' Two XmlElement attributes with XmlChoiceIdentifier make the serializer pick the element name
    ''' from ItemElementName. For example, Item set to some text with ItemElementName on the member
    ''' matching ReferenciaCatastral writes a ReferenciaCatastral element, and switching the
    ''' selector to the DireccionInmueble member writes the same text under DireccionInmueble. The
    ''' selector enum must keep members whose names match both element names, or serializer
    ''' construction fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DireccionInmueble", GetType(System.String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlElementAttribute("ReferenciaCatastral", GetType(System.String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As String
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the selector out of the XML, where only its effect on Item's element name
    ''' shows. Left unset, it holds the enum's zero value, which silently picks one of the two
    ''' names.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As DatosInmuebleTypeItemChoiceType
        Get
            Return Me._itemElementName
        End Get
        Set
            Me._itemElementName = value
        End Set
    End Property
End Class

''' <summary>
''' Container for property transfer records, flattened into repeated TransmisionInmueble elements
''' and usable as a nullable root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class TransmisionesInmueblesType
    
    ''' <summary>
    ''' Nothing by default; a Nothing list and an empty list give the same output, with no
    ''' TransmisionInmueble elements.
    ''' </summary>
    Private _transmisionInmueble As System.Collections.Generic.List(Of TransmisionInmuebleType)
    
    <System.Xml.Serialization.XmlElementAttribute("TransmisionInmueble", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TransmisionInmueble() As System.Collections.Generic.List(Of TransmisionInmuebleType)
        Get
            Return Me._transmisionInmueble
        End Get
        Set
            Me._transmisionInmueble = value
        End Set
    End Property
End Class

''' <summary>
''' One transfer record: the declared party plus its amounts. Unlike the lease record, it has no
''' property data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class TransmisionInmuebleType
    
    ''' <summary>
    ''' Omitted from the XML when Nothing, like every other reference-typed member here.
    ''' </summary>
    Private _declarado As DocumentoPersonaType
    
    ''' <summary>
    ''' The same ImportesTrimestresType as the lease record uses, so both records share one amounts
    ''' layout.
    ''' </summary>
    Private _importes As ImportesTrimestresType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Declarado() As DocumentoPersonaType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Importes() As ImportesTrimestresType
        Get
            Return Me._importes
        End Get
        Set
            Me._importes = value
        End Set
    End Property
End Class

''' <summary>
''' Container for cash receipt records, flattened into repeated ImportePercibidoMetalico elements
''' and usable as a nullable root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class ImportesPercibidosMetalicoPJType
    
    ''' <summary>
    ''' Holds the receipt entries in the order they will be written. The list is not sorted or
    ''' checked for duplicate parties.
    ''' </summary>
    Private _importePercibidoMetalico As System.Collections.Generic.List(Of ImportePercibidoMetalicoPJType)
    
    <System.Xml.Serialization.XmlElementAttribute("ImportePercibidoMetalico", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImportePercibidoMetalico() As System.Collections.Generic.List(Of ImportePercibidoMetalicoPJType)
        Get
            Return Me._importePercibidoMetalico
        End Get
        Set
            Me._importePercibidoMetalico = value
        End Set
    End Property
End Class

''' <summary>
''' One cash receipt: the party, a total amount as text, and an optional block of further tax
''' information.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class ImportePercibidoMetalicoPJType
    
    Private _declarado As DocumentoPersonaType
    
    ''' <summary>
    ''' The total is written exactly as given. No sum is worked out from other data, so it must
    ''' already be final when assigned.
    ''' </summary>
    Private _importeTotal As String
    
    ''' <summary>
    ''' The same nested type appears on the insurance and travel agency records too, so a change to
    ''' it changes all three outputs. When Nothing, no OtraInformacionTrascendenciaTributaria
    ''' element is written.
    ''' </summary>
    Private _otraInformacionTrascendenciaTributaria As OtraInformacionTrascendenciaTributariaPJType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Declarado() As DocumentoPersonaType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteTotal() As String
        Get
            Return Me._importeTotal
        End Get
        Set
            Me._importeTotal = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OtraInformacionTrascendenciaTributaria() As OtraInformacionTrascendenciaTributariaPJType
        Get
            Return Me._otraInformacionTrascendenciaTributaria
        End Get
        Set
            Me._otraInformacionTrascendenciaTributaria = value
        End Set
    End Property
End Class

''' <summary>
''' Optional extra details shared by several record kinds: a representative's identifier and a
''' successor entity. Either member can be left Nothing on its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class OtraInformacionTrascendenciaTributariaPJType
    
    ''' <summary>
    ''' The identifier is a bare string, and no format check is applied here. Whatever the caller
    ''' assigns reaches the XML as is.
    ''' </summary>
    Private _nIFRepresentanteDeclarado As String
    
    ''' <summary>
    ''' A nested EntidadSucedidaType object; when Nothing, its element is omitted while
    ''' NIFRepresentanteDeclarado can still appear.
    ''' </summary>
    Private _entidadSucedida As EntidadSucedidaType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property NIFRepresentanteDeclarado() As String
        Get
            Return Me._nIFRepresentanteDeclarado
        End Get
        Set
            Me._nIFRepresentanteDeclarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EntidadSucedida() As EntidadSucedidaType
        Get
            Return Me._entidadSucedida
        End Get
        Set
            Me._entidadSucedida = value
        End Set
    End Property
End Class

''' <summary>
''' Container for insurance operations, flattened into repeated OperacionSeguro elements and usable
''' as a nullable root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class OperacionesSegurosType
    
    ''' <summary>
    ''' Nothing until assigned; callers must create the list before adding entries.
    ''' </summary>
    Private _operacionSeguro As System.Collections.Generic.List(Of OperacionSeguroType)
    
    <System.Xml.Serialization.XmlElementAttribute("OperacionSeguro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionSeguro() As System.Collections.Generic.List(Of OperacionSeguroType)
        Get
            Return Me._operacionSeguro
        End Get
        Set
            Me._operacionSeguro = value
        End Set
    End Property
End Class

''' <summary>
''' One insurance entry. It has the same shape as the cash receipt record plus an operation key,
''' which sits between the party and the total, in that member order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class OperacionSeguroType
    
    Private _declarado As DocumentoPersonaType
    
    ''' <summary>
    ''' A ClaveOperacionSeguroEnum value is always emitted. An entry whose key is never set reports
    ''' the zero value of that enum.
    ''' </summary>
    Private _claveOperacion As ClaveOperacionSeguroEnum
    
    ''' <summary>
    ''' A string total passed through without parsing or rounding.
    ''' </summary>
    Private _importeTotal As String
    
    Private _otraInformacionTrascendenciaTributaria As OtraInformacionTrascendenciaTributariaPJType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Declarado() As DocumentoPersonaType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ClaveOperacion() As ClaveOperacionSeguroEnum
        Get
            Return Me._claveOperacion
        End Get
        Set
            Me._claveOperacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteTotal() As String
        Get
            Return Me._importeTotal
        End Get
        Set
            Me._importeTotal = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OtraInformacionTrascendenciaTributaria() As OtraInformacionTrascendenciaTributariaPJType
        Get
            Return Me._otraInformacionTrascendenciaTributaria
        End Get
        Set
            Me._otraInformacionTrascendenciaTributaria = value
        End Set
    End Property
End Class

''' <summary>
''' Container for travel agency entries, flattened into repeated AgenciaViaje elements and usable as
''' a nullable root.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class AgenciasViajesType
    
    ''' <summary>
    ''' An empty or Nothing list yields an empty container element.
    ''' </summary>
    Private _agenciaViaje As System.Collections.Generic.List(Of AgenciaViajeType)
    
    <System.Xml.Serialization.XmlElementAttribute("AgenciaViaje", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property AgenciaViaje() As System.Collections.Generic.List(Of AgenciaViajeType)
        Get
            Return Me._agenciaViaje
        End Get
        Set
            Me._agenciaViaje = value
        End Set
    End Property
End Class

''' <summary>
''' One travel agency entry, with the same three members in the same order as the cash receipt
''' record. The two differ only in type and element names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class AgenciaViajeType
    
    Private _declarado As DocumentoPersonaType
    
    Private _importeTotal As String
    
    Private _otraInformacionTrascendenciaTributaria As OtraInformacionTrascendenciaTributariaPJType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Declarado() As DocumentoPersonaType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteTotal() As String
        Get
            Return Me._importeTotal
        End Get
        Set
            Me._importeTotal = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OtraInformacionTrascendenciaTributaria() As OtraInformacionTrascendenciaTributariaPJType
        Get
            Return Me._otraInformacionTrascendenciaTributaria
        End Get
        Set
            Me._otraInformacionTrascendenciaTributaria = value
        End Set
    End Property
End Class

''' <summary>
''' Container for advance and disbursement entries, written as repeated FondoSuplido elements, a
''' name that differs from the item type's name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d", IsNullable:=true)>  _
Public Class ProvisionesFondosSuplidosType
    
    ''' <summary>
    ''' Each item is written under the element name FondoSuplido, not ProvisionFondoSuplido, because
    ''' the XmlElement attribute below sets the name explicitly.
    ''' </summary>
    Private _fondoSuplido As System.Collections.Generic.List(Of ProvisionFondoSuplidoType)
    
    ''' <summary>
    ''' Renaming this property does not change the element name, because the attribute fixes it;
    ''' changing the attribute's string does change the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("FondoSuplido", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FondoSuplido() As System.Collections.Generic.List(Of ProvisionFondoSuplidoType)
        Get
            Return Me._fondoSuplido
        End Get
        Set
            Me._fondoSuplido = value
        End Set
    End Property
End Class

''' <summary>
''' One advance or disbursement entry. It mixes two enums, three strings, the declared party and a
''' nested invoice block, and each is emitted as its own child element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class ProvisionFondoSuplidoType
    
    ''' <summary>
    ''' Both enum members are always written, because nothing lets them be left out. Unset values
    ''' take each enum's zero value.
    ''' </summary>
    Private _tipoOperacion As TipoOperacionProvisionSuplidoEnum
    
    Private _territorioAltaActividad As TerritorioAltaActividadEnum
    
    Private _epigrafe As String
    
    ''' <summary>
    ''' Date text written unchanged; no date type or culture is involved at serialization.
    ''' </summary>
    Private _fechaOperacion As String
    
    ''' <summary>
    ''' The amount received is independent of DatosOperacion.ImporteTotal. Nothing ties the two
    ''' values together.
    ''' </summary>
    Private _importePercibido As String
    
    ''' <summary>
    ''' Left Nothing, the entry is written with no party element.
    ''' </summary>
    Private _declarado As DocumentoPersonaType
    
    ''' <summary>
    ''' Points to the invoice behind the entry through series, number and total. The whole block is
    ''' omitted when this is Nothing.
    ''' </summary>
    Private _datosOperacion As DatosOperacionType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoOperacion() As TipoOperacionProvisionSuplidoEnum
        Get
            Return Me._tipoOperacion
        End Get
        Set
            Me._tipoOperacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TerritorioAltaActividad() As TerritorioAltaActividadEnum
        Get
            Return Me._territorioAltaActividad
        End Get
        Set
            Me._territorioAltaActividad = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Epigrafe() As String
        Get
            Return Me._epigrafe
        End Get
        Set
            Me._epigrafe = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaOperacion() As String
        Get
            Return Me._fechaOperacion
        End Get
        Set
            Me._fechaOperacion = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImportePercibido() As String
        Get
            Return Me._importePercibido
        End Get
        Set
            Me._importePercibido = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Declarado() As DocumentoPersonaType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DatosOperacion() As DatosOperacionType
        Get
            Return Me._datosOperacion
        End Get
        Set
            Me._datosOperacion = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies an invoice by series and number and carries its total; all three are plain strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xs"& _ 
    "d")>  _
Public Class DatosOperacionType
    
    ''' <summary>
    ''' The series and the number are separate elements. A caller holding one combined invoice code
    ''' must split it before assigning.
    ''' </summary>
    Private _serieFactura As String
    
    Private _numFactura As String
    
    ''' <summary>
    ''' Another amount as text: written verbatim, so its separator and decimals are whatever the
    ''' caller produced.
    ''' </summary>
    Private _importeTotal As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SerieFactura() As String
        Get
            Return Me._serieFactura
        End Get
        Set
            Me._serieFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property NumFactura() As String
        Get
            Return Me._numFactura
        End Get
        Set
            Me._numFactura = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteTotal() As String
        Get
            Return Me._importeTotal
        End Get
        Set
            Me._importeTotal = value
        End Set
    End Property
End Class

End Namespace
