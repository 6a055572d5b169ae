' Defines plain data classes that XmlSerializer maps to and from XML elements of the LROE
' complex-types schema namespace, and they contain no logic beyond property storage. Most classes
' follow one pattern: a Registros...Type root holds a list that is written as repeated Registro
' elements, and each item pairs an identifier object with a SituacionRegistroType. Callers build
' the object graph, supply dates and codes as text already in the layout the schema expects, and
' pass the root to XmlSerializer; reading a document reverses that path. Every child element is
' declared Unqualified, so only the root element carries the namespace.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace LROE_1_X

    ''' <summary>
    ''' Pairs an invoice identifier that includes its issuer with a situation value. No list
    ''' container in this file holds it. DebuggerStepThrough makes the debugger step over its
    ''' trivial accessors, and Serializable lets runtime formatters copy its fields. XmlType only
    ''' sets the schema namespace for the type, so instances do not become root elements on their
    ''' own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
    Public Class RegistroGastoType

      ''' <summary>
      ''' Has no initializer, so it is Nothing until set. A Nothing reference is left out of the
      ''' output entirely, because XmlElement defaults to IsNullable False and writes no nil marker.
      ''' </summary>
      Private _iDGasto As IDFacturaConEmisorType

      Private _situacionRegistro As SituacionRegistroType

      ''' <summary>
      ''' Unqualified form writes this child element without the schema namespace, even though
      ''' XmlType places the enclosing type in that namespace. Documents that qualify child names
      ''' will not bind to this property on read.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IDGasto() As IDFacturaConEmisorType
         Get
            Return Me._iDGasto
         End Get
         Set
            Me._iDGasto = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property SituacionRegistro() As SituacionRegistroType
         Get
            Return Me._situacionRegistro
         End Get
         Set
            Me._situacionRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Identifies an invoice by series, number, issue date and the document of its issuer.
   ''' RegistroGastoType and RegistroFacturaRecibidaType both use it, so changing its members
   ''' changes the XML of both record kinds at once.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class IDFacturaConEmisorType

      ''' <summary>
      ''' Series, number and date are plain strings, so XmlSerializer copies them verbatim and
      ''' checks neither their length nor their format; any limits the schema sets must be enforced
      ''' by the caller.
      ''' </summary>
      Private _serieFactura As String

      Private _numFactura As String

      ''' <summary>
      ''' Held as text rather than as a DateTime, so no date parsing or culture-dependent formatting
      ''' happens during serialization. The caller must supply the date already in the layout the
      ''' schema requires, and values read from XML come back exactly as they appeared.
      ''' </summary>
      Private _fechaExpedicionFactura As String

      ''' <summary>
      ''' Typed as DocumentoType, whereas IDTransferenciaPericialOtroType uses NIFNIFIVAType for its
      ''' issuer, so the issuer objects of the two identifier kinds cannot be swapped without
      ''' conversion.
      ''' </summary>
      Private _emisorFacturaRecibida As DocumentoType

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
      Public Property FechaExpedicionFactura() As String
         Get
            Return Me._fechaExpedicionFactura
         End Get
         Set
            Me._fechaExpedicionFactura = value
         End Set
      End Property

      ''' <summary>
      ''' Left as Nothing, the issuer element is omitted, and the invoice is then identified only by
      ''' its series, number and date strings.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property EmisorFacturaRecibida() As DocumentoType
         Get
            Return Me._emisorFacturaRecibida
         End Get
         Set
            Me._emisorFacturaRecibida = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Root container for received-invoice records. The XmlRoot attribute gives only a namespace, so
   ''' the root element takes the class name. IsNullable True means serializing a Nothing instance
   ''' writes an empty root marked xsi:nil instead of failing or writing nothing.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
   Public Class RegistrosFacturaRecibidaType

      ''' <summary>
      ''' Has no initializer, so a new container exposes Registro as Nothing. Callers must assign a
      ''' list before adding items, or the Add call throws NullReferenceException.
      ''' </summary>
      Private _registro As System.Collections.Generic.List(Of RegistroFacturaRecibidaType)

      ''' <summary>
      ''' Naming the XmlElement Registro on a list, with no XmlArray attribute, flattens the
      ''' collection. Each item becomes its own Registro sibling directly under the root, with no
      ''' wrapping element. For example, three items produce three consecutive Registro elements,
      ''' and an empty or Nothing list produces a root with no children.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Registro() As System.Collections.Generic.List(Of RegistroFacturaRecibidaType)
         Get
            Return Me._registro
         End Get
         Set
            Me._registro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Same shape as RegistroGastoType and uses the same identifier type, but the identifier element
   ''' is named IDRecibida instead of IDGasto. The two record kinds therefore differ in XML only by
   ''' that element name.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class RegistroFacturaRecibidaType

      ''' <summary>
      ''' A Nothing identifier drops the IDRecibida element and leaves the record with only its
      ''' situation.
      ''' </summary>
      Private _iDRecibida As IDFacturaConEmisorType

      Private _situacionRegistro As SituacionRegistroType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IDRecibida() As IDFacturaConEmisorType
         Get
            Return Me._iDRecibida
         End Get
         Set
            Me._iDRecibida = value
         End Set
      End Property

      ''' <summary>
      ''' The situation element is omitted when Nothing, the same as on every other record class in
      ''' this file.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property SituacionRegistro() As SituacionRegistroType
         Get
            Return Me._situacionRegistro
         End Get
         Set
            Me._situacionRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Root container for the PJ transfer records. It follows the same flattened Registro-list and
   ''' nil-root behaviour as RegistrosFacturaRecibidaType, with items of type
   ''' RegistroTransferenciaPericialOtroPJType.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
   Public Class RegistrosTransferenciaPericialOtroPJType

      ''' <summary>
      ''' Starts as Nothing; assign a list before adding records.
      ''' </summary>
      Private _registro As System.Collections.Generic.List(Of RegistroTransferenciaPericialOtroPJType)

      <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Registro() As System.Collections.Generic.List(Of RegistroTransferenciaPericialOtroPJType)
         Get
            Return Me._registro
         End Get
         Set
            Me._registro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Record item for the PJ transfer list. It keeps the usual pairing of identifier and situation,
   ''' with the identifier element named IDTransferenciaPericialOtro.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class RegistroTransferenciaPericialOtroPJType

      Private _iDTransferenciaPericialOtro As IDTransferenciaPericialOtroType

      Private _situacionRegistro As SituacionRegistroType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IDTransferenciaPericialOtro() As IDTransferenciaPericialOtroType
         Get
            Return Me._iDTransferenciaPericialOtro
         End Get
         Set
            Me._iDTransferenciaPericialOtro = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property SituacionRegistro() As SituacionRegistroType
         Get
            Return Me._situacionRegistro
         End Get
         Set
            Me._situacionRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Identifies a transfer record by five values: issuer, series, number, issue date and operation
   ''' date. Unlike IDFacturaConEmisorType, it places the issuer first and adds an operation date.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class IDTransferenciaPericialOtroType

      ''' <summary>
      ''' Typed as NIFNIFIVAType, whereas the PF transfer class below uses NIFNIFIVAPersonaType for
      ''' the same role, so PJ and PF issuers are built from different types.
      ''' </summary>
      Private _emisorFactura As NIFNIFIVAType

      Private _serieFactura As String

      Private _numFactura As String

      Private _fechaExpedicionFactura As String

      ''' <summary>
      ''' The operation date is a second free-text date next to the issue date. Neither value is
      ''' compared or validated here, so the two dates can differ or be inconsistent without any
      ''' error on serialization.
      ''' </summary>
      Private _fechaOperacion As String

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property EmisorFactura() As NIFNIFIVAType
         Get
            Return Me._emisorFactura
         End Get
         Set
            Me._emisorFactura = value
         End Set
      End Property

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
      Public Property FechaExpedicionFactura() As String
         Get
            Return Me._fechaExpedicionFactura
         End Get
         Set
            Me._fechaExpedicionFactura = value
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
   End Class

   ''' <summary>
   ''' Root container for consignment-sale records. Same flattened Registro list and nil-root
   ''' handling as the other Registros containers.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
   Public Class RegistrosVentaBienEnConsignaPJType

      ''' <summary>
      ''' Starts as Nothing; assign a list before adding records.
      ''' </summary>
      Private _registro As System.Collections.Generic.List(Of RegistroVentaBienEnConsignaPJType)

      <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Registro() As System.Collections.Generic.List(Of RegistroVentaBienEnConsignaPJType)
         Get
            Return Me._registro
         End Get
         Set
            Me._registro = value
         End Set
      End Property
   End Class

   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class RegistroVentaBienEnConsignaPJType

      ''' <summary>
      ''' Identifies the sale through an IDVentaEnConsignaType, which wraps a declared-record
      ''' reference (exercise, period and record id) rather than invoice fields.
      ''' </summary>
      Private _iDVentaEnConsigna As IDVentaEnConsignaType

      Private _situacionRegistro As SituacionRegistroType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IDVentaEnConsigna() As IDVentaEnConsignaType
         Get
            Return Me._iDVentaEnConsigna
         End Get
         Set
            Me._iDVentaEnConsigna = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property SituacionRegistro() As SituacionRegistroType
         Get
            Return Me._situacionRegistro
         End Get
         Set
            Me._situacionRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Single-member wrapper. It adds one nesting level, so the XML reads IDVentaEnConsigna
   ''' containing IdRegistroDeclarado containing the three reference values.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class IDVentaEnConsignaType

      ''' <summary>
      ''' Note the casing IdRegistroDeclarado: the element name follows the property name exactly,
      ''' so renaming the property would change the XML element name.
      ''' </summary>
      Private _idRegistroDeclarado As IDRegistroDeclaradoType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IdRegistroDeclarado() As IDRegistroDeclaradoType
         Get
            Return Me._idRegistroDeclarado
         End Get
         Set
            Me._idRegistroDeclarado = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Names a record by fiscal exercise, period and record id. The first two are value types, so
   ''' they are always serialized, even when never set.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class IDRegistroDeclaradoType

      ''' <summary>
      ''' Value type with no Specified companion or DefaultValue, so XmlSerializer writes it every
      ''' time. An unset instance emits an Ejercicio element holding 0 rather than omitting the
      ''' element.
      ''' </summary>
      Private _ejercicio As Integer

      ''' <summary>
      ''' Defaults to numeric 0 until assigned. The serializer writes the XML name of the enum
      ''' member, and if PeriodoEnum has no member with value 0, serializing an unset instance
      ''' throws InvalidOperationException.
      ''' </summary>
      Private _periodo As PeriodoEnum

      ''' <summary>
      ''' The record id is a free string; Nothing omits the element, which leaves exercise and
      ''' period as the only identifying values written.
      ''' </summary>
      Private _idRegistro As String

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Ejercicio() As Integer
         Get
            Return Me._ejercicio
         End Get
         Set
            Me._ejercicio = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Periodo() As PeriodoEnum
         Get
            Return Me._periodo
         End Get
         Set
            Me._periodo = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IdRegistro() As String
         Get
            Return Me._idRegistro
         End Get
         Set
            Me._idRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Root container for expense-without-invoice records, with the same list flattening and
   ''' nil-root behaviour as the other containers.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
   Public Class RegistrosGastoSinFacturaType

      ''' <summary>
      ''' Starts as Nothing; assign a list before adding records.
      ''' </summary>
      Private _registro As System.Collections.Generic.List(Of RegistroGastoSinFacturaType)

      <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Registro() As System.Collections.Generic.List(Of RegistroGastoSinFacturaType)
         Get
            Return Me._registro
         End Get
         Set
            Me._registro = value
         End Set
      End Property
   End Class

   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class RegistroGastoSinFacturaType

      ''' <summary>
      ''' The property has the same IDGasto name as in RegistroGastoType but a different type, so
      ''' both classes write an IDGasto element with different children. Code that reads these
      ''' elements must know which record class it is handling.
      ''' </summary>
      Private _iDGasto As IDGastoSinFacturaType

      Private _situacionRegistro As SituacionRegistroType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IDGasto() As IDGastoSinFacturaType
         Get
            Return Me._iDGasto
         End Get
         Set
            Me._iDGasto = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property SituacionRegistro() As SituacionRegistroType
         Get
            Return Me._situacionRegistro
         End Get
         Set
            Me._situacionRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Identifies an expense without invoice numbers, using operation date, epigraph text, concept
   ''' and line instead. Two of these four fields are value types and are always written.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class IDGastoSinFacturaType

      Private _fechaOperacion As String

      ''' <summary>
      ''' Free text copied as is; no check against any code list is made here.
      ''' </summary>
      Private _epigrafe As String

      ''' <summary>
      ''' Enum value type, always serialized. Unset, it holds 0, and serialization fails if
      ''' ConceptoEnum defines no member with that value.
      ''' </summary>
      Private _concepto As ConceptoEnum

      ''' <summary>
      ''' Integer with no Specified flag, so it is always written. An unset line number goes out as
      ''' 0 instead of being left out.
      ''' </summary>
      Private _linea As Integer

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
      Public Property Epigrafe() As String
         Get
            Return Me._epigrafe
         End Get
         Set
            Me._epigrafe = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Concepto() As ConceptoEnum
         Get
            Return Me._concepto
         End Get
         Set
            Me._concepto = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Linea() As Integer
         Get
            Return Me._linea
         End Get
         Set
            Me._linea = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Root container for investment-asset records of the Modelo140 kind, following the same
   ''' Registro-list pattern.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
   Public Class RegistrosBienesInversionModelo140Type

      ''' <summary>
      ''' Starts as Nothing; assign a list before adding records.
      ''' </summary>
      Private _registro As System.Collections.Generic.List(Of RegistroBienesInversionModelo140Type)

      <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Registro() As System.Collections.Generic.List(Of RegistroBienesInversionModelo140Type)
         Get
            Return Me._registro
         End Get
         Set
            Me._registro = value
         End Set
      End Property
   End Class

   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class RegistroBienesInversionModelo140Type

      ''' <summary>
      ''' Identifier element named IDBien, the same name used in the Modelo240 record, but the types
      ''' differ and so do the children written under it.
      ''' </summary>
      Private _iDBien As IDBienInversionModelo140Type

      Private _situacionRegistro As SituacionRegistroType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IDBien() As IDBienInversionModelo140Type
         Get
            Return Me._iDBien
         End Get
         Set
            Me._iDBien = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property SituacionRegistro() As SituacionRegistroType
         Get
            Return Me._situacionRegistro
         End Get
         Set
            Me._situacionRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Identifies the asset by one reference string only. A Nothing value leaves an empty IDBien
   ''' element with no children.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class IDBienInversionModelo140Type

      Private _referenciaBien As String

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property ReferenciaBien() As String
         Get
            Return Me._referenciaBien
         End Get
         Set
            Me._referenciaBien = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Root container for Modelo240 investment-asset records. Same structure as the Modelo140
   ''' container, with a different item type.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
   Public Class RegistrosBienesInversionModelo240Type

      ''' <summary>
      ''' Starts as Nothing; assign a list before adding records.
      ''' </summary>
      Private _registro As System.Collections.Generic.List(Of RegistroBienesInversionModelo240Type)

      <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Registro() As System.Collections.Generic.List(Of RegistroBienesInversionModelo240Type)
         Get
            Return Me._registro
         End Get
         Set
            Me._registro = value
         End Set
      End Property
   End Class

   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class RegistroBienesInversionModelo240Type

      ''' <summary>
      ''' Holds the two-field Modelo240 identifier. The record cannot take a Modelo140 identifier,
      ''' because the types are not related.
      ''' </summary>
      Private _iDBien As IDBienInversionModelo240Type

      Private _situacionRegistro As SituacionRegistroType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IDBien() As IDBienInversionModelo240Type
         Get
            Return Me._iDBien
         End Get
         Set
            Me._iDBien = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property SituacionRegistro() As SituacionRegistroType
         Get
            Return Me._situacionRegistro
         End Get
         Set
            Me._situacionRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Identifies the asset by an identification string plus a start-of-use date. Both are text, so
   ''' the date receives no formatting or validation.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class IDBienInversionModelo240Type

      Private _identificacionBien As String

      ''' <summary>
      ''' Free-text date copied verbatim into the XML; the caller supplies the exact layout the
      ''' schema requires.
      ''' </summary>
      Private _fechaInicioUtilizacion As String

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IdentificacionBien() As String
         Get
            Return Me._identificacionBien
         End Get
         Set
            Me._identificacionBien = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property FechaInicioUtilizacion() As String
         Get
            Return Me._fechaInicioUtilizacion
         End Get
         Set
            Me._fechaInicioUtilizacion = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Root container for SinSG invoice records, using the same flattened list and nil-root rules as
   ''' the other containers.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
   Public Class RegistrosFacturaSinSGType

      ''' <summary>
      ''' Starts as Nothing; assign a list before adding records.
      ''' </summary>
      Private _registro As System.Collections.Generic.List(Of RegistroFacturaSinSGType)

      <System.Xml.Serialization.XmlElementAttribute("Registro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property Registro() As System.Collections.Generic.List(Of RegistroFacturaSinSGType)
         Get
            Return Me._registro
         End Get
         Set
            Me._registro = value
         End Set
      End Property
   End Class

   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class RegistroFacturaSinSGType

      ''' <summary>
      ''' Holds an IDFacturaType, unlike the issuer-bearing IDFacturaConEmisorType used by the
      ''' expense and received-invoice records.
      ''' </summary>
      Private _iDFactura As IDFacturaType

      Private _situacionRegistro As SituacionRegistroType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property IDFactura() As IDFacturaType
         Get
            Return Me._iDFactura
         End Get
         Set
            Me._iDFactura = value
         End Set
      End Property

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property SituacionRegistro() As SituacionRegistroType
         Get
            Return Me._situacionRegistro
         End Get
         Set
            Me._situacionRegistro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' Breaks the container pattern in two ways: its list elements are named
   ''' TransferenciaPericialOtro instead of Registro, and each item is a full data record with no
   ''' separate identifier and situation pair. IsNullable True still yields an xsi:nil root for a
   ''' Nothing instance.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),  _
    System.Xml.Serialization.XmlRootAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>  _
   Public Class TransferenciasPericialesOtrosPFType

      ''' <summary>
      ''' Starts as Nothing; assign a list before adding entries, or the Add call throws
      ''' NullReferenceException.
      ''' </summary>
      Private _transferenciaPericialOtro As System.Collections.Generic.List(Of TransferenciaPericialOtroPFType)

      ''' <summary>
      ''' The explicit element name makes each list item a TransferenciaPericialOtro sibling under
      ''' the root, with no wrapping collection element.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute("TransferenciaPericialOtro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property TransferenciaPericialOtro() As System.Collections.Generic.List(Of TransferenciaPericialOtroPFType)
         Get
            Return Me._transferenciaPericialOtro
         End Get
         Set
            Me._transferenciaPericialOtro = value
         End Set
      End Property
   End Class

   ''' <summary>
   ''' One PF transfer entry. Its seven members sit flat on the object, covering issuer, invoice
   ''' identifiers, operation date, declared party and operation detail. It has no SituacionRegistro
   ''' member.
   ''' </summary>
   <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"),  _
    System.SerializableAttribute(),  _
    System.Diagnostics.DebuggerStepThroughAttribute(),  _
    System.ComponentModel.DesignerCategoryAttribute("code"),  _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>  _
   Public Class TransferenciaPericialOtroPFType

      ''' <summary>
      ''' Both the issuer and the declared party use NIFNIFIVAPersonaType, so the same builder logic
      ''' can fill either. Each is omitted when Nothing.
      ''' </summary>
      Private _emisorFactura As NIFNIFIVAPersonaType

      Private _serieFactura As String

      Private _numFactura As String

      Private _fechaExpedicionFactura As String

      ''' <summary>
      ''' The operation date and the issue date are independent strings; nothing here ties one to
      ''' the other.
      ''' </summary>
      Private _fechaOperacion As String

      Private _declarado As NIFNIFIVAPersonaType

      ''' <summary>
      ''' The operation detail is a nested object; when Nothing, the DetalleOperacion element is
      ''' omitted along with everything it would contain.
      ''' </summary>
      Private _detalleOperacion As DetalleOpIntracomunitariaTransfPericialesOtrosPFType

      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property EmisorFactura() As NIFNIFIVAPersonaType
         Get
            Return Me._emisorFactura
         End Get
         Set
            Me._emisorFactura = value
         End Set
      End Property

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
      Public Property FechaExpedicionFactura() As String
         Get
            Return Me._fechaExpedicionFactura
         End Get
         Set
            Me._fechaExpedicionFactura = value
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
      Public Property Declarado() As NIFNIFIVAPersonaType
         Get
            Return Me._declarado
         End Get
         Set
            Me._declarado = value
         End Set
      End Property

      ''' <summary>
      ''' The last element declared in the entry. Like its siblings, it is Unqualified and written
      ''' only when set.
      ''' </summary>
      <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
      Public Property DetalleOperacion() As DetalleOpIntracomunitariaTransfPericialesOtrosPFType
         Get
            Return Me._detalleOperacion
         End Get
         Set
            Me._detalleOperacion = value
         End Set
      End Property
   End Class

End Namespace
