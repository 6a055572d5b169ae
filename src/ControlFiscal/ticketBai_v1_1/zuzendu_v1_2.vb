' Defines plain data classes that System.Xml.Serialization.XmlSerializer turns into XML and back,
' with SubsanacionModificacionTicketBAI in the urn:ticketbai:zuzendu-alta namespace as the
' document element. The classes contain no logic, validation or shared state. Each one only keeps
' private fields behind get/set properties. To build a message, create the object graph top-down
' (root, then Cabecera, Sujetos, Factura, HuellaTBAI and their nested parts) and pass the root to
' the serializer. Class attributes set the XML namespace of each type. Property attributes set
' element names, unqualified form, list wrapping and which CLR type maps to which element. Reading
' works the other way: the serializer creates each object with its implicit parameterless
' constructor and fills it through the setters.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace ticketBai_v1_1
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>  _
Public Class IDDestinatario
    
    ''' <summary>
    ''' Holds either an IDOtro instance or a String; the runtime type of the value decides which XML
    ''' element Item becomes.
    ''' </summary>
    Private _item As Object
    
    Private _apellidosNombreRazonSocial As String
    
    Private _codigoPostal As String
    
    ''' <summary>
    ''' This is a two-way choice. On write, a String value is emitted as &lt;NIF&gt;, an IDOtro as
    ''' &lt;IDOtro&gt;, and Nothing emits neither. Any other runtime type has no mapping, and the
    ''' serializer throws InvalidOperationException. On read, whichever of the two elements is
    ''' present fills Item, so callers must test the type (TypeOf Item Is String) before casting.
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
    
    ''' <summary>
    ''' A Nothing string omits the element entirely, while an empty string still writes an empty
    ''' &lt;CodigoPostal /&gt; element; the two are not interchangeable on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CodigoPostal() As String
        Get
            Return Me._codigoPostal
        End Get
        Set
            Me._codigoPostal = value
        End Set
    End Property
End Class

''' <summary>
''' Only two string children. Each one left as Nothing simply produces no element, and neither is
''' checked for content or length.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>  _
Public Class Emisor
    
    ''' <summary>
    ''' Written verbatim; no format check happens here, so the caller must supply the identifier
    ''' already in its final textual form.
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
''' Groups an Emisor, a list of IDDestinatario entries and two further values as children of one
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>  _
Public Class Sujetos
    
    Private _emisor As Emisor
    
    ''' <summary>
    ''' Starts as Nothing and nothing in this class creates it, so a caller must assign a new List
    ''' before calling Add, otherwise a NullReferenceException is raised.
    ''' </summary>
    Private _destinatarios As Global.System.Collections.Generic.List(Of IDDestinatario)
    
    ''' <summary>
    ''' The initializer sets N, so a freshly constructed object holds N. A parsed document with no
    ''' VariosDestinatarios element also ends up with N, because the constructor runs before the
    ''' setters.
    ''' </summary>
    Private _variosDestinatarios As SiNoType = SiNoType.N
    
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
    ''' Serialized as a &lt;Destinatarios&gt; wrapper holding one &lt;IDDestinatario&gt; element per
    ''' entry; two entries give two children in list order. A Nothing list omits the wrapper, an
    ''' empty list writes an empty one, and IsNullable false means no xsi:nil element is written for
    ''' a null entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property Destinatarios() As Global.System.Collections.Generic.List(Of IDDestinatario)
        Get
            Return Me._destinatarios
        End Get
        Set
            Me._destinatarios = value
        End Set
    End Property
    
    ''' <summary>
    ''' DefaultValue(N) makes the serializer skip this element when the value is N, and any other
    ''' value is written out. It must agree with the field initializer. If the initializer were
    ''' changed while DefaultValue stayed N, a value of N would be left out on write and come back
    ''' as the initializer's value on read.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.ComponentModel.DefaultValueAttribute(SiNoType.N)>  _
    Public Property VariosDestinatarios() As SiNoType
        Get
            Return Me._variosDestinatarios
        End Get
        Set
            Me._variosDestinatarios = value
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike VariosDestinatarios, this property has no initializer and no DefaultValue. It keeps
    ''' the type's own default until assigned, and nothing here suppresses it on output.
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

