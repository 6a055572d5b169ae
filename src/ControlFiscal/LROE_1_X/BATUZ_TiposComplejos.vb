' Defines the classes that XmlSerializer maps to and from complex types in the LROE schema. Each
' public property becomes one child element, and every class carries the schema namespace. Records
' follow one shape. A Registros…Type container holds a List whose items are written as repeated
' Registro elements. Each Registro…Type pairs an identifying block with a SituacionRegistroType,
' and the identifying block holds the key fields. Values pass only through plain getters and
' setters, and no member validates, converts or fills in defaults, so every required value must be
' set by the caller before serializing.
Namespace LROE_1_X

''' <summary>
''' Pairs the key of a variación de existencias record with its status block. The Serializable,
''' DebuggerStepThrough and DesignerCategory attributes repeat on every class in this namespace.
''' They allow binary serialization of the private fields, make the debugger step over the accessors
''' and keep designers in code view, and none of them changes the XML that is produced.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroVariacionExistenciasType

    ''' <summary>
    ''' Starts as Nothing. XmlSerializer leaves out a reference-typed element whose value is
    ''' Nothing, so an unset key is simply missing from the output rather than written empty.
    ''' Reading XML that lacks the element leaves this field as Nothing.
    ''' </summary>
    Private _iDVariacionExistencias As IDVariacionExistenciasType

    Private _situacionRegistro As SituacionRegistroType

    ''' <summary>
    ''' Unqualified form writes this child element without the schema namespace, so only the
    ''' enclosing type's element is qualified. No name is given, so the element is named after the
    ''' property, IDVariacionExistencias.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDVariacionExistencias() As IDVariacionExistenciasType
        Get
            Return Me._iDVariacionExistencias
        End Get
        Set
            Me._iDVariacionExistencias = Value
        End Set
    End Property

    ''' <summary>
    ''' Declared after the ID property, so the serializer writes this element second. Swapping the
    ''' two property declarations swaps their order in the XML, which a sequence-based schema may
    ''' reject.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            ' Returns the stored reference itself, so changes made through it alter this record
            ' directly.
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class IDVariacionExistenciasType

    ''' <summary>
    ''' Written as given. An empty string still produces an empty Epigrafe element, while Nothing
    ''' leaves the element out entirely.
    ''' </summary>
    Private _epigrafe As String

    ''' <summary>
    ''' MetodoEstimacionEnum is a value type, and the class has no matching Specified flag. The
    ''' element is therefore always written, even when the property was never assigned, and then
    ''' carries the text of the enum's zero value.
    ''' </summary>
    Private _metodoEstimacion As MetodoEstimacionEnum

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Epigrafe() As String
        Get
            Return Me._epigrafe
        End Get
        Set
            Me._epigrafe = Value
        End Set
    End Property

    ''' <summary>
    ''' The element text comes from the enum member assigned here, using its XmlEnum name if it has
    ''' one and otherwise its member name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property MetodoEstimacion() As MetodoEstimacionEnum
        Get
            Return Me._metodoEstimacion
        End Get
        Set
            Me._metodoEstimacion = Value
        End Set
    End Property
End Class

