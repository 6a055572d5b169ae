' Object model for an invoice record in the urn:ticketbai:emision XML namespace, shaped for
' XmlSerializer. Factura ties together a header (CabeceraFacturaType, which may carry
' FacturaRectificativaType and a list of IDFacturaRectificadaSustituidaType), the invoice data
' (DatosFacturaType) and a TipoDesgloseType. Sujetos groups the Emisor with a list of
' IDDestinatario. Callers fill the graph top-down, and the serializer walks the same public
' properties to write or read the XML. Every property passes straight through to a private field,
' so dates, times and amounts travel as strings the caller must already have formatted.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace zuzendu_v1_2
#Disable Warning IDE1006 ' Estilos de nombres

''' <summary>
''' Serializable allows runtime serialization of instances, DebuggerStepThrough makes the debugger
''' skip over these accessors, and XmlType puts the type in urn:ticketbai:emision. Every class in
''' this file carries the same attribute set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class DatosFacturaType
    ''' <summary>
    ''' The operation date is held as text that nothing in this class parses or checks, so it must
    ''' already be in the format the receiving schema expects.
    ''' </summary>
    Private _fechaOperacion As String

    Private _descripcionFactura As String

    ''' <summary>
    ''' Starts as Nothing. With a null list the serializer writes no DetallesFactura element at all,
    ''' while an empty list still produces an empty wrapper element.
    ''' </summary>
    Private _detallesFactura As List(Of IDDetalleFacturaType)

    ''' <summary>
    ''' Amounts are strings, so the decimal separator and the number of decimals are exactly what
    ''' the caller wrote. A Nothing value leaves the element out of the XML.
    ''' </summary>
    Private _importeTotalFactura As String

    Private _retencionSoportada As String

    Private _baseImponibleACoste As String

    Private _claves As List(Of IDClaveType)

    ''' <summary>
    ''' Unqualified form writes this child element in no namespace rather than in
    ''' urn:ticketbai:emision. Every member in the file uses the same form.
    ''' </summary>
    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property FechaOperacion() As String
        Get
            Return Me._fechaOperacion
        End Get
        Set(Value As String)
            ' The setter stores the value exactly as given, with no trimming, length limit or
            ' format check, and every setter in the file behaves the same way. Any validation must
            ' run before assignment.
            Me._fechaOperacion = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property DescripcionFactura() As String
        Get
            Return Me._descripcionFactura
        End Get
        Set(Value As String)
            Me._descripcionFactura = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray makes DetallesFactura a wrapper element, and XmlArrayItem names each child
    ''' IDDetalleFactura. Because IsNullable is False, a Nothing entry inside the list is skipped
    ''' rather than written as a nil element.
    ''' </summary>
    <XmlArrayAttribute(Form:=XmlSchemaForm.Unqualified),
     XmlArrayItemAttribute("IDDetalleFactura", Form:=XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property DetallesFactura() As List(Of IDDetalleFacturaType)
        Get
            ' Returns the stored list itself, not a copy, so details added through this getter
            ' change the invoice directly.
            Return Me._detallesFactura
        End Get
        Set(Value As List(Of IDDetalleFacturaType))
            Me._detallesFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property ImporteTotalFactura() As String
        Get
            Return Me._importeTotalFactura
        End Get
        Set(Value As String)
            Me._importeTotalFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property RetencionSoportada() As String
        Get
            Return Me._retencionSoportada
        End Get
        Set(Value As String)
            Me._retencionSoportada = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property BaseImponibleACoste() As String
        Get
            Return Me._baseImponibleACoste
        End Get
        Set(Value As String)
            Me._baseImponibleACoste = Value
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper pattern as DetallesFactura: a Claves element holding one IDClave element per
    ''' entry, left out entirely when the list is Nothing.
    ''' </summary>
    <XmlArrayAttribute(Form:=XmlSchemaForm.Unqualified),
     XmlArrayItemAttribute("IDClave", Form:=XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Claves() As List(Of IDClaveType)
        Get
            Return Me._claves
        End Get
        Set(Value As List(Of IDClaveType))
            Me._claves = Value
        End Set
    End Property
End Class

''' <summary>
''' Identifies one earlier invoice by series, number and issue date. CabeceraFacturaType keeps a
''' list of these, each written as an IDFacturaRectificadaSustituida element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class IDFacturaRectificadaSustituidaType
    Private _serieFactura As String

    Private _numFactura As String

    ''' <summary>
    ''' The issue date is plain text, and its format is set entirely by whoever assigns it.
    ''' </summary>
    Private _fechaExpedicionFactura As String

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property SerieFactura() As String
        Get
            Return Me._serieFactura
        End Get
        Set(Value As String)
            Me._serieFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property NumFactura() As String
        Get
            Return Me._numFactura
        End Get
        Set(Value As String)
            Me._numFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property FechaExpedicionFactura() As String
        Get
            Return Me._fechaExpedicionFactura
        End Get
        Set(Value As String)
            Me._fechaExpedicionFactura = Value
        End Set
    End Property
End Class

''' <summary>
''' Groups three rectified amounts as strings. FacturaRectificativaType links to it through
''' ImporteRectificacionSustitutiva, and when that reference is Nothing the whole block is left out
''' of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class ImporteRectificacionSustitutivaType
    Private _baseRectificada As String

    Private _cuotaRectificada As String

    Private _cuotaRecargoRectificada As String

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property BaseRectificada() As String
        Get
            Return Me._baseRectificada
        End Get
        Set(Value As String)
            Me._baseRectificada = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property CuotaRectificada() As String
        Get
            Return Me._cuotaRectificada
        End Get
        Set(Value As String)
            Me._cuotaRectificada = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property CuotaRecargoRectificada() As String
        Get
            Return Me._cuotaRecargoRectificada
        End Get
        Set(Value As String)
            Me._cuotaRecargoRectificada = Value
        End Set
    End Property
End Class

''' <summary>
''' Rectification details attached to the header: two enum codes plus an optional block of rectified
''' amounts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class FacturaRectificativaType
    ''' <summary>
    ''' An enum field with no matching Specified member, so the serializer always writes Codigo.
    ''' Left unassigned, it holds the enum's default value, and serialization fails if that value is
    ''' not a defined member of ClaveTipoFacturaType.
    ''' </summary>
    Private _codigo As ClaveTipoFacturaType

    ''' <summary>
    ''' The always-written behaviour described for _codigo applies to this enum too.
    ''' </summary>
    Private _tipo As ClaveTipoRectificativaType

    Private _importeRectificacionSustitutiva As ImporteRectificacionSustitutivaType

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property Codigo() As ClaveTipoFacturaType
        Get
            Return Me._codigo
        End Get
        Set(Value As ClaveTipoFacturaType)
            Me._codigo = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property Tipo() As ClaveTipoRectificativaType
        Get
            Return Me._tipo
        End Get
        Set(Value As ClaveTipoRectificativaType)
            Me._tipo = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property ImporteRectificacionSustitutiva() As ImporteRectificacionSustitutivaType
        Get
            Return Me._importeRectificacionSustitutiva
        End Get
        Set(Value As ImporteRectificacionSustitutivaType)
            Me._importeRectificacionSustitutiva = Value
        End Set
    End Property