Namespace zuzendu_v1_2
''' <summary>
''' XmlRoot makes this class the document element, named after the class in
''' urn:ticketbai:zuzendu-alta. AnonymousType means its content is treated as the root element's own
''' unnamed type rather than a named schema type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="urn:ticketbai:zuzendu-alta"),  _
 System.Xml.Serialization.XmlRootAttribute(Namespace:="urn:ticketbai:zuzendu-alta", IsNullable:=false)>  _
Public Class SubsanacionModificacionTicketBAI
    ''' <summary>
    ''' Each of the five fields starts as Nothing, and every nested object must be created and
    ''' assigned by the caller before its children can be set.
    ''' </summary>
    Private _cabecera As Cabecera
    
    Private _sujetos As Sujetos
    
    Private _factura As Factura
    
    Private _huellaTBAI As HuellaTBAI
    
    Private _signatureValueFirmaFactura As String
    
    ''' <summary>
    ''' Every property in the shown types is Form Unqualified, so only the root element carries a
    ''' namespace in the output; &lt;Cabecera&gt; and everything below it are written without one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cabecera() As Cabecera
        Get
            Return Me._cabecera
        End Get
        Set
            Me._cabecera = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing omits the whole &lt;Sujetos&gt; subtree, including the Destinatarios list inside it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Sujetos() As Sujetos
        Get
            Return Me._sujetos
        End Get
        Set
            Me._sujetos = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Factura() As Factura
        Get
            Return Me._factura
        End Get
        Set
            Me._factura = value
        End Set
    End Property
    
    ''' <summary>
    ''' A nested object; leaving it as Nothing drops the element and all of its children from the
    ''' output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property HuellaTBAI() As HuellaTBAI
        Get
            Return Me._huellaTBAI
        End Get
        Set
            Me._huellaTBAI = value
        End Set
    End Property
    
    ''' <summary>
    ''' A plain string copied verbatim to the output; nothing here computes or verifies it, so it
    ''' has to be set before serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SignatureValueFirmaFactura() As String
        Get
            Return Me._signatureValueFirmaFactura
        End Get
        Set
            Me._signatureValueFirmaFactura = value
        End Set
    End Property
End Class

''' <summary>
''' Only two children, IDVersion and Accion. The setters accept any value of their types without
''' checks, so any constraint between the two is up to the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:zuzendu-alta")>  _
Public Class Cabecera
    
    Private _iDVersion As IDVersionType
    
    Private _accion As AccionType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDVersion() As IDVersionType
        Get
            Return Me._iDVersion
        End Get
        Set
            Me._iDVersion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Accion() As AccionType
        Get
            Return Me._accion
        End Get
        Set
            Me._accion = value
        End Set
    End Property
End Class