''' <summary>
''' Container for a batch of RegistroArrendamientoLocalNegocioType items. XmlRoot lets it be
''' serialized as a document root in the schema namespace. IsNullable:=True makes serializing a
''' Nothing instance write an element marked xsi:nil="true" instead of writing no element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosArrendamientoLocalNegocioType

    ''' <summary>
    ''' Never created by this class, so it is Nothing on a new instance. A caller must assign a list
    ''' before calling Registro.Add, otherwise the call raises a NullReferenceException.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroArrendamientoLocalNegocioType)

    ''' <summary>
    ''' XmlElement on a list, rather than XmlArray, flattens it. With three items the output is
    ''' three sibling Registro elements directly inside the container, with no wrapper element
    ''' between them. Deserializing appends each Registro in document order. An empty or Nothing
    ''' list writes no Registro elements at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroArrendamientoLocalNegocioType)
        Get
            Return Me._registro
        End Get
        Set
            ' Keeps the caller's own list instance, so items added to that list later still appear
            ' when this container is serialized.
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' One item of RegistrosArrendamientoLocalNegocioType. In the output its element is named Registro
''' by the container's attribute, not after this type's name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroArrendamientoLocalNegocioType

    Private _iDArrendamientoLocalNegocio As IDArrendamientoLocalNegocioType

    Private _situacionRegistro As SituacionRegistroType

    ''' <summary>
    ''' Written first, before SituacionRegistro, because it is declared first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDArrendamientoLocalNegocio() As IDArrendamientoLocalNegocioType
        Get
            Return Me._iDArrendamientoLocalNegocio
        End Get
        Set
            Me._iDArrendamientoLocalNegocio = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

''' <summary>
''' Key of an arrendamiento record, made of the Declarado document and the DatosInmueble block. Both
''' are reference types, so either one left Nothing is omitted rather than written as an empty
''' element. Declaration order puts Declarado before DatosInmueble in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class IDArrendamientoLocalNegocioType

    Private _declarado As DocumentoType

    Private _datosInmueble As DatosInmuebleType

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Declarado() As DocumentoType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DatosInmueble() As DatosInmuebleType
        Get
            Return Me._datosInmueble
        End Get
        Set
            Me._datosInmueble = Value
        End Set
    End Property
End Class

''' <summary>
''' Same container shape as RegistrosArrendamientoLocalNegocioType. The same rules apply: the list
''' must be assigned before use, it is written as flattened Registro elements, and a Nothing root is
''' written as nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosTransmisionInmuebleType

    ''' <summary>
    ''' Nothing until assigned. The getter returns this same instance, and the setter keeps the
    ''' caller's list.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroTransmisionInmuebleType)

    ''' <summary>
    ''' Each list entry becomes one Registro element. For example, two entries produce two
    ''' consecutive Registro siblings.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroTransmisionInmuebleType)
        Get
            Return Me._registro
        End Get
        Set
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' One item of RegistrosTransmisionInmuebleType, holding its key block and its status block in that
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroTransmisionInmuebleType

    Private _iDTransmisionInmueble As IDTransmisionInmuebleType

    Private _situacionRegistro As SituacionRegistroType

    ''' <summary>
    ''' The element is named IDTransmisionInmueble after the property. Renaming the property would
    ''' rename the element and break round-tripping of existing XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDTransmisionInmueble() As IDTransmisionInmuebleType
        Get
            Return Me._iDTransmisionInmueble
        End Get
        Set
            Me._iDTransmisionInmueble = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

''' <summary>
''' Container for the PF variant of the importe percibido en metálico records. Its list is typed to
''' the PF record class, so PF and PJ records cannot be mixed in one container, even though both
''' kinds are written as Registro elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosImportePercibidoMetalicoPFType

    ''' <summary>
    ''' Starts as Nothing and must be assigned before items are added.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroImportePercibidoMetalicoPFType)

    ''' <summary>
    ''' The element name Registro is fixed here. Read back, each Registro element becomes one
    ''' RegistroImportePercibidoMetalicoPFType, in document order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroImportePercibidoMetalicoPFType)
        Get
            Return Me._registro
        End Get
        Set
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' PF record. Its key property has the same name as in the PJ record, so both produce an
''' IDImportePercibidoMetalico element, while the .NET type behind it differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroImportePercibidoMetalicoPFType

    Private _iDImportePercibidoMetalico As IDImportePercibidoMetalicoPFType

    Private _situacionRegistro As SituacionRegistroType

    ''' <summary>
    ''' Typed to IDImportePercibidoMetalicoPFType. The PJ record uses
    ''' IDImportePercibidoMetalicoPJType under the same element name, so the classes, not the XML
    ''' element names, keep the two variants apart.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDImportePercibidoMetalico() As IDImportePercibidoMetalicoPFType
        Get
            Return Me._iDImportePercibidoMetalico
        End Get
        Set
            Me._iDImportePercibidoMetalico = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

