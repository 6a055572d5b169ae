' Defines the object model that XmlSerializer uses to read and write the response lists of the
' TiposConsulta schema namespace. Each plural wrapper class holds one List of entry objects,
' written as repeated sibling elements with no enclosing container element. Each entry object
' pairs a record-specific data object with a DatosPresentacionConsultaType and a
' SituacionRegistroConsultaType, in the same three-part shape across all entry classes. Every
' property is a plain field-backed accessor with no validation, so the graph is only as complete
' as the XML or the caller that fills it. IDRegistroDeclaradoType1 stands apart: it maps to a type
' of the TiposComplejos namespace and carries a year, a period and an identifier string.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace LROE_1_X
    ''' <summary>
    ''' Wrapper usable as a document root. XmlRoot with IsNullable set means a Nothing instance
    ''' serializes as an element marked xsi:nil instead of being dropped. XmlRoot gives no
    ''' ElementName, so the root element is named after this class, and renaming the class changes
    ''' the root element that readers expect. Serializable makes field-based formatters work too,
    ''' which ties any such stored data to the private field names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class IngresosSinSGConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing until the serializer or a caller assigns a list, so readers should
        ''' test for Nothing before iterating and builders must assign a list before adding entries.
        ''' </summary>
        Private _ingreso As System.Collections.Generic.List(Of IngresoSinSGConsultaRespuestaType)

        ''' <summary>
        ''' The explicit name "Ingreso" keeps the XML name fixed if the property is renamed. Because
        ''' this is XmlElement rather than XmlArray, each item becomes its own element directly
        ''' under the root: a list of three entries yields three sibling Ingreso elements and no
        ''' wrapper around them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Ingreso", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Ingreso() As System.Collections.Generic.List(Of IngresoSinSGConsultaRespuestaType)
            Get
                ' Hands out the live list rather than a copy, so entries added through the getter
                ' are what gets serialized.
                Return Me._ingreso
            End Get
            Set(value As System.Collections.Generic.List(Of IngresoSinSGConsultaRespuestaType))
                ' Replaces the whole reference; assigning Nothing means no Ingreso elements are
                ' written at all.
                Me._ingreso = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One entry of the wrapper above. It has XmlType but no XmlRoot, so it is shaped to appear
    ''' nested under an Ingreso element rather than as a document of its own. DebuggerStepThrough
    ''' makes the debugger step over its accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class IngresoSinSGConsultaRespuestaType

        ''' <summary>
        ''' Record payload for this entry. The property gives no element name, so the element is
        ''' called DatosIngreso, and renaming the property would rename the XML element and stop
        ''' existing documents from binding to it.
        ''' </summary>
        Private _datosIngreso As IngresoSinSGType

        ''' <summary>
        ''' Same presentation type as in every other entry class here, so code that inspects
        ''' presentation data can treat all record kinds alike.
        ''' </summary>
        Private _datosPresentacion As DatosPresentacionConsultaType

        ''' <summary>
        ''' Status of the registered record, again a type shared by every entry class in this
        ''' namespace.
        ''' </summary>
        Private _situacionRegistro As SituacionRegistroConsultaType

        ''' <summary>
        ''' Unqualified form puts the child element in no namespace. An element arriving in a
        ''' different namespace would be ignored on read, leaving this property Nothing without any
        ''' error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosIngreso() As IngresoSinSGType
            Get
                Return Me._datosIngreso
            End Get
            Set(value As IngresoSinSGType)
                ' Stores the value without checks. A Nothing value is left out of the output,
                ' because XmlElement here is not marked nullable.
                Me._datosIngreso = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an unqualified DatosPresentacion element; the property name is the element
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an unqualified SituacionRegistro element; like its siblings, an unset
        ''' value produces no element rather than an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same wrapper shape as the first class, but over IngresoSinFacturaConsultaRespuestaType. Both
    ''' use Ingreso as the item element name, so the two documents differ only by their root
    ''' element, which is taken from the class name. The caller must pick the XmlSerializer type
    ''' that matches the root being read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class IngresosSinFacturaConsultaRespuestaType

        ''' <summary>
        ''' Nothing until assigned, exactly as in the other wrappers.
        ''' </summary>
        Private _ingreso As System.Collections.Generic.List(Of IngresoSinFacturaConsultaRespuestaType)

        ''' <summary>
        ''' Each item is a direct Ingreso child of the root; an empty list and a Nothing list both
        ''' produce a root with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Ingreso", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Ingreso() As System.Collections.Generic.List(Of IngresoSinFacturaConsultaRespuestaType)
            Get
                Return Me._ingreso
            End Get
            Set(value As System.Collections.Generic.List(Of IngresoSinFacturaConsultaRespuestaType))
                Me._ingreso = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry for the list above. Its child elements have the same names as the first entry class,
    ''' but DatosIngreso is bound to IngresoSinFacturaType instead, so the content is read according
    ''' to that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class IngresoSinFacturaConsultaRespuestaType

        ''' <summary>
        ''' Record payload; the element name DatosIngreso comes from the property name, not from the
        ''' type.
        ''' </summary>
        Private _datosIngreso As IngresoSinFacturaType

        ''' <summary>
        ''' Shared presentation data, handled identically to the other entry classes.
        ''' </summary>
        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        ''' <summary>
        ''' Unqualified element named after the property; changing the property type changes which
        ''' child elements are recognised inside it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosIngreso() As IngresoSinFacturaType
            Get
                Return Me._datosIngreso
            End Get
            Set(value As IngresoSinFacturaType)
                Me._datosIngreso = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Status element; a Nothing value is omitted on write, and a missing element leaves it
        ''' Nothing on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper whose items appear as repeated Gasto elements under a root named after this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class GastosConFacturaConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing; the serializer fills it while reading Gasto elements.
        ''' </summary>
        Private _gasto As System.Collections.Generic.List(Of GastoConFacturaConsultaRespuestaType)

        ''' <summary>
        ''' "Gasto" is fixed here, so renaming the property or the item class leaves the XML
        ''' unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Gasto", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Gasto() As System.Collections.Generic.List(Of GastoConFacturaConsultaRespuestaType)
            Get
                ' Returns the stored reference, so changes made through it are reflected in later
                ' serialization.
                Return Me._gasto
            End Get
            Set(value As System.Collections.Generic.List(Of GastoConFacturaConsultaRespuestaType))
                Me._gasto = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry pairing a GastoConFacturaType payload with the shared presentation and status data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class GastoConFacturaConsultaRespuestaType

        ''' <summary>
        ''' Payload written as DatosGasto, a name derived from the property.
        ''' </summary>
        Private _datosGasto As GastoConFacturaType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        ''' <summary>
        ''' Unqualified like every child element in this namespace, so the element carries no
        ''' namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosGasto() As GastoConFacturaType
            Get
                Return Me._datosGasto
            End Get
            Set(value As GastoConFacturaType)
                Me._datosGasto = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Status data, with the same Nothing-means-omitted behaviour as the other children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper for the second Gasto list. It reuses the item element name Gasto and is told apart
    ''' from the first only by its class-named root element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class GastosSinFacturaConsultaRespuestaType

        ''' <summary>
        ''' Nothing until assigned by a reader or a caller.
        ''' </summary>
        Private _gasto As System.Collections.Generic.List(Of GastoSinFacturaConsultaRespuestaType)

        ''' <summary>
        ''' Items are emitted flat under the root, one Gasto element per list entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Gasto", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Gasto() As System.Collections.Generic.List(Of GastoSinFacturaConsultaRespuestaType)
            Get
                Return Me._gasto
            End Get
            Set(value As System.Collections.Generic.List(Of GastoSinFacturaConsultaRespuestaType))
                Me._gasto = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry whose payload is GastoSinFacturaType; the child element names are identical to those
    ''' of GastoConFacturaConsultaRespuestaType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class GastoSinFacturaConsultaRespuestaType

        ''' <summary>
        ''' Written as DatosGasto; only the bound type differs from the other Gasto entry.
        ''' </summary>
        Private _datosGasto As GastoSinFacturaType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosGasto() As GastoSinFacturaType
            Get
                Return Me._datosGasto
            End Get
            Set(value As GastoSinFacturaType)
                Me._datosGasto = value
            End Set
        End Property

        ''' <summary>
        ''' Presentation data in the same form as every other entry here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Status data; no default object is created, so it stays Nothing unless the XML or a
        ''' caller supplies it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper whose items are BienAlta elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class BienesAltaConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing; readers should check before use.
        ''' </summary>
        Private _bienAlta As System.Collections.Generic.List(Of BienAltaConsultaRespuestaType)

        ''' <summary>
        ''' Explicit element name BienAlta, written once per list item directly under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BienAlta", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BienAlta() As System.Collections.Generic.List(Of BienAltaConsultaRespuestaType)
            Get
                Return Me._bienAlta
            End Get
            Set(value As System.Collections.Generic.List(Of BienAltaConsultaRespuestaType))
                Me._bienAlta = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry for one BienAlta item, combining BienAltaType data with the shared presentation and
    ''' status parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class BienAltaConsultaRespuestaType

        ''' <summary>
        ''' Payload written as DatosBienAlta, named after the property.
        ''' </summary>
        Private _datosBienAlta As BienAltaType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosBienAlta() As BienAltaType
            Get
                Return Me._datosBienAlta
            End Get
            Set(value As BienAltaType)
                Me._datosBienAlta = value
            End Set
        End Property

        ''' <summary>
        ''' Shared presentation element, unqualified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Shared status element, unqualified and omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper whose items are BienMejora elements, following the same flat-list pattern as the
    ''' other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class BienesMejoraConsultaRespuestaType

        ''' <summary>
        ''' Nothing until assigned.
        ''' </summary>
        Private _bienMejora As System.Collections.Generic.List(Of BienMejoraConsultaRespuestaType)

        ''' <summary>
        ''' One BienMejora element per list entry, with no container element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BienMejora", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BienMejora() As System.Collections.Generic.List(Of BienMejoraConsultaRespuestaType)
            Get
                Return Me._bienMejora
            End Get
            Set(value As System.Collections.Generic.List(Of BienMejoraConsultaRespuestaType))
                Me._bienMejora = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry combining BienMejoraType data with presentation and status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class BienMejoraConsultaRespuestaType

        ''' <summary>
        ''' Payload element DatosBienMejora; its name tracks the property name.
        ''' </summary>
        Private _datosBienMejora As BienMejoraType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosBienMejora() As BienMejoraType
            Get
                Return Me._datosBienMejora
            End Get
            Set(value As BienMejoraType)
                Me._datosBienMejora = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Status element, omitted on write when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper whose items are BienBaja elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class BienesBajaConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing, like every list in this namespace.
        ''' </summary>
        Private _bienBaja As System.Collections.Generic.List(Of BienBajaConsultaRespuestaType)

        ''' <summary>
        ''' BienBaja is fixed by the attribute, independent of the property and class names.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BienBaja", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BienBaja() As System.Collections.Generic.List(Of BienBajaConsultaRespuestaType)
            Get
                Return Me._bienBaja
            End Get
            Set(value As System.Collections.Generic.List(Of BienBajaConsultaRespuestaType))
                Me._bienBaja = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry combining BienBajaType data with presentation and status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class BienBajaConsultaRespuestaType

        ''' <summary>
        ''' Payload element DatosBienBaja.
        ''' </summary>
        Private _datosBienBaja As BienBajaType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosBienBaja() As BienBajaType
            Get
                Return Me._datosBienBaja
            End Get
            Set(value As BienBajaType)
                Me._datosBienBaja = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Status element with the shared omit-when-Nothing behaviour.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Wrapper whose items are BienRegularizacionAnual elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class BienesRegularizacionAnualConsultaRespuestaType

        ''' <summary>
        ''' Nothing until the serializer or a caller assigns it.
        ''' </summary>
        Private _bienRegularizacionAnual As System.Collections.Generic.List(Of BienRegularizacionAnualConsultaRespuestaType)

        ''' <summary>
        ''' Each list entry becomes one BienRegularizacionAnual element directly under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("BienRegularizacionAnual", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BienRegularizacionAnual() As System.Collections.Generic.List(Of BienRegularizacionAnualConsultaRespuestaType)
            Get
                Return Me._bienRegularizacionAnual
            End Get
            Set(value As System.Collections.Generic.List(Of BienRegularizacionAnualConsultaRespuestaType))
                Me._bienRegularizacionAnual = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry combining BienRegularizacionAnualType data with presentation and status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class BienRegularizacionAnualConsultaRespuestaType

        ''' <summary>
        ''' Payload element DatosBienRegularizacionAnual, named after the property.
        ''' </summary>
        Private _datosBienRegularizacionAnual As BienRegularizacionAnualType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosBienRegularizacionAnual() As BienRegularizacionAnualType
            Get
                Return Me._datosBienRegularizacionAnual
            End Get
            Set(value As BienRegularizacionAnualType)
                Me._datosBienRegularizacionAnual = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper whose items are TransferenciaPericialOtro elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class TransferenciasPericialesOtrosConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing.
        ''' </summary>
        Private _transferenciaPericialOtro As System.Collections.Generic.List(Of TransferenciaPericialOtroConsultaRespuestaType)

        ''' <summary>
        ''' The element name has no PF suffix even though the payload type inside each item has one;
        ''' the XML name comes only from this attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TransferenciaPericialOtro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TransferenciaPericialOtro() As System.Collections.Generic.List(Of TransferenciaPericialOtroConsultaRespuestaType)
            Get
                Return Me._transferenciaPericialOtro
            End Get
            Set(value As System.Collections.Generic.List(Of TransferenciaPericialOtroConsultaRespuestaType))
                Me._transferenciaPericialOtro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry whose payload type is TransferenciaPericialOtroPFType. The element is still
    ''' DatosTransferenciaPericialOtro, because names follow the property and not the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class TransferenciaPericialOtroConsultaRespuestaType

        ''' <summary>
        ''' Payload field; the XML shape it accepts is defined by TransferenciaPericialOtroPFType.
        ''' </summary>
        Private _datosTransferenciaPericialOtro As TransferenciaPericialOtroPFType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosTransferenciaPericialOtro() As TransferenciaPericialOtroPFType
            Get
                Return Me._datosTransferenciaPericialOtro
            End Get
            Set(value As TransferenciaPericialOtroPFType)
                Me._datosTransferenciaPericialOtro = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Status element, unqualified and omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Wrapper whose items are VentaEnConsigna elements, although the item class is named
    ''' VentaBienEnConsignaPFConsultaRespuestaType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class VentasBienesEnConsignaPFConsultaRespuestaType

        ''' <summary>
        ''' Nothing until assigned.
        ''' </summary>
        Private _ventaEnConsigna As System.Collections.Generic.List(Of VentaBienEnConsignaPFConsultaRespuestaType)

        ''' <summary>
        ''' VentaEnConsigna is set explicitly, so it differs from the item class name and must not
        ''' be changed to match it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VentaEnConsigna", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VentaEnConsigna() As System.Collections.Generic.List(Of VentaBienEnConsignaPFConsultaRespuestaType)
            Get
                Return Me._ventaEnConsigna
            End Get
            Set(value As System.Collections.Generic.List(Of VentaBienEnConsignaPFConsultaRespuestaType))
                Me._ventaEnConsigna = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry combining VentaBienEnConsignaPFType data with presentation and status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class VentaBienEnConsignaPFConsultaRespuestaType

        ''' <summary>
        ''' Payload written as DatosVentaEnConsigna, again shorter than its type name.
        ''' </summary>
        Private _datosVentaEnConsigna As VentaBienEnConsignaPFType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosVentaEnConsigna() As VentaBienEnConsignaPFType
            Get
                Return Me._datosVentaEnConsigna
            End Get
            Set(value As VentaBienEnConsignaPFType)
                Me._datosVentaEnConsigna = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Status element handled like every other entry's.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Maps to the XML type IDRegistroDeclaradoType of the TiposComplejos namespace. TypeName pins
    ''' that XML name, so the CLR class name, including its trailing 1, can differ without changing
    ''' the schema type it reads and writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
         System.Diagnostics.DebuggerStepThroughAttribute(),
         System.ComponentModel.DesignerCategoryAttribute("code"),
         System.Xml.Serialization.XmlTypeAttribute(TypeName:="IDRegistroDeclaradoType", [Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos" & ".xsd")>
    Public Class IDRegistroDeclaradoType1

        ''' <summary>
        ''' Integer value type with no matching Specified flag, so Ejercicio is always written; an
        ''' unset instance emits 0.
        ''' </summary>
        Private _ejercicio As Integer

        ''' <summary>
        ''' Also a value type and always written; an unset field holds the enum's zero value, which
        ''' is what gets serialized.
        ''' </summary>
        Private _periodo As PeriodoEnum

        ''' <summary>
        ''' Reference type, so a Nothing IdRegistro is omitted from the output instead of being
        ''' written as an empty element.
        ''' </summary>
        Private _idRegistro As String

        ''' <summary>
        ''' Unqualified element named Ejercicio; its text must parse as an integer when read, or
        ''' deserialization fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Ejercicio() As Integer
            Get
                Return Me._ejercicio
            End Get
            Set(value As Integer)
                Me._ejercicio = value
            End Set
        End Property

        ''' <summary>
        ''' Written as the name of the PeriodoEnum member, taken from its XmlEnum mapping if it has
        ''' one, not as a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Periodo() As PeriodoEnum
            Get
                Return Me._periodo
            End Get
            Set(value As PeriodoEnum)
                Me._periodo = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as given, with no trimming or length checks.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IdRegistro() As String
            Get
                Return Me._idRegistro
            End Get
            Set(value As String)
                Me._idRegistro = value
            End Set
        End Property

    End Class


    ''' <summary>
    ''' Wrapper whose items are Cobro elements under a root named after this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd", IsNullable:=True)>
    Public Class CriterioCajaCobrosPFConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing; assign a list before adding entries.
        ''' </summary>
        Private _cobro As System.Collections.Generic.List(Of CriterioCajaCobroPFConsultaRespuestaType)

        ''' <summary>
        ''' One Cobro element per list entry, placed directly under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Cobro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Cobro() As System.Collections.Generic.List(Of CriterioCajaCobroPFConsultaRespuestaType)
            Get
                Return Me._cobro
            End Get
            Set(value As System.Collections.Generic.List(Of CriterioCajaCobroPFConsultaRespuestaType))
                Me._cobro = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Entry combining CriterioCajaCobroPFType data with the shared presentation and status parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0")>
    <System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta" & ".xsd")>
    Public Class CriterioCajaCobroPFConsultaRespuestaType

        ''' <summary>
        ''' Payload written as DatosCobro, named after the property.
        ''' </summary>
        Private _datosCobro As CriterioCajaCobroPFType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosCobro() As CriterioCajaCobroPFType
            Get
                Return Me._datosCobro
            End Get
            Set(value As CriterioCajaCobroPFType)
                Me._datosCobro = value
            End Set
        End Property

        ''' <summary>
        ''' Presentation data in the same form as every entry class in this namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType
            Get
                Return Me._datosPresentacion
            End Get
            Set(value As DatosPresentacionConsultaType)
                Me._datosPresentacion = value
            End Set
        End Property

        ''' <summary>
        ''' Status element; like every child here, it is unqualified, omitted when Nothing and left
        ''' Nothing when absent on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType
            Get
                Return Me._situacionRegistro
            End Get
            Set(value As SituacionRegistroConsultaType)
                Me._situacionRegistro = value
            End Set
        End Property

    End Class

End Namespace