''' <summary>
''' Groups a country value, an identifier-kind value and a free-text identifier. Only ID is
''' arbitrary text; the other two are limited to the values their types allow.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class IDOtro
    
    ''' <summary>
    ''' If never assigned, this field keeps its type's default value, and that default is what the
    ''' serializer writes.
    ''' </summary>
    Private _codigoPais As CountryType2
    
    Private _iDType As IDTypeType
    
    Private _id As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CodigoPais() As CountryType2
        Get
            Return Me._codigoPais
        End Get
        Set
            Me._codigoPais = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDType() As IDTypeType
        Get
            Return Me._iDType
        End Get
        Set
            Me._iDType = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ID() As String
        Get
            Return Me._id
        End Get
        Set
            Me._id = value
        End Set
    End Property
End Class

''' <summary>
''' Four children: three strings and one nested EntidadDesarrolladoraType. A member left as Nothing
''' drops only its own element, and the rest are still written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class SoftwareFacturacionType
    
    Private _licenciaTBAI As String
    
    Private _entidadDesarrolladora As EntidadDesarrolladoraType
    
    Private _nombre As String
    
    ''' <summary>
    ''' Free text, independent of Cabecera.IDVersion; nothing in this file ties the two values
    ''' together or enforces a format.
    ''' </summary>
    Private _version As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property LicenciaTBAI() As String
        Get
            Return Me._licenciaTBAI
        End Get
        Set
            Me._licenciaTBAI = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EntidadDesarrolladora() As EntidadDesarrolladoraType
        Get
            Return Me._entidadDesarrolladora
        End Get
        Set
            Me._entidadDesarrolladora = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Nombre() As String
        Get
            Return Me._nombre
        End Get
        Set
            Me._nombre = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Version() As String
        Get
            Return Me._version
        End Get
        Set
            Me._version = value
        End Set
    End Property
End Class

''' <summary>
''' All four values are strings, so no parsing, rounding or date conversion happens in either
''' direction. What is assigned is exactly what appears in the XML and what comes back on read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class EncadenamientoFacturaAnteriorType
    
    Private _serieFacturaAnterior As String
    
    Private _numFacturaAnterior As String
    
    ''' <summary>
    ''' Kept as String rather than Date, so the serializer writes the text exactly as assigned and
    ''' the caller decides the date format; a Date-typed property would instead be written in the
    ''' XML schema date format.
    ''' </summary>
    Private _fechaExpedicionFacturaAnterior As String
    
    Private _signatureValueFirmaFacturaAnterior As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SerieFacturaAnterior() As String
        Get
            Return Me._serieFacturaAnterior
        End Get
        Set
            Me._serieFacturaAnterior = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property NumFacturaAnterior() As String
        Get
            Return Me._numFacturaAnterior
        End Get
        Set
            Me._numFacturaAnterior = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property FechaExpedicionFacturaAnterior() As String
        Get
            Return Me._fechaExpedicionFacturaAnterior
        End Get
        Set
            Me._fechaExpedicionFacturaAnterior = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SignatureValueFirmaFacturaAnterior() As String
        Get
            Return Me._signatureValueFirmaFacturaAnterior
        End Get
        Set
            Me._signatureValueFirmaFacturaAnterior = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class HuellaTBAI
    
    ''' <summary>
    ''' Leaving this as Nothing omits the whole EncadenamientoFacturaAnterior block while Software
    ''' and NumSerieDispositivo are still written.
    ''' </summary>
    Private _encadenamientoFacturaAnterior As EncadenamientoFacturaAnteriorType
    
    Private _software As SoftwareFacturacionType
    
    Private _numSerieDispositivo As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property EncadenamientoFacturaAnterior() As EncadenamientoFacturaAnteriorType
        Get
            Return Me._encadenamientoFacturaAnterior
        End Get
        Set
            Me._encadenamientoFacturaAnterior = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Software() As SoftwareFacturacionType
        Get
            Return Me._software
        End Get
        Set
            Me._software = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property NumSerieDispositivo() As String
        Get
            Return Me._numSerieDispositivo
        End Get
        Set
            Me._numSerieDispositivo = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as PrestacionServicios and DesgloseFacturaType: one Sujeta child plus an optional