''' <summary>
''' Container for criterio de caja cobro PJ records. It follows the same root, nil and
''' flattened-list rules as the other Registros containers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosCriterioCajaCobroPJType

    ''' <summary>
    ''' Nothing until assigned. The getter never creates it.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroCriterioCajaCobroPJType)

    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroCriterioCajaCobroPJType)
        Get
            Return Me._registro
        End Get
        Set
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' Record whose key property is named IDCobro, so the key element is written as IDCobro rather than
''' under the name of its type, IDCriterioCajaCobroPJType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroCriterioCajaCobroPJType

    Private _iDCobro As IDCriterioCajaCobroPJType

    Private _situacionRegistro As SituacionRegistroType

    ''' <summary>
    ''' Written before SituacionRegistro. Leaving it Nothing removes the whole key block from the
    ''' record's output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDCobro() As IDCriterioCajaCobroPJType
        Get
            Return Me._iDCobro
        End Get
        Set
            Me._iDCobro = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

''' <summary>
''' Key made of the original invoice reference, OperacionOriginal, followed by FechaCobro. The
''' serializer writes the two in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class IDCriterioCajaCobroPJType

    ''' <summary>
    ''' An IDFacturaType reference. It is omitted from the XML when Nothing, so a key without it is
    ''' written with only FechaCobro.
    ''' </summary>
    Private _operacionOriginal As IDFacturaType

    ''' <summary>
    ''' Held as text, so this class does no date parsing or formatting. Whatever string is assigned
    ''' is written unchanged, and a wrongly formatted date is not caught here.
    ''' </summary>
    Private _fechaCobro As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property OperacionOriginal() As IDFacturaType
        Get
            Return Me._operacionOriginal
        End Get
        Set
            Me._operacionOriginal = Value
        End Set
    End Property

    ''' <summary>
    ''' The element text is exactly the stored string. An empty string writes an empty FechaCobro
    ''' element, while Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaCobro() As String
        Get
            Return Me._fechaCobro
        End Get
        Set
            Me._fechaCobro = Value
        End Set
    End Property
End Class

''' <summary>
''' Container for criterio de caja pago PJ records. It has the same shape and rules as
''' RegistrosCriterioCajaCobroPJType, but its list holds pago records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosCriterioCajaPagoPJType

    ''' <summary>
    ''' Nothing on a new instance. Assign a list before adding records.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroCriterioCajaPagoPJType)

    ''' <summary>
    ''' Flattened list: N records produce N Registro elements directly under the container.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroCriterioCajaPagoPJType)
        Get
            Return Me._registro
        End Get
        Set
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' Record whose key property is named IDPago, so the key element is IDPago.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroCriterioCajaPagoPJType

    Private _iDPago As IDCriterioCajaPagoPJType

    Private _situacionRegistro As SituacionRegistroType

    ''' <summary>
    ''' Declared first, so IDPago precedes SituacionRegistro in each Registro element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDPago() As IDCriterioCajaPagoPJType
        Get
            Return Me._iDPago
        End Get
        Set
            Me._iDPago = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

''' <summary>
''' Pago key. Unlike the cobro key, it starts with EmisorFacturaRecibida. Declaration order yields
''' three elements in this sequence: EmisorFacturaRecibida, then OperacionOriginal, then FechaPago.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class IDCriterioCajaPagoPJType

    ''' <summary>
    ''' A DocumentoType reference for the issuer of the received invoice. When it is Nothing the
    ''' element is dropped, and the output starts at OperacionOriginal.
    ''' </summary>
    Private _emisorFacturaRecibida As DocumentoType

    ''' <summary>
    ''' Same IDFacturaType as in the cobro key. One invoice reference instance could be assigned to
    ''' both keys, since only the reference is stored.
    ''' </summary>
    Private _operacionOriginal As IDFacturaType

    ''' <summary>
    ''' Plain string with no conversion. The caller supplies the text exactly as it should appear in
    ''' FechaPago.
    ''' </summary>
    Private _fechaPago As String

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EmisorFacturaRecibida() As DocumentoType
        Get
            Return Me._emisorFacturaRecibida
        End Get
        Set
            Me._emisorFacturaRecibida = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property OperacionOriginal() As IDFacturaType
        Get
            Return Me._operacionOriginal
        End Get
        Set
            Me._operacionOriginal = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaPago() As String
        Get
            Return Me._fechaPago
        End Get
        Set
            Me._fechaPago = Value
        End Set
    End Property
End Class

''' <summary>
''' Container for provisión de fondos or suplido records. It has the same root, nil and
''' Registro-list behavior as the other containers in this namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosProvisionFondoSuplidoType

    ''' <summary>
    ''' Starts as Nothing. The setter stores the caller's instance as-is.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroProvisionFondoSuplidoType)

    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroProvisionFondoSuplidoType)
        Get
            Return Me._registro
        End Get
        Set
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' One provisión or suplido record, holding its IDFondoSuplido key and its status block.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroProvisionFondoSuplidoType

    ''' <summary>
    ''' Written as the IDFondoSuplido element before SituacionRegistro.
    ''' </summary>
    Private _iDFondoSuplido As IDFondoSuplidoType

    Private _situacionRegistro As SituacionRegistroType

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDFondoSuplido() As IDFondoSuplidoType
        Get
            Return Me._iDFondoSuplido
        End Get
        Set
            Me._iDFondoSuplido = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

''' <summary>
''' Key with three elements in declaration order: TipoOperacion, FechaOperacion, Declarado.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class IDFondoSuplidoType

    ''' <summary>
    ''' A value-type enum with no Specified companion. TipoOperacion is therefore always written
    ''' first, even when unset, and then takes the enum's zero value.
    ''' </summary>
    Private _tipoOperacion As TipoOperacionProvisionSuplidoEnum

    ''' <summary>
    ''' Operation date kept as text and written unchanged. No check or formatting happens in this
    ''' class.
    ''' </summary>
    Private _fechaOperacion As String

    ''' <summary>
    ''' A DocumentoType reference. It is left out of the output when Nothing, so the key then ends
    ''' after FechaOperacion.
    ''' </summary>
    Private _declarado As DocumentoType

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TipoOperacion() As TipoOperacionProvisionSuplidoEnum
        Get
            Return Me._tipoOperacion
        End Get
        Set
            Me._tipoOperacion = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaOperacion() As String
        Get
            Return Me._fechaOperacion
        End Get
        Set
            Me._fechaOperacion = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Declarado() As DocumentoType
        Get
            Return Me._declarado
        End Get
        Set
            Me._declarado = Value
        End Set
    End Property
End Class

''' <summary>
''' Container for agrupación alta records, following the same container rules as the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosAgrupacionAltaType

    ''' <summary>
    ''' Nothing until assigned. Adding through the getter on a new instance fails until a list is
    ''' set.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroAgrupacionAltaType)

    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroAgrupacionAltaType)
        Get
            Return Me._registro
        End Get
        Set
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' An alta record. Its key uses the shared IDAgrupacionType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroAgrupacionAltaType

    ''' <summary>
    ''' Same IDAgrupacionType as the baja record. Only the property name, and therefore the element
    ''' name IDAgrupacionAlta, tells an alta key from a baja key in the XML.
    ''' </summary>
    Private _iDAgrupacionAlta As IDAgrupacionType

    Private _situacionRegistro As SituacionRegistroType

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDAgrupacionAlta() As IDAgrupacionType
        Get
            Return Me._iDAgrupacionAlta
        End Get
        Set
            Me._iDAgrupacionAlta = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