End Class

''' <summary>
''' Invoice header holding the series, number, issue date and time as strings, two SiNoType flags,
''' optional rectification details and the list of invoices it rectifies or replaces.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class CabeceraFacturaType
    Private _serieFactura As String

    Private _numFactura As String

    Private _fechaExpedicionFactura As String

    Private _horaExpedicionFactura As String

    ''' <summary>
    ''' SiNoType is a value type with no companion Specified member, so this flag is written on
    ''' every serialization even if never assigned, using the enum's default value.
    ''' </summary>
    Private _facturaSimplificada As SiNoType

    Private _facturaEmitidaSustitucionSimplificada As SiNoType

    ''' <summary>
    ''' Optional. When it is left as Nothing, no FacturaRectificativa element is written.
    ''' </summary>
    Private _facturaRectificativa As FacturaRectificativaType

    Private _facturasRectificadasSustituidas As List(Of IDFacturaRectificadaSustituidaType)

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property SerieFactura() As String
        Get
            Return Me._serieFactura
        End Get
        Set(Value As String)
            Me._serieFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property NumFactura() As String
        Get
            Return Me._numFactura
        End Get
        Set(Value As String)
            Me._numFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property FechaExpedicionFactura() As String
        Get
            Return Me._fechaExpedicionFactura
        End Get
        Set(Value As String)
            Me._fechaExpedicionFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property HoraExpedicionFactura() As String
        Get
            Return Me._horaExpedicionFactura
        End Get
        Set(Value As String)
            Me._horaExpedicionFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property FacturaSimplificada() As SiNoType
        Get
            Return Me._facturaSimplificada
        End Get
        Set(Value As SiNoType)
            Me._facturaSimplificada = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property FacturaEmitidaSustitucionSimplificada() As SiNoType
        Get
            Return Me._facturaEmitidaSustitucionSimplificada
        End Get
        Set(Value As SiNoType)
            Me._facturaEmitidaSustitucionSimplificada = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property FacturaRectificativa() As FacturaRectificativaType
        Get
            Return Me._facturaRectificativa
        End Get
        Set(Value As FacturaRectificativaType)
            Me._facturaRectificativa = Value
        End Set
    End Property

    ''' <summary>
    ''' Written as a FacturasRectificadasSustituidas wrapper with one IDFacturaRectificadaSustituida
    ''' child per entry. A null list drops the wrapper, and a null entry is skipped.
    ''' </summary>
    <XmlArrayAttribute(Form:=XmlSchemaForm.Unqualified),
     XmlArrayItemAttribute("IDFacturaRectificadaSustituida", Form:=XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property FacturasRectificadasSustituidas() As List(Of IDFacturaRectificadaSustituidaType)
        Get
            Return Me._facturasRectificadasSustituidas
        End Get
        Set(Value As List(Of IDFacturaRectificadaSustituidaType))
            Me._facturasRectificadasSustituidas = Value
        End Set
    End Property
End Class

''' <summary>
''' Marked with XmlType rather than XmlRoot, so serializing a Factura directly yields a root element
''' named after the class unless the caller supplies a root attribute. Its header, data and
''' breakdown are each dropped from the output when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class Factura
    Private _cabeceraFactura As CabeceraFacturaType

    Private _datosFactura As DatosFacturaType

    Private _tipoDesglose As TipoDesgloseType

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property CabeceraFactura() As CabeceraFacturaType
        Get
            Return Me._cabeceraFactura
        End Get
        Set(Value As CabeceraFacturaType)
            Me._cabeceraFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property DatosFactura() As DatosFacturaType
        Get
            Return Me._datosFactura
        End Get
        Set(Value As DatosFacturaType)
            Me._datosFactura = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property TipoDesglose() As TipoDesgloseType
        Get
            Return Me._tipoDesglose
        End Get
        Set(Value As TipoDesgloseType)
            Me._tipoDesglose = Value
        End Set
    End Property
End Class

''' <summary>
''' Recipient whose identifier is either a NIF string or an IDOtro object held in the single Item
''' property, plus name, postal code and address strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class IDDestinatario
    ''' <summary>
    ''' Typed as Object so that it can hold either identifier form described on Item.
    ''' </summary>
    Private _item As Object

    Private _apellidosNombreRazonSocial As String

    Private _codigoPostal As String

    Private _direccion As String

    ''' <summary>
    ''' The two XmlElement attributes form a choice: the serializer picks the element name from the
    ''' runtime type of Item, writing a String as NIF and an IDOtro as IDOtro. Any other type makes
    ''' serialization fail with an InvalidOperationException. When reading, Item comes back as
    ''' whichever of the two elements was present.
    ''' </summary>
    <XmlElementAttribute("IDOtro", GetType(IDOtro), Form:=XmlSchemaForm.Unqualified),
     XmlElementAttribute("NIF", GetType(String), Form:=XmlSchemaForm.Unqualified)>
    Public Property Item() As Object
        Get
            Return Me._item
        End Get
        Set(Value As Object)
            Me._item = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property ApellidosNombreRazonSocial() As String
        Get
            Return Me._apellidosNombreRazonSocial
        End Get
        Set(Value As String)
            Me._apellidosNombreRazonSocial = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property CodigoPostal() As String
        Get
            Return Me._codigoPostal
        End Get
        Set(Value As String)
            Me._codigoPostal = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property Direccion() As String
        Get
            Return Me._direccion
        End Get
        Set(Value As String)
            Me._direccion = Value
        End Set
    End Property
End Class

''' <summary>
''' Issuer identified by NIF and name, both plain strings stored without checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class Emisor
    Private _nIF As String

    Private _apellidosNombreRazonSocial As String

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property NIF() As String
        Get
            Return Me._nIF
        End Get
        Set(Value As String)
            Me._nIF = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property ApellidosNombreRazonSocial() As String
        Get
            Return Me._apellidosNombreRazonSocial
        End Get
        Set(Value As String)
            Me._apellidosNombreRazonSocial = Value
        End Set
    End Property
End Class

''' <summary>
''' Parties of the invoice: one Emisor, a list of recipients, a SiNoType flag for several recipients
''' and an EmitidaPorTercerosType value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>
Public Class Sujetos
    Private _emisor As Emisor

    Private _destinatarios As List(Of IDDestinatario)

    ''' <summary>
    ''' Always written, like the other SiNoType members, even when left at its default.
    ''' </summary>
    Private _variosDestinatarios As SiNoType

    Private _emitidaPorTercerosODestinatario As EmitidaPorTercerosType

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property Emisor() As Emisor
        Get
            Return Me._emisor
        End Get
        Set(Value As Emisor)
            Me._emisor = Value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem gives no element name, so each child takes its type name, IDDestinatario,
    ''' inside a Destinatarios wrapper. A null list omits the wrapper, and null entries are skipped.
    ''' </summary>
    <XmlArrayAttribute(Form:=XmlSchemaForm.Unqualified),
     XmlArrayItemAttribute(Form:=XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Destinatarios() As List(Of IDDestinatario)
        Get
            Return Me._destinatarios
        End Get
        Set(Value As List(Of IDDestinatario))
            Me._destinatarios = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property VariosDestinatarios() As SiNoType
        Get
            Return Me._variosDestinatarios
        End Get
        Set(Value As SiNoType)
            Me._variosDestinatarios = Value
        End Set
    End Property

    <XmlElementAttribute(Form:=XmlSchemaForm.Unqualified)>
    Public Property EmitidaPorTercerosODestinatario() As EmitidaPorTercerosType
        Get
            Return Me._emitidaPorTercerosODestinatario
        End Get
        Set(Value As EmitidaPorTercerosType)
            Me._emitidaPorTercerosODestinatario = Value
        End Set
    End Property
End Class
#Enable Warning IDE1006 ' Estilos de nombres
End Namespace
