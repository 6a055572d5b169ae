' Declares the XML shapes for invoice data in the urn:ticketbai:emision namespace, which
' XmlSerializer uses to read and write that XML. Factura is built from a header
' (CabeceraFacturaType), invoice data (DatosFacturaType) and a TipoDesgloseType. Sujetos holds one
' Emisor and a list of IDDestinatario. Each class is a plain holder with a private field behind
' each public property, and no member checks or converts its value. Because no class declares a
' constructor, each keeps the implicit parameterless one, which XmlSerializer requires; any
' constructor added with parameters needs a parameterless one beside it.
Namespace ticketBai_v1_2
''' <summary>
''' Invoice body with an operation date, description, detail lines, totals and a list of keys;
''' Factura.DatosFactura holds an instance of it. The type attribute puts it in
''' urn:ticketbai:emision, but each child element is Unqualified, so children are written without
''' that namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class DatosFacturaType
    
    ''' <summary>
    ''' Dates and amounts in this class are plain strings, so the serializer writes exactly the text
    ''' it is given and does no date or number formatting or range checking.
    ''' </summary>
    Private _fechaOperacion As String
    
    Private _descripcionFactura As String
    
    ''' <summary>
    ''' Backing list for DetallesFactura; it stays Nothing until the caller assigns a list or the
    ''' deserializer fills it.
    ''' </summary>
    Private _detallesFactura As System.Collections.Generic.List(Of IDDetalleFacturaType)
    
    ''' <summary>
    ''' Written verbatim: an amount set as "12.50" goes out as 12.50 and one set as "12,5" goes out
    ''' as 12,5. The caller sets the decimal separator and precision.
    ''' </summary>
    Private _importeTotalFactura As String
    
    Private _retencionSoportada As String
    
    Private _baseImponibleACoste As String
    
    Private _claves As System.Collections.Generic.List(Of IDClaveType)
    
    ''' <summary>
    ''' Unqualified means the element is written with no namespace even though its parent type is in
    ''' urn:ticketbai:emision. Each element-mapped property in this namespace repeats this form.
    ''' </summary>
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
    Public Property DescripcionFactura() As String
        Get
            Return Me._descripcionFactura
        End Get
        Set
            Me._descripcionFactura = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wraps the list in a DetallesFactura element with one IDDetalleFactura child per entry; a
    ''' list of two entries gives two IDDetalleFactura elements inside one wrapper. A Nothing list
    ''' leaves out the wrapper, an empty list writes an empty wrapper, and IsNullable false means
    ''' entries that are Nothing are not written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("IDDetalleFactura", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property DetallesFactura() As System.Collections.Generic.List(Of IDDetalleFacturaType)
        Get
            Return Me._detallesFactura
        End Get
        Set
            Me._detallesFactura = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteTotalFactura() As String
        Get
            Return Me._importeTotalFactura
        End Get
        Set
            Me._importeTotalFactura = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property RetencionSoportada() As String
        Get
            Return Me._retencionSoportada
        End Get
        Set
            Me._retencionSoportada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property BaseImponibleACoste() As String
        Get
            Return Me._baseImponibleACoste
        End Get
        Set
            Me._baseImponibleACoste = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper pattern as DetallesFactura, with each IDClaveType written as an IDClave element
    ''' inside a Claves element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("IDClave", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property Claves() As System.Collections.Generic.List(Of IDClaveType)
        Get
            Return Me._claves
        End Get
        Set
            Me._claves = value
        End Set
    End Property
End Class

''' <summary>
''' Series, number and issue date of another invoice, all as text; the header lists these in
''' FacturasRectificadasSustituidas, one per referenced invoice.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class IDFacturaRectificadaSustituidaType
    
    Private _serieFactura As String
    
    Private _numFactura As String
    
    ''' <summary>
    ''' Kept as text and never parsed, so a badly formatted date passes through serialization
    ''' unchanged.
    ''' </summary>
    Private _fechaExpedicionFactura As String
    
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
End Class

''' <summary>
''' Three amounts held as strings, used as the ImporteRectificacionSustitutiva part of
''' FacturaRectificativaType. Like other amounts here, they are written exactly as the caller
''' formats them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class ImporteRectificacionSustitutivaType
    
    Private _baseRectificada As String
    
    Private _cuotaRectificada As String
    
    Private _cuotaRecargoRectificada As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property BaseRectificada() As String
        Get
            Return Me._baseRectificada
        End Get
        Set
            Me._baseRectificada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaRectificada() As String
        Get
            Return Me._cuotaRectificada
        End Get
        Set
            Me._cuotaRectificada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaRecargoRectificada() As String
        Get
            Return Me._cuotaRecargoRectificada
        End Get
        Set
            Me._cuotaRecargoRectificada = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a code of type ClaveTipoFacturaType, a type of ClaveTipoRectificativaType and an optional
''' amounts block. CabeceraFacturaType.FacturaRectificativa holds this object when it is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class FacturaRectificativaType
    
    Private _codigo As ClaveTipoFacturaType
    
    Private _tipo As ClaveTipoRectificativaType
    
    ''' <summary>
    ''' When this reference is Nothing, the ImporteRectificacionSustitutiva element is left out of
    ''' the output.
    ''' </summary>
    Private _importeRectificacionSustitutiva As ImporteRectificacionSustitutivaType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Codigo() As ClaveTipoFacturaType
        Get
            Return Me._codigo
        End Get
        Set
            Me._codigo = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Tipo() As ClaveTipoRectificativaType
        Get
            Return Me._tipo
        End Get
        Set
            Me._tipo = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteRectificacionSustitutiva() As ImporteRectificacionSustitutivaType
        Get
            Return Me._importeRectificacionSustitutiva
        End Get
        Set
            Me._importeRectificacionSustitutiva = value
        End Set
    End Property
End Class

''' <summary>
''' Header of a Factura: series, number, issue date and time as text, two SiNoType flags, an
''' optional FacturaRectificativa and a list of invoices it refers to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class CabeceraFacturaType
    
    ''' <summary>
    ''' These SerieFactura, NumFactura and FechaExpedicionFactura fields use the same names as those
    ''' in IDFacturaRectificadaSustituidaType but are separate storage; setting one never changes
    ''' the other.
    ''' </summary>
    Private _serieFactura As String
    
    Private _numFactura As String
    
    Private _fechaExpedicionFactura As String
    
    ''' <summary>
    ''' The time is text, like the date, so the caller supplies it already in the format the XML
    ''' must carry.
    ''' </summary>
    Private _horaExpedicionFactura As String
    
    Private _facturaSimplificada As SiNoType
    
    Private _facturaEmitidaSustitucionSimplificada As SiNoType
    
    ''' <summary>
    ''' Left out of the output when Nothing, so an invoice with no FacturaRectificativa set produces
    ''' no FacturaRectificativa element.
    ''' </summary>
    Private _facturaRectificativa As FacturaRectificativaType
    
    Private _facturasRectificadasSustituidas As System.Collections.Generic.List(Of IDFacturaRectificadaSustituidaType)
    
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
    Public Property HoraExpedicionFactura() As String
        Get
            Return Me._horaExpedicionFactura
        End Get
        Set
            Me._horaExpedicionFactura = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FacturaSimplificada() As SiNoType
        Get
            Return Me._facturaSimplificada
        End Get
        Set
            Me._facturaSimplificada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FacturaEmitidaSustitucionSimplificada() As SiNoType
        Get
            Return Me._facturaEmitidaSustitucionSimplificada
        End Get
        Set
            Me._facturaEmitidaSustitucionSimplificada = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FacturaRectificativa() As FacturaRectificativaType
        Get
            Return Me._facturaRectificativa
        End Get
        Set
            Me._facturaRectificativa = value
        End Set
    End Property
    
    ''' <summary>
    ''' The item name is set explicitly, so each entry is written as IDFacturaRectificadaSustituida
    ''' inside a FacturasRectificadasSustituidas wrapper, and a Nothing list leaves out the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("IDFacturaRectificadaSustituida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property FacturasRectificadasSustituidas() As System.Collections.Generic.List(Of IDFacturaRectificadaSustituidaType)
        Get
            Return Me._facturasRectificadasSustituidas
        End Get
        Set
            Me._facturasRectificadasSustituidas = value
        End Set
    End Property
End Class

''' <summary>
''' Ties the header, the invoice data and the TipoDesglose together into one invoice. No property is
''' created on construction, so each stays Nothing until assigned, and the serializer leaves out the
''' element for any of them that is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class Factura
    
    Private _cabeceraFactura As CabeceraFacturaType
    
    Private _datosFactura As DatosFacturaType
    
    ''' <summary>
    ''' XmlSerializer writes the three children in the order it reflects the properties, so
    ''' reordering the declarations can change the element sequence in the output.
    ''' </summary>
    Private _tipoDesglose As TipoDesgloseType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CabeceraFactura() As CabeceraFacturaType
        Get
            Return Me._cabeceraFactura
        End Get
        Set
            Me._cabeceraFactura = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DatosFactura() As DatosFacturaType
        Get
            Return Me._datosFactura
        End Get
        Set
            Me._datosFactura = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoDesglose() As TipoDesgloseType
        Get
            Return Me._tipoDesglose
        End Get
        Set
            Me._tipoDesglose = value
        End Set
    End Property
End Class

''' <summary>
''' One recipient, identified either by an NIF string or by an IDOtro element and held in the single
''' Item property, plus name, postal code and address as text. The recipient list in
''' Sujetos.Destinatarios is made of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class IDDestinatario
    
    ''' <summary>
    ''' Typed as Object because it holds either of two shapes; the attributes on Item pick the
    ''' element name from the runtime type.
    ''' </summary>
    Private _item As Object
    
    Private _apellidosNombreRazonSocial As String
    
    Private _codigoPostal As String
    
    Private _direccion As String
    
    ''' <summary>
    ''' If Item holds a String, the serializer writes it as an NIF element; if it holds an IDOtro,
    ''' it writes an IDOtro element. A value of any other type makes serialization fail, and Nothing
    ''' writes neither element. When reading, whichever element is present fills Item, so callers
    ''' must test its type with TypeOf before casting.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("IDOtro", GetType(IDOtro), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Item() As Object
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ApellidosNombreRazonSocial() As String
        Get
            Return Me._apellidosNombreRazonSocial
        End Get
        Set
            Me._apellidosNombreRazonSocial = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CodigoPostal() As String
        Get
            Return Me._codigoPostal
        End Get
        Set
            Me._codigoPostal = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Direccion() As String
        Get
            Return Me._direccion
        End Get
        Set
            Me._direccion = value
        End Set
    End Property
End Class

''' <summary>
''' Issuer with its NIF and name as plain strings; Sujetos.Emisor holds exactly one of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class Emisor
    
    ''' <summary>
    ''' NIF is kept as given, with no trimming, case change or format check before it is written.
    ''' </summary>
    Private _nIF As String
    
    Private _apellidosNombreRazonSocial As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property NIF() As String
        Get
            Return Me._nIF
        End Get
        Set
            Me._nIF = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ApellidosNombreRazonSocial() As String
        Get
            Return Me._apellidosNombreRazonSocial
        End Get
        Set
            Me._apellidosNombreRazonSocial = value
        End Set
    End Property
End Class

''' <summary>
''' Groups the issuer, the recipient list, a SiNoType flag and an EmitidaPorTercerosType value into
''' the parties section.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ticketbai:emision")>  _
Public Class Sujetos
    
    ''' <summary>
    ''' The property's name matches its type, Emisor; inside this class, Emisor in member access
    ''' refers to the property, while As Emisor in a declaration still names the type.
    ''' </summary>
    Private _emisor As Emisor
    
    Private _destinatarios As System.Collections.Generic.List(Of IDDestinatario)
    
    Private _variosDestinatarios As SiNoType
    
    Private _emitidaPorTercerosODestinatario As EmitidaPorTercerosType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Emisor() As Emisor
        Get
            Return Me._emisor
        End Get
        Set
            Me._emisor = value
        End Set
    End Property
    
    ''' <summary>
    ''' The item attribute gives no name, so each entry is written as IDDestinatario, the type name,
    ''' inside a Destinatarios wrapper. Entries that are Nothing are not written because IsNullable
    ''' is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property Destinatarios() As System.Collections.Generic.List(Of IDDestinatario)
        Get
            Return Me._destinatarios
        End Get
        Set
            Me._destinatarios = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property VariosDestinatarios() As SiNoType
        Get
            Return Me._variosDestinatarios
        End Get
        Set
            Me._variosDestinatarios = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name is EmitidaPorTercerosODestinatario, taken from the property, while its type
    ''' is EmitidaPorTercerosType.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EmitidaPorTercerosODestinatario() As EmitidaPorTercerosType
        Get
            Return Me._emitidaPorTercerosODestinatario
        End Get
        Set
            Me._emitidaPorTercerosODestinatario = value
        End Set
    End Property
End Class
End Namespace