''' <summary>
''' Container for agrupación baja records, mirroring RegistrosAgrupacionAltaType except for the item
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosAgrupacionBajaType

    ''' <summary>
    ''' Nothing on a new instance. The caller provides the list.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroAgrupacionBajaType)

    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroAgrupacionBajaType)
        Get
            Return Me._registro
        End Get
        Set
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' A baja record. It has the same structure as the alta record, with a different element name for
''' the key.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroAgrupacionBajaType

    ''' <summary>
    ''' Written as IDAgrupacionBaja. An IDAgrupacionType instance moved here from an alta record
    ''' changes only the element name in the output.
    ''' </summary>
    Private _iDAgrupacionBaja As IDAgrupacionType

    Private _situacionRegistro As SituacionRegistroType

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDAgrupacionBaja() As IDAgrupacionType
        Get
            Return Me._iDAgrupacionBaja
        End Get
        Set
            Me._iDAgrupacionBaja = Value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

''' <summary>
''' Container for the PJ variant of importe percibido en metálico records. Its list accepts only
''' RegistroImportePercibidoMetalicoPJType items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
 System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
Public Class RegistrosImportePercibidoMetalicoPJType

    ''' <summary>
    ''' Starts as Nothing and must be assigned before records are added.
    ''' </summary>
    Private _registro As System.Collections.Generic.List(Of RegistroImportePercibidoMetalicoPJType)

    ''' <summary>
    ''' Each PJ record becomes one Registro element, in list order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Registro() As System.Collections.Generic.List(Of RegistroImportePercibidoMetalicoPJType)
        Get
            Return Me._registro
        End Get
        Set
            Me._registro = Value
        End Set
    End Property
End Class

''' <summary>
''' PJ record. It uses the same element names as the PF record, but its key property holds
''' IDImportePercibidoMetalicoPJType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
Public Class RegistroImportePercibidoMetalicoPJType

    Private _iDImportePercibidoMetalico As IDImportePercibidoMetalicoPJType

    Private _situacionRegistro As SituacionRegistroType

    ''' <summary>
    ''' Shares the element name IDImportePercibidoMetalico with the PF record. When reading, the
    ''' container's type decides which key class is created.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property IDImportePercibidoMetalico() As IDImportePercibidoMetalicoPJType
        Get
            Return Me._iDImportePercibidoMetalico
        End Get
        Set
            Me._iDImportePercibidoMetalico = Value
        End Set
    End Property

    ''' <summary>
    ''' Written after the key, as in every record class in this namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = Value
        End Set
    End Property
End Class

End Namespace
