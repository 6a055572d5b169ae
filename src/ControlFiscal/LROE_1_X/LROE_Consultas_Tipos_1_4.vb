' Holds the classes that XmlSerializer maps to and from LROE query-response XML, and none of them
' validate or convert anything. Each wrapper class marked with XmlRoot can be a document root and
' carries one list of entry objects. Each entry class pairs the data of one record with a
' DatosPresentacionConsultaType and a SituacionRegistroConsultaType. The classes ending in 1 model
' a choice between an operation with an invoice and one without, through an Object property whose
' runtime type selects the XML element name. Every field keeps exactly what was assigned, and list
' and object fields stay Nothing until a caller or the deserializer fills them.
Namespace LROE_1_X

    ''' <summary>
    ''' TypeName makes XmlSerializer read and write this class under the schema type name
    ''' OperacionOriginalCobroType in the complex-types namespace, so the .NET class name can carry
    ''' a trailing 1 while the XML stays unchanged. The class holds a single alternative in Item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd",
                                               TypeName:="OperacionOriginalCobroType")>
    Public Class OperacionOriginalCobroType1

        ''' <summary>
        ''' Typed as Object so it can hold either alternative listed on Item. The compiler accepts
        ''' any value here, and only the serializer rejects a type that is not mapped.
        ''' </summary>
        Private _item As Object

        '''<summary>
        '''Constructor for the OperacionOriginalCobroType1 class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' These two XmlElement attributes form a choice. When writing, an IDFacturaType value is
        ''' emitted as ConFactura and a CobroSinFacturaType1 value as SinFactura. When reading, the
        ''' element name decides which class is created. Serializing any other type throws
        ''' InvalidOperationException, and Nothing writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ConFactura", GetType(IDFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        <System.Xml.Serialization.XmlElementAttribute("SinFactura", GetType(CobroSinFacturaType1), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object

            Get
                Return Me._item
            End Get

            Set(ByVal Value As Object)
                Me._item = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' Mapped to schema type CobroSinFacturaType and used as the SinFactura branch of
    ''' OperacionOriginalCobroType1. It identifies the operation by TipoIngreso, FechaOperacion and
    ''' Linea instead of by invoice fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd",
                                               TypeName:="CobroSinFacturaType")>
    Public Class CobroSinFacturaType1

        ''' <summary>
        ''' Being an enum value type it is never Nothing, so an instance whose TipoIngreso was never
        ''' set still carries the enum member with value 0 and serializes it.
        ''' </summary>
        Private _tipoIngreso As TipoIngresoEnum

        ''' <summary>
        ''' The date is plain text. Nothing here parses or checks its format, so the string is
        ''' written exactly as assigned, and a Nothing value leaves the FechaOperacion element out
        ''' of the output.
        ''' </summary>
        Private _fechaOperacion As String

        ''' <summary>
        ''' Integer field, so it always has a value: 0 when unset. Unlike the string and object
        ''' fields it cannot be dropped from the output by leaving it empty.
        ''' </summary>
        Private _linea As Integer

        '''<summary>
        '''Constructor for the CobroSinFacturaType1 class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Form Unqualified is set on every element in this file. It writes and expects child
        ''' elements without a namespace, even though the containing type belongs to a schema
        ''' namespace. Changing it would alter the element names the serializer emits and accepts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TipoIngreso() As TipoIngresoEnum

            Get
                Return Me._tipoIngreso
            End Get

            Set(ByVal Value As TipoIngresoEnum)
                Me._tipoIngreso = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As String

            Get
                Return Me._fechaOperacion
            End Get

            Set(ByVal Value As String)
                Me._fechaOperacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Linea() As Integer

            Get
                Return Me._linea
            End Get

            Set(ByVal Value As Integer)
                Me._linea = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper in the query-types namespace holding repeated Pago entries.
    ''' IsNullable:=True on XmlRoot means that serializing Nothing as the root produces an element
    ''' marked xsi:nil instead of failing to produce a root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class CriterioCajaPagosPFConsultaRespuestaType

        ''' <summary>
        ''' The constructor assigns nothing, so this list starts as Nothing. Code that builds a
        ''' response must assign a list before calling Add, or it gets a NullReferenceException.
        ''' </summary>
        Private _pago As Generic.List(Of CriterioCajaPagoPFConsultaRespuestaType)

        '''<summary>
        '''Constructor for the CriterioCajaPagosPFConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' XmlElement rather than XmlArray flattens the list: each entry becomes its own sibling
        ''' Pago element with no wrapping element around them. A Nothing or empty list writes no
        ''' Pago element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("Pago", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Pago() As Generic.List(Of CriterioCajaPagoPFConsultaRespuestaType)

            Get
                Return Me._pago
            End Get

            Set(ByVal Value As Generic.List(Of CriterioCajaPagoPFConsultaRespuestaType))
                Me._pago = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' One Pago entry, which combines payment data in DatosPago with the presentation and
    ''' registration parts. The later entry classes in this file repeat these same two companion
    ''' properties, each beside its own data property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class CriterioCajaPagoPFConsultaRespuestaType

        ''' <summary>
        ''' Like every object-typed field in this file, it starts as Nothing, and a Nothing value is
        ''' simply omitted when serialized.
        ''' </summary>
        Private _datosPago As CriterioCajaPagoPFType

        ''' <summary>
        ''' Typed as DatosPresentacionConsultaType, the same type used by every entry class here, so
        ''' code that handles this part can be shared across all kinds of entries.
        ''' </summary>
        Private _datosPresentacion As DatosPresentacionConsultaType

        ''' <summary>
        ''' Typed as SituacionRegistroConsultaType, shared with every other entry class in this
        ''' file, in the same way as DatosPresentacion.
        ''' </summary>
        Private _situacionRegistro As SituacionRegistroConsultaType

        '''<summary>
        '''Constructor for the CriterioCajaPagoPFConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPago() As CriterioCajaPagoPFType

            Get
                Return Me._datosPago
            End Get

            Set(ByVal Value As CriterioCajaPagoPFType)
                Me._datosPago = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType

            Get
                Return Me._datosPresentacion
            End Get

            Set(ByVal Value As DatosPresentacionConsultaType)
                Me._datosPresentacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType

            Get
                Return Me._situacionRegistro
            End Get

            Set(ByVal Value As SituacionRegistroConsultaType)
                Me._situacionRegistro = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' The payment counterpart of OperacionOriginalCobroType1, written under schema type
    ''' OperacionOriginalPagoType. It keeps the same ConFactura and SinFactura choice, but both
    ''' branches map to the payment classes declared below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd",
                                               TypeName:="OperacionOriginalPagoType")>
    Public Class OperacionOriginalPagoType1

        ''' <summary>
        ''' Holds a PagoConFacturaType1 or a PagoSinFacturaType1. An IDFacturaType accepted by the
        ''' collection-side Item is not mapped here, so serializing one fails.
        ''' </summary>
        Private _item As Object

        '''<summary>
        '''Constructor for the OperacionOriginalPagoType1 class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The element name follows the runtime type: PagoConFacturaType1 is written as ConFactura
        ''' and PagoSinFacturaType1 as SinFactura. On reading, the name picks the class to create. A
        ''' Nothing Item writes neither element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ConFactura", GetType(PagoConFacturaType1), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        <System.Xml.Serialization.XmlElementAttribute("SinFactura", GetType(PagoSinFacturaType1), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object

            Get
                Return Me._item
            End Get

            Set(ByVal Value As Object)
                Me._item = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' The ConFactura branch of a payment operation. Unlike the collection side, which reuses
    ''' IDFacturaType, it spells out series, number, issue date and the issuer of the received
    ''' invoice as separate fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd",
                                               TypeName:="PagoConFacturaType")>
    Public Class PagoConFacturaType1

        ''' <summary>
        ''' SerieFactura, NumFactura and FechaExpedicionFactura are all strings stored unchanged.
        ''' Any of them left as Nothing drops its element from the output rather than writing an
        ''' empty one.
        ''' </summary>
        Private _serieFactura As String

        Private _numFactura As String

        Private _fechaExpedicionFactura As String

        ''' <summary>
        ''' Points to a DocumentoPersonaType object. When it is Nothing, the EmisorFacturaRecibida
        ''' element is omitted.
        ''' </summary>
        Private _emisorFacturaRecibida As DocumentoPersonaType

        '''<summary>
        '''Constructor for the PagoConFacturaType1 class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SerieFactura() As String

            Get
                Return Me._serieFactura
            End Get

            Set(ByVal Value As String)
                Me._serieFactura = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NumFactura() As String

            Get
                Return Me._numFactura
            End Get

            Set(ByVal Value As String)
                Me._numFactura = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaExpedicionFactura() As String

            Get
                Return Me._fechaExpedicionFactura
            End Get

            Set(ByVal Value As String)
                Me._fechaExpedicionFactura = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property EmisorFacturaRecibida() As DocumentoPersonaType

            Get
                Return Me._emisorFacturaRecibida
            End Get

            Set(ByVal Value As DocumentoPersonaType)
                Me._emisorFacturaRecibida = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' The SinFactura branch of a payment operation. Compared with CobroSinFacturaType1, it carries
    ''' Concepto of type ConceptoEnum in place of TipoIngreso and declares FechaOperacion first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd",
                                               TypeName:="PagoSinFacturaType")>
    Public Class PagoSinFacturaType1

        ''' <summary>
        ''' The date is stored as unparsed text and written verbatim. When it is Nothing, the
        ''' element is left out.
        ''' </summary>
        Private _fechaOperacion As String

        ''' <summary>
        ''' An enum value type, so an unset instance holds the ConceptoEnum member with value 0 and
        ''' still writes it.
        ''' </summary>
        Private _concepto As ConceptoEnum

        ''' <summary>
        ''' Defaults to 0 and, as an Integer, is always present in the output.
        ''' </summary>
        Private _linea As Integer

        '''<summary>
        '''Constructor for the PagoSinFacturaType1 class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As String

            Get
                Return Me._fechaOperacion
            End Get

            Set(ByVal Value As String)
                Me._fechaOperacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Concepto() As ConceptoEnum

            Get
                Return Me._concepto
            End Get

            Set(ByVal Value As ConceptoEnum)
                Me._concepto = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Linea() As Integer

            Get
                Return Me._linea
            End Get

            Set(ByVal Value As Integer)
                Me._linea = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper whose entries appear as repeated FondoSuplido elements. It has the
    ''' same root namespace and xsi:nil behaviour for Nothing as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class ProvisionesFondosSuplidosConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing. A list must be assigned before entries can be added to it.
        ''' </summary>
        Private _fondoSuplido As Generic.List(Of ProvisionFondoSuplidoConsultaRespuestaType)

        '''<summary>
        '''Constructor for the ProvisionesFondosSuplidosConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The list is flattened into sibling FondoSuplido elements with no container element, and
        ''' a Nothing or empty list writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FondoSuplido", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FondoSuplido() As Generic.List(Of ProvisionFondoSuplidoConsultaRespuestaType)

            Get
                Return Me._fondoSuplido
            End Get

            Set(ByVal Value As Generic.List(Of ProvisionFondoSuplidoConsultaRespuestaType))
                Me._fondoSuplido = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A FondoSuplido entry: ProvisionFondoSuplidoType data in DatosFondoSuplido plus the shared
    ''' presentation and registration parts. Any part left as Nothing is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class ProvisionFondoSuplidoConsultaRespuestaType

        Private _datosFondoSuplido As ProvisionFondoSuplidoType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        '''<summary>
        '''Constructor for the ProvisionFondoSuplidoConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosFondoSuplido() As ProvisionFondoSuplidoType

            Get
                Return Me._datosFondoSuplido
            End Get

            Set(ByVal Value As ProvisionFondoSuplidoType)
                Me._datosFondoSuplido = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType

            Get
                Return Me._datosPresentacion
            End Get

            Set(ByVal Value As DatosPresentacionConsultaType)
                Me._datosPresentacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType

            Get
                Return Me._situacionRegistro
            End Get

            Set(ByVal Value As SituacionRegistroConsultaType)
                Me._situacionRegistro = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper for repeated VariacionExistencias elements. Here the element name
    ''' matches the property name, unlike wrappers such as the one using Pago.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class VariacionesExistenciasConsultaRespuestaType

        ''' <summary>
        ''' Nothing until assigned, because the constructor does not create the list.
        ''' </summary>
        Private _variacionExistencias As Generic.List(Of VariacionExistenciaConsultaRespuestaType)

        '''<summary>
        '''Constructor for the VariacionesExistenciasConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Each list item becomes one VariacionExistencias element directly inside the root. With a
        ''' Nothing or empty list, the root is written with no children from this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("VariacionExistencias", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property VariacionExistencias() As Generic.List(Of VariacionExistenciaConsultaRespuestaType)

            Get
                Return Me._variacionExistencias
            End Get

            Set(ByVal Value As Generic.List(Of VariacionExistenciaConsultaRespuestaType))
                Me._variacionExistencias = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A VariacionExistencias entry: VariacionExistenciasType data beside the shared
    ''' DatosPresentacion and SituacionRegistro parts. All three start as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class VariacionExistenciaConsultaRespuestaType

        Private _datosVariacionExistencias As VariacionExistenciasType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        '''<summary>
        '''Constructor for the VariacionExistenciaConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosVariacionExistencias() As VariacionExistenciasType

            Get
                Return Me._datosVariacionExistencias
            End Get

            Set(ByVal Value As VariacionExistenciasType)
                Me._datosVariacionExistencias = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType

            Get
                Return Me._datosPresentacion
            End Get

            Set(ByVal Value As DatosPresentacionConsultaType)
                Me._datosPresentacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType

            Get
                Return Me._situacionRegistro
            End Get

            Set(ByVal Value As SituacionRegistroConsultaType)
                Me._situacionRegistro = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper for repeated ArrendamientoLocalNegocio elements, in the query-types
    ''' namespace, with xsi:nil written for a Nothing root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class ArrendamientosLocalesNegociosConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing, so a list must be assigned before adding entries.
        ''' </summary>
        Private _arrendamientoLocalNegocio As Generic.List(Of ArrendamientoLocalNegocioConsultaRespuestaType)

        '''<summary>
        '''Constructor for the ArrendamientosLocalesNegociosConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The entries are flattened into sibling ArrendamientoLocalNegocio elements, and an empty
        ''' or Nothing list emits none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ArrendamientoLocalNegocio", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ArrendamientoLocalNegocio() As Generic.List(Of ArrendamientoLocalNegocioConsultaRespuestaType)

            Get
                Return Me._arrendamientoLocalNegocio
            End Get

            Set(ByVal Value As Generic.List(Of ArrendamientoLocalNegocioConsultaRespuestaType))
                Me._arrendamientoLocalNegocio = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' An ArrendamientoLocalNegocio entry. Its data part is ArrendamientoLocalNegocioType, and it
    ''' follows the same three-part layout as the other entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class ArrendamientoLocalNegocioConsultaRespuestaType

        Private _datosArrendamientoLocalNegocio As ArrendamientoLocalNegocioType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        '''<summary>
        '''Constructor for the ArrendamientoLocalNegocioConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosArrendamientoLocalNegocio() As ArrendamientoLocalNegocioType

            Get
                Return Me._datosArrendamientoLocalNegocio
            End Get

            Set(ByVal Value As ArrendamientoLocalNegocioType)
                Me._datosArrendamientoLocalNegocio = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType

            Get
                Return Me._datosPresentacion
            End Get

            Set(ByVal Value As DatosPresentacionConsultaType)
                Me._datosPresentacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType

            Get
                Return Me._situacionRegistro
            End Get

            Set(ByVal Value As SituacionRegistroConsultaType)
                Me._situacionRegistro = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper whose entries appear as repeated TransmisionInmueble elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class TransmisionesInmueblesConsultaRespuestaType

        ''' <summary>
        ''' Not created by the constructor, so it is Nothing until a list is assigned.
        ''' </summary>
        Private _transmisionInmueble As Generic.List(Of TransmisionInmuebleConsultaRespuestaType)

        '''<summary>
        '''Constructor for the TransmisionesInmueblesConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Each item is written as its own TransmisionInmueble element with no enclosing list
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TransmisionInmueble", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TransmisionInmueble() As Generic.List(Of TransmisionInmuebleConsultaRespuestaType)

            Get
                Return Me._transmisionInmueble
            End Get

            Set(ByVal Value As Generic.List(Of TransmisionInmuebleConsultaRespuestaType))
                Me._transmisionInmueble = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A TransmisionInmueble entry holding TransmisionInmuebleType data together with the shared
    ''' presentation and registration parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class TransmisionInmuebleConsultaRespuestaType

        Private _datosTransmisionInmueble As TransmisionInmuebleType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        '''<summary>
        '''Constructor for the TransmisionInmuebleConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosTransmisionInmueble() As TransmisionInmuebleType

            Get
                Return Me._datosTransmisionInmueble
            End Get

            Set(ByVal Value As TransmisionInmuebleType)
                Me._datosTransmisionInmueble = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType

            Get
                Return Me._datosPresentacion
            End Get

            Set(ByVal Value As DatosPresentacionConsultaType)
                Me._datosPresentacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType

            Get
                Return Me._situacionRegistro
            End Get

            Set(ByVal Value As SituacionRegistroConsultaType)
                Me._situacionRegistro = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper whose entries appear as repeated ImportePercibidoMetalico elements,
    ''' with xsi:nil written for a Nothing root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class ImportesPercibidosMetalicoPFConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing. Assign a list first, then add
        ''' ImportePercibidoMetalicoPFConsultaRespuestaType items to it.
        ''' </summary>
        Private _importePercibidoMetalico As Generic.List(Of ImportePercibidoMetalicoPFConsultaRespuestaType)

        '''<summary>
        '''Constructor for the ImportesPercibidosMetalicoPFConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The list is flattened into sibling ImportePercibidoMetalico elements, and a Nothing or
        ''' empty list writes no element for this property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ImportePercibidoMetalico", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ImportePercibidoMetalico() As Generic.List(Of ImportePercibidoMetalicoPFConsultaRespuestaType)

            Get
                Return Me._importePercibidoMetalico
            End Get

            Set(ByVal Value As Generic.List(Of ImportePercibidoMetalicoPFConsultaRespuestaType))
                Me._importePercibidoMetalico = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' An ImportePercibidoMetalico entry whose data part is ImportePercibidoMetalicoPFType,
    ''' alongside the shared DatosPresentacion and SituacionRegistro.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class ImportePercibidoMetalicoPFConsultaRespuestaType

        Private _datosImportePercibidoMetalico As ImportePercibidoMetalicoPFType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        '''<summary>
        '''Constructor for the ImportePercibidoMetalicoPFConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosImportePercibidoMetalico() As ImportePercibidoMetalicoPFType

            Get
                Return Me._datosImportePercibidoMetalico
            End Get

            Set(ByVal Value As ImportePercibidoMetalicoPFType)
                Me._datosImportePercibidoMetalico = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType

            Get
                Return Me._datosPresentacion
            End Get

            Set(ByVal Value As DatosPresentacionConsultaType)
                Me._datosPresentacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType

            Get
                Return Me._situacionRegistro
            End Get

            Set(ByVal Value As SituacionRegistroConsultaType)
                Me._situacionRegistro = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper whose entries appear as repeated AgrupacionAlta elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class AgrupacionesAltaConsultaRespuestaType

        ''' <summary>
        ''' Nothing until assigned, because no list is created in the constructor.
        ''' </summary>
        Private _agrupacionAlta As Generic.List(Of AgrupacionAltaConsultaRespuestaType)

        '''<summary>
        '''Constructor for the AgrupacionesAltaConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Every item becomes an AgrupacionAlta element placed directly under the root.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AgrupacionAlta", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property AgrupacionAlta() As Generic.List(Of AgrupacionAltaConsultaRespuestaType)

            Get
                Return Me._agrupacionAlta
            End Get

            Set(ByVal Value As Generic.List(Of AgrupacionAltaConsultaRespuestaType))
                Me._agrupacionAlta = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' An AgrupacionAlta entry: AgrupacionAltaType data plus the two shared parts, each omitted
    ''' when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class AgrupacionAltaConsultaRespuestaType

        Private _datosAgrupacionAlta As AgrupacionAltaType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        '''<summary>
        '''Constructor for the AgrupacionAltaConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosAgrupacionAlta() As AgrupacionAltaType

            Get
                Return Me._datosAgrupacionAlta
            End Get

            Set(ByVal Value As AgrupacionAltaType)
                Me._datosAgrupacionAlta = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType

            Get
                Return Me._datosPresentacion
            End Get

            Set(ByVal Value As DatosPresentacionConsultaType)
                Me._datosPresentacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType

            Get
                Return Me._situacionRegistro
            End Get

            Set(ByVal Value As SituacionRegistroConsultaType)
                Me._situacionRegistro = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper whose entries appear as repeated AgrupacionBaja elements. It mirrors
    ''' the AgrupacionAlta wrapper but uses the Baja entry type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class AgrupacionesBajaConsultaRespuestaType

        ''' <summary>
        ''' Starts as Nothing, so a list must be assigned before any Add.
        ''' </summary>
        Private _agrupacionBaja As Generic.List(Of AgrupacionBajaConsultaRespuestaType)

        '''<summary>
        '''Constructor for the AgrupacionesBajaConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Flattened into sibling AgrupacionBaja elements, and an empty or Nothing list writes
        ''' none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("AgrupacionBaja", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property AgrupacionBaja() As Generic.List(Of AgrupacionBajaConsultaRespuestaType)

            Get
                Return Me._agrupacionBaja
            End Get

            Set(ByVal Value As Generic.List(Of AgrupacionBajaConsultaRespuestaType))
                Me._agrupacionBaja = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' An AgrupacionBaja entry holding AgrupacionBajaType data with the shared presentation and
    ''' registration parts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd")>
    Public Class AgrupacionBajaConsultaRespuestaType

        Private _datosAgrupacionBaja As AgrupacionBajaType

        Private _datosPresentacion As DatosPresentacionConsultaType

        Private _situacionRegistro As SituacionRegistroConsultaType

        '''<summary>
        '''Constructor for the AgrupacionBajaConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosAgrupacionBaja() As AgrupacionBajaType

            Get
                Return Me._datosAgrupacionBaja
            End Get

            Set(ByVal Value As AgrupacionBajaType)
                Me._datosAgrupacionBaja = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DatosPresentacion() As DatosPresentacionConsultaType

            Get
                Return Me._datosPresentacion
            End Get

            Set(ByVal Value As DatosPresentacionConsultaType)
                Me._datosPresentacion = Value
            End Set

        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SituacionRegistro() As SituacionRegistroConsultaType

            Get
                Return Me._situacionRegistro
            End Get

            Set(ByVal Value As SituacionRegistroConsultaType)
                Me._situacionRegistro = Value
            End Set

        End Property

    End Class

    ''' <summary>
    ''' A root-capable wrapper whose entries appear as repeated FacturaEmitida elements of type
    ''' FacturaEmitidaConSGConsultaRespuestaType. It has the same XmlRoot namespace and nil
    ''' behaviour as the other wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposConsulta.xsd",
                                               IsNullable:=True)>
    Public Class FacturasEmitidasConSGConsultaRespuestaType

        ''' <summary>
        ''' The constructor leaves this Nothing, so a list must be assigned before entries are
        ''' added.
        ''' </summary>
        Private _facturaEmitida As Generic.List(Of FacturaEmitidaConSGConsultaRespuestaType)

        '''<summary>
        '''Constructor for the FacturasEmitidasConSGConsultaRespuestaType class.
        '''</summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Each entry is written as its own FacturaEmitida element with no wrapping list element. A
        ''' Nothing or empty list writes none, and on reading each FacturaEmitida element adds one
        ''' entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("FacturaEmitida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FacturaEmitida() As Generic.List(Of FacturaEmitidaConSGConsultaRespuestaType)

            Get
                Return Me._facturaEmitida
            End Get

            Set(ByVal Value As Generic.List(Of FacturaEmitidaConSGConsultaRespuestaType))
                Me._facturaEmitida = Value
            End Set

        End Property

    End Class

End Namespace
