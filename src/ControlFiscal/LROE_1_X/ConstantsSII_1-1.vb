' Defines the data classes that XmlSerializer maps to and from the complex types of one LROE
' schema namespace. They cover invoice headers for received and issued invoices, rectification
' data, identifiers for people and entities, income detail lists and lists of regime keys. None of
' the classes holds logic: each property only stores and returns its backing field, and the XML
' attributes decide element names, namespace qualification, and how choices and lists are written.
' Both header classes nest a FacturaRectificativaImporteType, which in turn nests an
' ImporteRectificacionSustitutivaType, and each header holds a list of IDFacturaType entries. The
' person and document types put either a plain NIF string or a structured identifier into one
' Object-typed Item slot, so reading that slot under Option Strict needs an explicit cast.
Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace LROE_1_X

#If True Then

    ''' <summary>
    ''' Header of a received expense invoice. Because IsNullable is set on XmlRoot, a Nothing
    ''' instance serialized as the document root is written as an element marked nil instead of
    ''' being dropped. Serializable also allows runtime serialization of instances, and
    ''' DebuggerStepThrough makes the debugger step over these one-line accessors.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class CabeceraFacturaGastosRecibidasType

        ''' <summary>
        ''' Series, number and dates are kept as text, so the serializer writes exactly the string
        ''' assigned and does no date or number formatting. Any format the schema expects must
        ''' already be applied by the caller.
        ''' </summary>
        Private _serieFactura As String
        Private _numFactura As String
        ''' <summary>
        ''' Like every String field here, this one stays Nothing until assigned, and a Nothing
        ''' string makes the serializer leave its element out of the XML entirely.
        ''' </summary>
        Private _numFacturaFin As String
        Private _fechaExpedicionFactura As String
        Private _fechaOperacion As String
        Private _fechaRecepcion As String
        ''' <summary>
        ''' An enum is a value type, so it always has a value and the TipoFactura element is written
        ''' even if never assigned. An unset field carries the enum's zero value, and serialization
        ''' throws InvalidOperationException if no member is defined for that value.
        ''' </summary>
        Private _tipoFactura As ClaveTipoFacturaGastosEnum
        ''' <summary>
        ''' Nothing by default, which omits the whole FacturaRectificativa block, including its
        ''' nested amounts.
        ''' </summary>
        Private _facturaRectificativa As FacturaRectificativaImporteType
        ''' <summary>
        ''' Nothing by default. The attributes on the property below decide whether Nothing, an
        ''' empty list or a list with entries produces a wrapper element.
        ''' </summary>
        Private _facturasRectificadasSustituidas As List(Of IDFacturaType)

        ''' <summary>
        ''' Unqualified form writes this child without a namespace prefix, so only the type and root
        ''' carry the schema namespace. Switching the form would change the element names any reader
        ''' of the XML matches on.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SerieFactura() As String
            Get
                Return Me._serieFactura
            End Get
            Set
                Me._serieFactura = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NumFactura() As String
            Get
                Return Me._numFactura
            End Get
            Set
                Me._numFactura = Value
            End Set
        End Property

        ''' <summary>
        ''' No Order is given on any element, so the serializer follows the member order it
        ''' reflects. Moving a property within a class can change the element sequence in the
        ''' output.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NumFacturaFin() As String
            Get
                Return Me._numFacturaFin
            End Get
            Set
                Me._numFacturaFin = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaExpedicionFactura() As String
            Get
                Return Me._fechaExpedicionFactura
            End Get
            Set
                Me._fechaExpedicionFactura = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaOperacion() As String
            Get
                Return Me._fechaOperacion
            End Get
            Set
                Me._fechaOperacion = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaRecepcion() As String
            Get
                Return Me._fechaRecepcion
            End Get
            Set
                Me._fechaRecepcion = Value
            End Set
        End Property

        ''' <summary>
        ''' Always written, as noted for its field, so assigning the intended key before
        ''' serialization matters more here than for the optional string elements.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property TipoFactura() As ClaveTipoFacturaGastosEnum
            Get
                Return Me._tipoFactura
            End Get
            Set
                Me._tipoFactura = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FacturaRectificativa() As FacturaRectificativaImporteType
            Get
                Return Me._facturaRectificativa
            End Get
            Set
                Me._facturaRectificativa = Value
            End Set
        End Property

        ''' <summary>
        ''' Written as one FacturasRectificadasSustituidas wrapper holding one
        ''' IDFacturaRectificadaSustituida child per entry; for example, two entries give a wrapper
        ''' with two children. A Nothing list omits the wrapper, while an empty list writes it with
        ''' no children. Because IsNullable is False on the item, Nothing entries are skipped rather
        ''' than written as nil elements.
        ''' </summary>
        <XmlArray(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        <XmlArrayItem("IDFacturaRectificadaSustituida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
        Public Property FacturasRectificadasSustituidas() As List(Of IDFacturaType)
            Get
                Return Me._facturasRectificadasSustituidas
            End Get
            Set
                Me._facturasRectificadasSustituidas = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Rectification details shared by both header classes. It pairs two enum keys, which are
    ''' always serialized, with an optional amount block. It has no XmlRoot, so it appears as a
    ''' nested element named after the header property that holds it.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class FacturaRectificativaImporteType

        ''' <summary>
        ''' Codigo and Tipo are both value types, so their elements appear in the output with the
        ''' enum's zero value when left unset.
        ''' </summary>
        Private _codigo As ClaveCodigoFacturaRectificativaEnum
        Private _tipo As ClaveTipoRectificativaEnum
        ''' <summary>
        ''' Leaving this Nothing drops the ImporteRectificacionSustitutiva element while Codigo and
        ''' Tipo are still written.
        ''' </summary>
        Private _importeRectificacionSustitutiva As ImporteRectificacionSustitutivaType

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Codigo() As ClaveCodigoFacturaRectificativaEnum
            Get
                Return Me._codigo
            End Get
            Set
                Me._codigo = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Tipo() As ClaveTipoRectificativaEnum
            Get
                Return Me._tipo
            End Get
            Set
                Me._tipo = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ImporteRectificacionSustitutiva() As ImporteRectificacionSustitutivaType
            Get
                Return Me._importeRectificacionSustitutiva
            End Get
            Set
                Me._importeRectificacionSustitutiva = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Amounts held as strings, so the serializer writes them unchanged. For example, "100.00"
    ''' stays "100.00", and the decimal separator and precision are whatever text the caller
    ''' assigned.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class ImporteRectificacionSustitutivaType

        Private _baseRectificada As String
        Private _cuotaRectificada As String
        ''' <summary>
        ''' Each of the three amounts is independent: any left as Nothing is omitted, so a block
        ''' with only BaseRectificada set writes a single child element.
        ''' </summary>
        Private _cuotaRecargoRectificada As String

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property BaseRectificada() As String
            Get
                Return Me._baseRectificada
            End Get
            Set
                Me._baseRectificada = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CuotaRectificada() As String
            Get
                Return Me._cuotaRectificada
            End Get
            Set
                Me._cuotaRectificada = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CuotaRecargoRectificada() As String
            Get
                Return Me._cuotaRecargoRectificada
            End Get
            Set
                Me._cuotaRecargoRectificada = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Identifies one invoice by series, number and issue date. In the header lists the item
    ''' attribute renames it, so it appears as IDFacturaRectificadaSustituida rather than under this
    ''' class name.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDFacturaType

        Private _serieFactura As String
        Private _numFactura As String
        ''' <summary>
        ''' Kept as text like the other dates, so matching an invoice by these three values compares
        ''' exact strings, not parsed dates.
        ''' </summary>
        Private _fechaExpedicionFactura As String

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SerieFactura() As String
            Get
                Return Me._serieFactura
            End Get
            Set
                Me._serieFactura = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NumFactura() As String
            Get
                Return Me._numFactura
            End Get
            Set
                Me._numFactura = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaExpedicionFactura() As String
            Get
                Return Me._fechaExpedicionFactura
            End Get
            Set
                Me._fechaExpedicionFactura = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Header of an issued invoice. It shares the rectification block and the rectified-invoice
    ''' list types with the received-expense header, and it adds three SiNoEnum flags.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class CabeceraFacturaType

        Private _serieFactura As String
        Private _numFactura As String
        Private _fechaExpedicionFactura As String
        ''' <summary>
        ''' The three SiNoEnum flags are value types, so all three elements are written on every
        ''' serialization, each holding the zero value of SiNoEnum unless assigned.
        ''' </summary>
        Private _facturaSimplificada As SiNoEnum
        Private _facturaEmitidaSustitucionSimplificada As SiNoEnum
        Private _asientoResumen As SiNoEnum
        ''' <summary>
        ''' Optional like the other strings: Nothing leaves NumFacturaFin out of the XML.
        ''' </summary>
        Private _numFacturaFin As String
        Private _facturaRectificativa As FacturaRectificativaImporteType
        Private _facturasRectificadasSustituidas As List(Of IDFacturaType)

        ''' <summary>
        ''' The trailing underscore continues the attribute onto the property line. The mapping is
        ''' the same as in the received-invoice header.
        ''' </summary>
        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property SerieFactura() As String
            Get
                Return Me._serieFactura
            End Get
            Set(value As String)
                Me._serieFactura = value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NumFactura() As String
            Get
                Return Me._numFactura
            End Get
            Set(value As String)
                Me._numFactura = value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FechaExpedicionFactura() As String
            Get
                Return Me._fechaExpedicionFactura
            End Get
            Set(value As String)
                Me._fechaExpedicionFactura = value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FacturaSimplificada() As SiNoEnum
            Get
                Return Me._facturaSimplificada
            End Get
            Set(value As SiNoEnum)
                Me._facturaSimplificada = value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FacturaEmitidaSustitucionSimplificada() As SiNoEnum
            Get
                Return Me._facturaEmitidaSustitucionSimplificada
            End Get
            Set(value As SiNoEnum)
                Me._facturaEmitidaSustitucionSimplificada = value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property AsientoResumen() As SiNoEnum
            Get
                Return Me._asientoResumen
            End Get
            Set(value As SiNoEnum)
                Me._asientoResumen = value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property NumFacturaFin() As String
            Get
                Return Me._numFacturaFin
            End Get
            Set(value As String)
                Me._numFacturaFin = value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property FacturaRectificativa() As FacturaRectificativaImporteType
            Get
                Return Me._facturaRectificativa
            End Get
            Set(value As FacturaRectificativaImporteType)
                Me._facturaRectificativa = value
            End Set
        End Property

        ''' <summary>
        ''' The same wrapper-and-item mapping as in the received-invoice header, so a list built for
        ''' one header serializes the same way in the other.
        ''' </summary>
        <XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), _
         XmlArrayItemAttribute("IDFacturaRectificadaSustituida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)> _
        Public Property FacturasRectificadasSustituidas() As List(Of IDFacturaType)
            Get
                Return Me._facturasRectificadasSustituidas
            End Get
            Set(value As List(Of IDFacturaType))
                Me._facturasRectificadasSustituidas = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Name and NIF of an entity, both held as plain strings, so either element is omitted when its
    ''' value is Nothing.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class EntidadSucedidaType

        Private _nombreRazon As String
        Private _nIF As String

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NombreRazon() As String
            Get
                Return Me._nombreRazon
            End Get
            Set
                Me._nombreRazon = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NIF() As String
            Get
                Return Me._nIF
            End Get
            Set
                Me._nIF = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A person, identified through one choice slot plus a name string.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class DocumentoPersonaType

        ''' <summary>
        ''' Holds either a String or an IDOtroType. The attributes on Item below decide which
        ''' element name each of those types produces.
        ''' </summary>
        Private _item As Object
        Private _apellidosNombreRazonSocial As String

        ''' <summary>
        ''' The serializer chooses the element by Item's runtime type: a String is written as NIF
        ''' and an IDOtroType as IDOtro with its three children. Any other type makes serialization
        ''' throw InvalidOperationException. Deserialization works the other way round, so callers
        ''' should test the type with TypeOf before casting.
        ''' </summary>
        <XmlElementAttribute("IDOtro", GetType(IDOtroType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
         XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set
                Me._item = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ApellidosNombreRazonSocial() As String
            Get
                Return Me._apellidosNombreRazonSocial
            End Get
            Set
                Me._apellidosNombreRazonSocial = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Structured identifier used inside the IDOtro choice element. Both enums are always written,
    ''' and only ID can be omitted by leaving it Nothing.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDOtroType

        ''' <summary>
        ''' CodigoPais and IDType are value types, so an IDOtro element always carries both, holding
        ''' zero values when unset.
        ''' </summary>
        Private _codigoPais As CountryEnum
        Private _iDType As TipoDocumentoIdentificativoEnum
        Private _id As String

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CodigoPais() As CountryEnum
            Get
                Return Me._codigoPais
            End Get
            Set
                Me._codigoPais = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDType() As TipoDocumentoIdentificativoEnum
            Get
                Return Me._iDType
            End Get
            Set
                Me._iDType = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ID() As String
            Get
                Return Me._id
            End Get
            Set
                Me._id = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same choice as DocumentoPersonaType, with optional CodigoPostal and Direccion strings that
    ''' are written only when not Nothing.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class DocumentoPersonaCodigoPostalType

        Private _item As Object
        Private _apellidosNombreRazonSocial As String
        Private _codigoPostal As String
        Private _direccion As String

        ''' <summary>
        ''' String becomes NIF and IDOtroType becomes IDOtro; any other runtime type fails when
        ''' serialized.
        ''' </summary>
        <XmlElementAttribute("IDOtro", GetType(IDOtroType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
         XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set
                Me._item = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ApellidosNombreRazonSocial() As String
            Get
                Return Me._apellidosNombreRazonSocial
            End Get
            Set
                Me._apellidosNombreRazonSocial = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CodigoPostal() As String
            Get
                Return Me._codigoPostal
            End Get
            Set
                Me._codigoPostal = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Direccion() As String
            Get
                Return Me._direccion
            End Get
            Set
                Me._direccion = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A bare choice with no name field. Unlike the other choice holders, its IDOtro element maps
    ''' to NIFIVAType, so assigning an IDOtroType here fails at serialization.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class NIFNIFIVAType

        Private _item As Object

        ''' <summary>
        ''' The element name is still IDOtro, but the class read back on deserialization is
        ''' NIFIVAType. A cast to IDOtroType after reading would fail.
        ''' </summary>
        <XmlElementAttribute("IDOtro", GetType(NIFIVAType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
         XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set
                Me._item = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same three-element shape as IDOtroType, but CodigoPais uses CountryMiembroType and IDType
    ''' uses NIF_IVA. Values valid for one class therefore do not carry over to the other without
    ''' conversion.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class NIFIVAType

        Private _codigoPais As CountryMiembroType
        ''' <summary>
        ''' A value type like the other keys, so the IDType element is written even when unassigned.
        ''' </summary>
        Private _iDType As NIF_IVA
        Private _id As String

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CodigoPais() As CountryMiembroType
            Get
                Return Me._codigoPais
            End Get
            Set
                Me._codigoPais = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDType() As NIF_IVA
            Get
                Return Me._iDType
            End Get
            Set
                Me._iDType = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ID() As String
            Get
                Return Me._id
            End Get
            Set
                Me._id = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' NIFNIFIVAType plus a name string. Item again accepts String or NIFIVAType, and never
    ''' IDOtroType.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class NIFNIFIVAPersonaType

        Private _item As Object
        Private _apellidosNombreRazonSocial As String

        ''' <summary>
        ''' The runtime type picks the element: a String becomes NIF and a NIFIVAType becomes
        ''' IDOtro.
        ''' </summary>
        <XmlElementAttribute("IDOtro", GetType(NIFIVAType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
         XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set
                Me._item = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ApellidosNombreRazonSocial() As String
            Get
                Return Me._apellidosNombreRazonSocial
            End Get
            Set
                Me._apellidosNombreRazonSocial = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' A bare String-or-IDOtroType choice with no other data, for places that need only the
    ''' identifier element.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class DocumentoType

        Private _item As Object

        <XmlElementAttribute("IDOtro", GetType(IDOtroType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
         XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set
                Me._item = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Combines an optional representative NIF, the identifier choice and a name. NIFRepresentante
    ''' is declared first, so it is reflected ahead of the choice element.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class DeclaradoIntracomunitarioType

        Private _nIFRepresentante As String
        ''' <summary>
        ''' Accepts String or IDOtroType, as the attributes on Item below show; any other type
        ''' throws when serialized.
        ''' </summary>
        Private _item As Object
        Private _apellidosNombreRazonSocial As String

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NIFRepresentante() As String
            Get
                Return Me._nIFRepresentante
            End Get
            Set
                Me._nIFRepresentante = Value
            End Set
        End Property

        <XmlElementAttribute("IDOtro", GetType(IDOtroType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
         XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Item() As Object
            Get
                Return Me._item
            End Get
            Set
                Me._item = Value
            End Set
        End Property

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ApellidosNombreRazonSocial() As String
            Get
                Return Me._apellidosNombreRazonSocial
            End Get
            Set
                Me._apellidosNombreRazonSocial = Value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' With XmlElement on a list, each entry is written as a sibling DetalleRenta element and no
    ''' wrapper is written. For example, three entries give three DetalleRenta elements directly
    ''' under this type, and a Nothing or empty list writes none.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"), System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class RentaIngresosType
        Private _detalleRenta As List(Of DetalleRentaIngresosType)

        <XmlElementAttribute("DetalleRenta", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property DetalleRenta() As List(Of DetalleRentaIngresosType)
            Get
                Return Me._detalleRenta
            End Get
            Set(ByVal value As List(Of DetalleRentaIngresosType))
                Me._detalleRenta = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' List of IDClave entries written as repeated IDClave siblings with no wrapper, the same as
    ''' DetalleRenta above.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(),
        ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
        System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class ClavesTBAIType

        ''' <summary>
        ''' Nothing and empty both produce no IDClave elements, so the two cases cannot be told
        ''' apart in the output.
        ''' </summary>
        Private _iDClave As List(Of IDClaveTBAIType)

        <XmlElementAttribute("IDClave", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDClave() As List(Of IDClaveTBAIType)
            Get
                Return Me._iDClave
            End Get
            Set(ByVal value As List(Of IDClaveTBAIType))
                Me._iDClave = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' One regime key wrapped in its own element. Since the key is an enum, every IDClave written
    ''' contains a ClaveRegimenIvaOpTrascendencia value, even if only the zero value.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDClaveTBAIType

        Private _claveRegimenIvaOpTrascendencia As OperacionTrascendenciaTributariaTBAIEnum

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ClaveRegimenIvaOpTrascendencia() As OperacionTrascendenciaTributariaTBAIEnum
            Get
                Return Me._claveRegimenIvaOpTrascendencia
            End Get
            Set(ByVal value As OperacionTrascendenciaTributariaTBAIEnum)
                Me._claveRegimenIvaOpTrascendencia = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Same repeated-IDClave mapping as ClavesTBAIType, but each entry carries a key from the
    ''' income enum.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(),
        ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
        System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class ClavesIngresoType

        Private _iDClave As List(Of IDClaveIngresoType)

        <XmlElementAttribute("IDClave", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDClave() As List(Of IDClaveIngresoType)
            Get
                Return Me._iDClave
            End Get
            Set(ByVal value As List(Of IDClaveIngresoType))
                Me._iDClave = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Holds one key from OperacionTrascendenciaTributariaIngresoEnum, always written because the
    ''' enum is a value type.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd")>
    Public Class IDClaveIngresoType

        Private _claveRegimenIvaOpTrascendencia As OperacionTrascendenciaTributariaIngresoEnum

        <XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ClaveRegimenIvaOpTrascendencia() As OperacionTrascendenciaTributariaIngresoEnum
            Get
                Return Me._claveRegimenIvaOpTrascendencia
            End Get
            Set(ByVal value As OperacionTrascendenciaTributariaIngresoEnum)
                Me._claveRegimenIvaOpTrascendencia = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' The expense counterpart of ClavesIngresoType, mapped the same way with IDClaveGastoType
    ''' entries.
    ''' </summary>
    <Serializable(), CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9221.0"), DebuggerStepThroughAttribute(), ComponentModel.DesignerCategoryAttribute("code"),
        XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd"),
        System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposComplejos.xsd", IsNullable:=True)>
    Public Class ClavesGastoType

        ''' <summary>
        ''' Nothing until assigned. Entries added to the list appear as IDClave siblings in the
        ''' order they sit in the list.
        ''' </summary>
        Private _iDClave As List(Of IDClaveGastoType)

        <XmlElementAttribute("IDClave", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDClave() As List(Of IDClaveGastoType)
            Get
                Return Me._iDClave
            End Get
            Set(ByVal value As List(Of IDClaveGastoType))
                Me._iDClave = value
            End Set
        End Property

    End Class

#End If

End Namespace