''' NoSujeta list. The three classes share no base type, so code that fills one cannot pass it where
''' another is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class Entrega
    
    Private _sujeta As SujetaType
    
    ''' <summary>
    ''' Nothing by default; create the list before adding DetalleNoSujeta entries.
    ''' </summary>
    Private _noSujeta As Global.System.Collections.Generic.List(Of DetalleNoSujeta)
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Sujeta() As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property
    
    ''' <summary>
    ''' Produces &lt;NoSujeta&gt; containing one &lt;DetalleNoSujeta&gt; per entry in list order. An
    ''' empty list writes an empty &lt;NoSujeta/&gt; wrapper, while Nothing writes no wrapper at
    ''' all.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property NoSujeta() As Global.System.Collections.Generic.List(Of DetalleNoSujeta)
        Get
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a CausaExencion value with a BaseImponible amount held as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class DetalleExentaType
    
    Private _causaExencion As CausaExencionType
    
    ''' <summary>
    ''' The amount stays text: the serializer writes it unchanged, so the caller controls the
    ''' decimal separator and precision. For example, 100D.ToString("0.00") gives "100.00" under an
    ''' invariant culture but "100,00" under a culture that uses a decimal comma, and whichever
    ''' string is assigned ends up in the XML.
    ''' </summary>
    Private _baseImponible As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CausaExencion() As CausaExencionType
        Get
            Return Me._causaExencion
        End Get
        Set
            Me._causaExencion = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property BaseImponible() As String
        Get
            Return Me._baseImponible
        End Get
        Set
            Me._baseImponible = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class DetalleNoExentaType
    
    ''' <summary>
    ''' If never assigned, this keeps its type's default value, and that value is written.
    ''' </summary>
    Private _tipoNoExenta As TipoOperacionSujetaNoExentaType
    
    Private _desgloseIVA As Global.System.Collections.Generic.List(Of DetalleIVAType)
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoNoExenta() As TipoOperacionSujetaNoExentaType
        Get
            Return Me._tipoNoExenta
        End Get
        Set
            Me._tipoNoExenta = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayItem renames the items: each DetalleIVAType entry is written as &lt;DetalleIVA&gt;,
    ''' not &lt;DetalleIVAType&gt;, inside a &lt;DesgloseIVA&gt; wrapper. Reading expects DetalleIVA
    ''' too, so changing that name would stop existing documents from parsing into this list.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("DetalleIVA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property DesgloseIVA() As Global.System.Collections.Generic.List(Of DetalleIVAType)
        Get
            Return Me._desgloseIVA
        End Get
        Set
            Me._desgloseIVA = value
        End Set
    End Property
End Class

''' <summary>
''' One row of values held as strings. Nothing in this class derives one value from another, so
''' BaseImponible, TipoImpositivo and CuotaImpuesto are stored and written exactly as each was
''' assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class DetalleIVAType
    
    Private _baseImponible As String
    
    Private _tipoImpositivo As String
    
    Private _cuotaImpuesto As String
    
    ''' <summary>
    ''' Optional in practice: leaving it as Nothing omits the element, and the same applies to
    ''' CuotaRecargoEquivalencia.
    ''' </summary>
    Private _tipoRecargoEquivalencia As String
    
    Private _cuotaRecargoEquivalencia As String
    
    ''' <summary>
    ''' Unlike Sujetos.VariosDestinatarios, this field has no initializer and the property has no
    ''' DefaultValue. It therefore starts at the enum's zero value and is written on every
    ''' serialization.
    ''' </summary>
    Private _operacionEnRecargoDeEquivalenciaORegimenSimplificado As SiNoType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property BaseImponible() As String
        Get
            Return Me._baseImponible
        End Get
        Set
            Me._baseImponible = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoImpositivo() As String
        Get
            Return Me._tipoImpositivo
        End Get
        Set
            Me._tipoImpositivo = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaImpuesto() As String
        Get
            Return Me._cuotaImpuesto
        End Get
        Set
            Me._cuotaImpuesto = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property TipoRecargoEquivalencia() As String
        Get
            Return Me._tipoRecargoEquivalencia
        End Get
        Set
            Me._tipoRecargoEquivalencia = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property CuotaRecargoEquivalencia() As String
        Get
            Return Me._cuotaRecargoEquivalencia
        End Get
        Set
            Me._cuotaRecargoEquivalencia = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionEnRecargoDeEquivalenciaORegimenSimplificado() As SiNoType
        Get
            Return Me._operacionEnRecargoDeEquivalenciaORegimenSimplificado
        End Get
        Set
            Me._operacionEnRecargoDeEquivalenciaORegimenSimplificado = value
        End Set
    End Property
End Class

''' <summary>
''' One entry of the NoSujeta lists: a Causa value and an Importe amount held as text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class DetalleNoSujeta
    
    Private _causa As CausaNoSujetaType
    
    ''' <summary>
    ''' Written unchanged, with the same formatting rule as BaseImponible: the caller decides the
    ''' decimal separator and precision.
    ''' </summary>
    Private _importe As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Causa() As CausaNoSujetaType
        Get
            Return Me._causa
        End Get
        Set
            Me._causa = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Importe() As String
        Get
            Return Me._importe
        End Get
        Set
            Me._importe = value
        End Set
    End Property
End Class

''' <summary>
''' Same layout as Entrega, but a separate class, so it maps to its own XML type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class PrestacionServicios
    
    Private _sujeta As SujetaType
    
    Private _noSujeta As Global.System.Collections.Generic.List(Of DetalleNoSujeta)
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Sujeta() As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property NoSujeta() As Global.System.Collections.Generic.List(Of DetalleNoSujeta)
        Get
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

''' <summary>
''' Holds up to two breakdowns side by side. Either may be Nothing, in which case its element is
''' omitted, and nothing here requires at least one of them to be set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class DesgloseTipoOperacionType
    
    Private _prestacionServicios As PrestacionServicios
    
    Private _entrega As Entrega
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property PrestacionServicios() As PrestacionServicios
        Get
            Return Me._prestacionServicios
        End Get
        Set
            Me._prestacionServicios = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Entrega() As Entrega
        Get
            Return Me._entrega
        End Get
        Set
            Me._entrega = value
        End Set
    End Property
End Class

''' <summary>
''' Same layout as Entrega and PrestacionServicios, but a distinct type. Assigning one where another
''' is expected does not compile under these declarations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class DesgloseFacturaType
    
    Private _sujeta As SujetaType
    
    Private _noSujeta As Global.System.Collections.Generic.List(Of DetalleNoSujeta)
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Sujeta() As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property NoSujeta() As Global.System.Collections.Generic.List(Of DetalleNoSujeta)
        Get
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a single value, so it still produces its own element around ClaveRegimenIvaOpTrascendencia
''' rather than placing the value directly in its parent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class IDClaveType
    
    Private _claveRegimenIvaOpTrascendencia As IdOperacionesTrascendenciaTributariaType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ClaveRegimenIvaOpTrascendencia() As IdOperacionesTrascendenciaTributariaType
        Get
            Return Me._claveRegimenIvaOpTrascendencia
        End Get
        Set
            Me._claveRegimenIvaOpTrascendencia = value
        End Set
    End Property
End Class

''' <summary>
''' A detail line whose five values are all strings. Nothing recomputes ImporteTotal from the
''' others: Cantidad "2" and ImporteUnitario "10.00" are written as given, whatever ImporteTotal
''' holds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn:ticketbai:emision")>  _
Public Class IDDetalleFacturaType
    
    Private _descripcionDetalle As String
    
    Private _cantidad As String
    
    Private _importeUnitario As String
    
    ''' <summary>
    ''' Leaving this as Nothing omits the element, which is not the same as writing an explicit zero
    ''' amount string.
    ''' </summary>
    Private _descuento As String
    
    Private _importeTotal As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property DescripcionDetalle() As String
        Get
            Return Me._descripcionDetalle
        End Get
        Set
            Me._descripcionDetalle = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cantidad() As String
        Get
            Return Me._cantidad
        End Get
        Set
            Me._cantidad = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ImporteUnitario() As String
        Get
            Return Me._importeUnitario
        End Get
        Set
            Me._importeUnitario = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Descuento() As String
        Get
            Return Me._descuento
        End Get
        Set
            Me._descuento = value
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
