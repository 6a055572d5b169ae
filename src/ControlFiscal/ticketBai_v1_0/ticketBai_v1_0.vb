' Schema types that the files name in this namespace but do not hold: written from the same
' schema's classes in the other TicketBAI namespaces of this project and from their callers.
Namespace ticketBai_v1_0

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class SoftwareFacturacionType

    ''' <summary>
    ''' Plain text that the serializer copies as it is. Nothing writes the element when the value is
    ''' Nothing, and an empty string writes an empty element. Checking length or format is left to
    ''' whoever sets it.
    ''' </summary>
    Private _licenciaTBAI As String

    ''' <summary>
    ''' Nested element whose content is the NIF-or-IDOtro choice in EntidadDesarrolladoraType.
    ''' Leaving it Nothing drops the whole EntidadDesarrolladora element, and reading a document
    ''' without that element leaves this field Nothing.
    ''' </summary>
    Private _entidadDesarrolladora As EntidadDesarrolladoraType

    Private _nombre As String

    ''' <summary>
    ''' Held as a String, so a value such as 1.0 is written exactly as given. The serializer does
    ''' not parse or normalise it.
    ''' </summary>
    Private _version As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property LicenciaTBAI() As String
        Get
            Return Me._licenciaTBAI
        End Get
        Set
            Me._licenciaTBAI = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EntidadDesarrolladora() As EntidadDesarrolladoraType
        Get
            Return Me._entidadDesarrolladora
        End Get
        Set
            Me._entidadDesarrolladora = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Nombre() As String
        Get
            Return Me._nombre
        End Get
        Set
            Me._nombre = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Version() As String
        Get
            Return Me._version
        End Get
        Set
            Me._version = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class EncadenamientoFacturaAnteriorType

    ''' <summary>
    ''' Every member of this class is a String, so the date of the previous invoice is written in
    ''' whatever text form the caller stores. No DateTime formatting or culture applies here. Any
    ''' unset member is left out of the output, and reading it back gives Nothing.
    ''' </summary>
    Private _serieFacturaAnterior As String

    Private _numFacturaAnterior As String

    Private _fechaExpedicionFacturaAnterior As String

    ''' <summary>
    ''' Copied into the document as text. The serializer only escapes XML markup characters, so
    ''' whatever encoding the caller used for the value arrives unchanged. It is not computed or
    ''' checked anywhere in this class.
    ''' </summary>
    Private _signatureValueFirmaFacturaAnterior As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SerieFacturaAnterior() As String
        Get
            Return Me._serieFacturaAnterior
        End Get
        Set
            Me._serieFacturaAnterior = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumFacturaAnterior() As String
        Get
            Return Me._numFacturaAnterior
        End Get
        Set
            Me._numFacturaAnterior = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaExpedicionFacturaAnterior() As String
        Get
            Return Me._fechaExpedicionFacturaAnterior
        End Get
        Set
            Me._fechaExpedicionFacturaAnterior = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SignatureValueFirmaFacturaAnterior() As String
        Get
            Return Me._signatureValueFirmaFacturaAnterior
        End Get
        Set
            Me._signatureValueFirmaFacturaAnterior = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class HuellaTBAI

    ''' <summary>
    ''' When this is Nothing, the serializer writes no EncadenamientoFacturaAnterior element at all.
    ''' Reading a document without that element leaves the field Nothing, so code that reads it back
    ''' must test for Nothing before touching its members.
    ''' </summary>
    Private _encadenamientoFacturaAnterior As EncadenamientoFacturaAnteriorType

    ''' <summary>
    ''' Holds the SoftwareFacturacionType shown above. That object is written as a nested Software
    ''' element, with its four unqualified children in declaration order.
    ''' </summary>
    Private _software As SoftwareFacturacionType

    ''' <summary>
    ''' Plain text. When it is Nothing the element is omitted rather than written empty.
    ''' </summary>
    Private _numSerieDispositivo As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property EncadenamientoFacturaAnterior() As EncadenamientoFacturaAnteriorType
        Get
            Return Me._encadenamientoFacturaAnterior
        End Get
        Set
            Me._encadenamientoFacturaAnterior = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Software() As SoftwareFacturacionType
        Get
            Return Me._software
        End Get
        Set
            Me._software = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumSerieDispositivo() As String
        Get
            Return Me._numSerieDispositivo
        End Get
        Set
            Me._numSerieDispositivo = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class Entrega

    ''' <summary>
    ''' Entrega, PrestacionServicios and DesgloseFacturaType declare the same pair of members with
    ''' the same attributes, but they share no base class. A change to the shape of one must be
    ''' repeated by hand in the other two.
    ''' </summary>
    Private _sujeta As SujetaType

    ''' <summary>
    ''' XmlArrayItem gives no element name here, so each entry is named after its class. With two
    ''' entries the output is
    ''' &lt;NoSujeta&gt;&lt;DetalleNoSujeta&gt;…&lt;/DetalleNoSujeta&gt;&lt;DetalleNoSujeta&gt;…&lt;/DetalleNoSujeta&gt;&lt;/NoSujeta&gt;.
    ''' Because IsNullable is False, Nothing entries are skipped rather than written as nil. A
    ''' Nothing array drops the wrapper. A zero-length array writes an empty &lt;NoSujeta /&gt; and
    ''' reads back as an empty array.
    ''' </summary>
    Private _noSujeta As DetalleNoSujeta()


    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Sujeta() As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property NoSujeta() As DetalleNoSujeta()
        Get
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class SujetaType

    ''' <summary>
    ''' The item attribute names each entry DetalleExenta, not the class name DetalleExentaType.
    ''' Three entries become &lt;Exenta&gt; holding three &lt;DetalleExenta&gt; elements. Renaming
    ''' the class leaves the XML unchanged, while editing the attribute's name string changes it.
    ''' </summary>
    Private _exenta As DetalleExentaType()

    ''' <summary>
    ''' Works the same way with the item name DetalleNoExenta. When both arrays are set, Exenta is
    ''' written before NoExenta, following declaration order. A Nothing array omits its wrapper
    ''' entirely.
    ''' </summary>
    Private _noExenta As DetalleNoExentaType()

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute("DetalleExenta", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Exenta() As DetalleExentaType()
        Get
            Return Me._exenta
        End Get
        Set
            Me._exenta = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute("DetalleNoExenta", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property NoExenta() As DetalleNoExentaType()
        Get
            Return Me._noExenta
        End Get
        Set
            Me._noExenta = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class DetalleExentaType

    ''' <summary>
    ''' Holds the CausaExencionType value, written as the CausaExencion element.
    ''' </summary>
    Private _causaExencion As CausaExencionType

    ''' <summary>
    ''' Kept as text, so the serializer writes the amount exactly as given. A Decimal converted with
    ''' ToString under a culture that uses a comma would appear as 100,00 rather than 100.00.
    ''' </summary>
    Private _baseImponible As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CausaExencion() As CausaExencionType
        Get
            Return Me._causaExencion
        End Get
        Set
            Me._causaExencion = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property BaseImponible() As String
        Get
            Return Me._baseImponible
        End Get
        Set
            Me._baseImponible = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class DetalleNoExentaType

    ''' <summary>
    ''' The TipoNoExenta value, written as the first child element, ahead of the DesgloseIVA list.
    ''' </summary>
    Private _tipoNoExenta As TipoOperacionSujetaNoExentaType

    ''' <summary>
    ''' Entries are written as DetalleIVA elements inside a DesgloseIVA wrapper. A list of two rates
    ''' yields two DetalleIVA children, in array order. Nothing entries are skipped, and a Nothing
    ''' array leaves out the wrapper.
    ''' </summary>
    Private _desgloseIVA As DetalleIVAType()

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TipoNoExenta() As TipoOperacionSujetaNoExentaType
        Get
            Return Me._tipoNoExenta
        End Get
        Set
            Me._tipoNoExenta = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute("DetalleIVA", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property DesgloseIVA() As DetalleIVAType()
        Get
            Return Me._desgloseIVA
        End Get
        Set
            Me._desgloseIVA = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class DetalleIVAType

    ''' <summary>
    ''' All five amounts in this class are Strings, and nothing here computes or compares them.
    ''' CuotaImpuesto is not derived from BaseImponible and TipoImpositivo. The caller must produce
    ''' text that is consistent across the fields and uses the decimal separator the schema expects.
    ''' </summary>
    Private _baseImponible As String

    ''' <summary>
    ''' Written verbatim as TipoImpositivo. For example, a rate held as 21.00 appears as
    ''' &lt;TipoImpositivo&gt;21.00&lt;/TipoImpositivo&gt;, with no rounding or padding applied
    ''' here.
    ''' </summary>
    Private _tipoImpositivo As String

    Private _cuotaImpuesto As String

    ''' <summary>
    ''' When this is Nothing, the TipoRecargoEquivalencia element is not written. This is how a line
    ''' without that surcharge leaves it out.
    ''' </summary>
    Private _tipoRecargoEquivalencia As String

    ''' <summary>
    ''' Same rule as the rate above it: a Nothing value omits CuotaRecargoEquivalencia, and an empty
    ''' string writes an empty element.
    ''' </summary>
    Private _cuotaRecargoEquivalencia As String

    ''' <summary>
    ''' Unlike the SiNoType members of CabeceraFacturaType and Sujetos, this field has no
    ''' initializer and its property carries no DefaultValue. It starts at the enum's zero value
    ''' rather than at an explicit N, and an N here is not dropped for matching a default.
    ''' </summary>
    Private _operacionEnRecargoDeEquivalenciaORegimenSimplificado As SiNoType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property BaseImponible() As String
        Get
            Return Me._baseImponible
        End Get
        Set
            Me._baseImponible = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TipoImpositivo() As String
        Get
            Return Me._tipoImpositivo
        End Get
        Set
            Me._tipoImpositivo = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CuotaImpuesto() As String
        Get
            Return Me._cuotaImpuesto
        End Get
        Set
            Me._cuotaImpuesto = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property TipoRecargoEquivalencia() As String
        Get
            Return Me._tipoRecargoEquivalencia
        End Get
        Set
            Me._tipoRecargoEquivalencia = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CuotaRecargoEquivalencia() As String
        Get
            Return Me._cuotaRecargoEquivalencia
        End Get
        Set
            Me._cuotaRecargoEquivalencia = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property OperacionEnRecargoDeEquivalenciaORegimenSimplificado() As SiNoType
        Get
            Return Me._operacionEnRecargoDeEquivalenciaORegimenSimplificado
        End Get
        Set
            Me._operacionEnRecargoDeEquivalenciaORegimenSimplificado = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class DetalleNoSujeta
    ''' <summary>
    ''' Each instance becomes one DetalleNoSujeta entry in a NoSujeta list. It holds the
    ''' CausaNoSujetaType value and a text amount.
    ''' </summary>
    Private _causa As CausaNoSujetaType

    ''' <summary>
    ''' Written as it is stored. Nothing here checks that it is numeric or sums it with other
    ''' entries.
    ''' </summary>
    Private _importe As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Causa() As CausaNoSujetaType
        Get
            Return Me._causa
        End Get
        Set
            Me._causa = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Importe() As String
        Get
            Return Me._importe
        End Get
        Set
            Me._importe = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class PrestacionServicios

    ''' <summary>
    ''' Same shape as Entrega: a Sujeta element followed by a NoSujeta list of DetalleNoSujeta
    ''' entries. It is the services half of DesgloseTipoOperacionType.
    ''' </summary>
    Private _sujeta As SujetaType

    Private _noSujeta As DetalleNoSujeta()

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Sujeta() As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property NoSujeta() As DetalleNoSujeta()
        Get
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class DesgloseTipoOperacionType

    ''' <summary>
    ''' Both parts may be set at once, and the one left Nothing is simply not written. When both are
    ''' present, PrestacionServicios comes out before Entrega, following declaration order.
    ''' </summary>
    Private _prestacionServicios As PrestacionServicios
    Private _entrega As Entrega

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property PrestacionServicios() As PrestacionServicios
        Get
            Return Me._prestacionServicios
        End Get
        Set
            Me._prestacionServicios = value
        End Set
    End Property


    ''' <summary>
    ''' The property carries the same name as its type. The serializer takes the element name from
    ''' the property, giving &lt;Entrega&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Entrega() As Entrega
        Get
            Return Me._entrega
        End Get
        Set
            Me._entrega = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class DesgloseFacturaType
    ''' <summary>
    ''' The invoice-level breakdown, chosen instead of DesgloseTipoOperacionType through
    ''' TipoDesgloseType.Item. Its Sujeta and NoSujeta members follow the same rules as in Entrega.
    ''' </summary>
    Private _sujeta As SujetaType
    Private _noSujeta As DetalleNoSujeta()

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Sujeta() As SujetaType
        Get
            Return Me._sujeta
        End Get
        Set
            Me._sujeta = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property NoSujeta() As DetalleNoSujeta()
        Get
            Return Me._noSujeta
        End Get
        Set
            Me._noSujeta = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class TipoDesgloseType

    ''' <summary>
    ''' Item holds either choice. On writing, the runtime type picks the element name: a
    ''' DesgloseFacturaType gives &lt;DesgloseFactura&gt; and a DesgloseTipoOperacionType gives
    ''' &lt;DesgloseTipoOperacion&gt;. On reading, the element name picks which class is created, so
    ''' callers must test the type with TypeOf before casting. A value of any other type makes the
    ''' serializer throw, and Nothing writes neither element.
    ''' </summary>
    Private _item As Object

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DesgloseFactura", GetType(DesgloseFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlElementAttribute("DesgloseTipoOperacion", GetType(DesgloseTipoOperacionType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Item() As Object
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class IDClaveType

    ''' <summary>
    ''' The only member. Each IDClaveType becomes one IDClave element inside DatosFacturaType's
    ''' Claves list.
    ''' </summary>
    Private _claveRegimenIvaOpTrascendencia As IdOperacionesTrascendenciaTributariaType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ClaveRegimenIvaOpTrascendencia() As IdOperacionesTrascendenciaTributariaType
        Get
            Return Me._claveRegimenIvaOpTrascendencia
        End Get
        Set
            Me._claveRegimenIvaOpTrascendencia = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class IDDetalleFacturaType

    ''' <summary>
    ''' Every value in a detail line is text. Nothing here multiplies Cantidad by ImporteUnitario,
    ''' subtracts Descuento, or checks ImporteTotal against them. A caller that changes one amount
    ''' must update ImporteTotal itself.
    ''' </summary>
    Private _descripcionDetalle As String

    Private _cantidad As String

    Private _importeUnitario As String

    Private _descuento As String

    Private _importeTotal As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DescripcionDetalle() As String
        Get
            Return Me._descripcionDetalle
        End Get
        Set
            Me._descripcionDetalle = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Cantidad() As String
        Get
            Return Me._cantidad
        End Get
        Set
            Me._cantidad = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteUnitario() As String
        Get
            Return Me._importeUnitario
        End Get
        Set
            Me._importeUnitario = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Descuento() As String
        Get
            Return Me._descuento
        End Get
        Set
            Me._descuento = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteTotal() As String
        Get
            Return Me._importeTotal
        End Get
        Set
            Me._importeTotal = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class DatosFacturaType

    ''' <summary>
    ''' Invoice data. The serializer writes its elements in declaration order: the date, the
    ''' description, the line list, the totals, and finally the Claves list.
    ''' </summary>
    Private _fechaOperacion As String

    Private _descripcionFactura As String

    ''' <summary>
    ''' Each entry is written as an IDDetalleFactura element inside a DetallesFactura wrapper. A
    ''' Nothing array omits the wrapper, while a zero-length array writes an empty one.
    ''' </summary>
    Private _detallesFactura As IDDetalleFacturaType()

    ''' <summary>
    ''' Text total. It is not derived from DetallesFactura, so nothing keeps it equal to the sum of
    ''' the line totals.
    ''' </summary>
    Private _importeTotalFactura As String

    ''' <summary>
    ''' A Nothing value leaves RetencionSoportada out of the document. BaseImponibleACoste below
    ''' follows the same rule.
    ''' </summary>
    Private _retencionSoportada As String

    Private _baseImponibleACoste As String

    ''' <summary>
    ''' Entries are named IDClave by the item attribute. Three keys become &lt;Claves&gt; with three
    ''' &lt;IDClave&gt; children, in array order.
    ''' </summary>
    Private _claves As IDClaveType()

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaOperacion() As String
        Get
            Return Me._fechaOperacion
        End Get
        Set
            Me._fechaOperacion = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DescripcionFactura() As String
        Get
            Return Me._descripcionFactura
        End Get
        Set
            Me._descripcionFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute("IDDetalleFactura", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property DetallesFactura() As IDDetalleFacturaType()
        Get
            Return Me._detallesFactura
        End Get
        Set
            Me._detallesFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteTotalFactura() As String
        Get
            Return Me._importeTotalFactura
        End Get
        Set
            Me._importeTotalFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property RetencionSoportada() As String
        Get
            Return Me._retencionSoportada
        End Get
        Set
            Me._retencionSoportada = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property BaseImponibleACoste() As String
        Get
            Return Me._baseImponibleACoste
        End Get
        Set
            Me._baseImponibleACoste = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute("IDClave", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property Claves() As IDClaveType()
        Get
            Return Me._claves
        End Get
        Set
            Me._claves = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class IDFacturaRectificadaSustituidaType

    ''' <summary>
    ''' Identifies one corrected or replaced invoice by three text values. Each instance becomes an
    ''' IDFacturaRectificadaSustituida entry in CabeceraFacturaType's list.
    ''' </summary>
    Private _serieFactura As String

    Private _numFactura As String

    Private _fechaExpedicionFactura As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SerieFactura() As String
        Get
            Return Me._serieFactura
        End Get
        Set
            Me._serieFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumFactura() As String
        Get
            Return Me._numFactura
        End Get
        Set
            Me._numFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaExpedicionFactura() As String
        Get
            Return Me._fechaExpedicionFactura
        End Get
        Set
            Me._fechaExpedicionFactura = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class ImporteRectificacionSustitutivaType

    ''' <summary>
    ''' The three amounts are Strings written as given. A member left Nothing drops its element, so
    ''' only the amounts that are set appear.
    ''' </summary>
    Private _baseRectificada As String

    Private _cuotaRectificada As String

    Private _cuotaRecargoRectificada As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property BaseRectificada() As String
        Get
            Return Me._baseRectificada
        End Get
        Set
            Me._baseRectificada = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CuotaRectificada() As String
        Get
            Return Me._cuotaRectificada
        End Get
        Set
            Me._cuotaRectificada = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CuotaRecargoRectificada() As String
        Get
            Return Me._cuotaRecargoRectificada
        End Get
        Set
            Me._cuotaRecargoRectificada = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class FacturaRectificativaType

    ''' <summary>
    ''' Codigo and Tipo hold the ClaveTipoFacturaType and ClaveTipoRectificativaType values. They
    ''' are written before ImporteRectificacionSustitutiva, which is left out when Nothing.
    ''' </summary>
    Private _codigo As ClaveTipoFacturaType

    Private _tipo As ClaveTipoRectificativaType

    Private _importeRectificacionSustitutiva As ImporteRectificacionSustitutivaType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Codigo() As ClaveTipoFacturaType
        Get
            Return Me._codigo
        End Get
        Set
            Me._codigo = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Tipo() As ClaveTipoRectificativaType
        Get
            Return Me._tipo
        End Get
        Set
            Me._tipo = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property ImporteRectificacionSustitutiva() As ImporteRectificacionSustitutivaType
        Get
            Return Me._importeRectificacionSustitutiva
        End Get
        Set
            Me._importeRectificacionSustitutiva = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class CabeceraFacturaType

    ''' <summary>
    ''' Invoice header. The series and number are text, so leading zeros in a number such as 000123
    ''' survive unchanged.
    ''' </summary>
    Private _serieFactura As String

    Private _numFactura As String

    ''' <summary>
    ''' Date and time are kept as two separate Strings. Nothing combines them or applies DateTime
    ''' formatting, so the caller supplies each in its final text form.
    ''' </summary>
    Private _fechaExpedicionFactura As String

    Private _horaExpedicionFactura As String

    ''' <summary>
    ''' This initializer must match the DefaultValue(SiNoType.N) on the property. When the value is
    ''' N the serializer omits the element, and when the element is absent on reading the field
    ''' keeps this N. If the two disagreed, an N written out would read back as whatever the
    ''' initializer held.
    ''' </summary>
    Private _facturaSimplificada As SiNoType = SiNoType.N

    ''' <summary>
    ''' Same pairing of initializer and DefaultValue as FacturaSimplificada. Setting N writes
    ''' nothing, and any other value writes the element.
    ''' </summary>
    Private _facturaEmitidaSustitucionSimplificada As SiNoType = SiNoType.N

    ''' <summary>
    ''' Left Nothing for an ordinary invoice. In that case no FacturaRectificativa element is
    ''' written.
    ''' </summary>
    Private _facturaRectificativa As FacturaRectificativaType

    ''' <summary>
    ''' Entries are written as IDFacturaRectificadaSustituida elements inside a
    ''' FacturasRectificadasSustituidas wrapper. Nothing entries are skipped, and a Nothing array
    ''' omits the wrapper.
    ''' </summary>
    Private _facturasRectificadasSustituidas As IDFacturaRectificadaSustituidaType()

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property SerieFactura() As String
        Get
            Return Me._serieFactura
        End Get
        Set
            Me._serieFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property NumFactura() As String
        Get
            Return Me._numFactura
        End Get
        Set
            Me._numFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FechaExpedicionFactura() As String
        Get
            Return Me._fechaExpedicionFactura
        End Get
        Set
            Me._fechaExpedicionFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property HoraExpedicionFactura() As String
        Get
            Return Me._horaExpedicionFactura
        End Get
        Set
            Me._horaExpedicionFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.ComponentModel.DefaultValue(SiNoType.N)>
    Public Property FacturaSimplificada() As SiNoType
        Get
            Return Me._facturaSimplificada
        End Get
        Set
            Me._facturaSimplificada = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified), System.ComponentModel.DefaultValue(SiNoType.N)>
    Public Property FacturaEmitidaSustitucionSimplificada() As SiNoType
        Get
            Return Me._facturaEmitidaSustitucionSimplificada
        End Get
        Set
            Me._facturaEmitidaSustitucionSimplificada = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property FacturaRectificativa() As FacturaRectificativaType
        Get
            Return Me._facturaRectificativa
        End Get
        Set
            Me._facturaRectificativa = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    <System.Xml.Serialization.XmlArrayItemAttribute("IDFacturaRectificadaSustituida", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=False)>
    Public Property FacturasRectificadasSustituidas() As IDFacturaRectificadaSustituidaType()
        Get
            Return Me._facturasRectificadasSustituidas
        End Get
        Set
            Me._facturasRectificadasSustituidas = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class Factura

    ''' <summary>
    ''' The invoice element inside the TicketBai root. It is written as header, then data, then
    ''' breakdown, following declaration order.
    ''' </summary>
    Private _cabeceraFactura As CabeceraFacturaType

    Private _datosFactura As DatosFacturaType

    ''' <summary>
    ''' A wrapper whose single Item member carries the choice between DesgloseFactura and
    ''' DesgloseTipoOperacion.
    ''' </summary>
    Private _tipoDesglose As TipoDesgloseType

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property CabeceraFactura() As CabeceraFacturaType
        Get
            Return Me._cabeceraFactura
        End Get
        Set
            Me._cabeceraFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property DatosFactura() As DatosFacturaType
        Get
            Return Me._datosFactura
        End Get
        Set
            Me._datosFactura = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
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
    ''' Identification by country, identifier type and identifier text. It is the alternative to a
    ''' plain NIF string in both IDDestinatario.Item and EntidadDesarrolladoraType.Item, where the
    ''' IDOtro element name is tied to this class.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType([Namespace]:="http://ticketbai.eus")> _
    Public Class IDOtro
        Inherits Object

        ''' <summary>
        ''' Holds the CountryType2 value, written as the CodigoPais element.
        ''' </summary>
        Private _codigoPais As CountryType2

        ''' <summary>
        ''' Holds the IDTypeType value, written as the IDType element before ID.
        ''' </summary>
        Private _iDType As IDTypeType

        ''' <summary>
        ''' The identifier itself, kept as text so any letters, digits or leading zeros pass through
        ''' unchanged.
        ''' </summary>
        Private _id As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property CodigoPais() As CountryType2
            Get
                Return Me._codigoPais
            End Get
            Set(ByVal value As CountryType2)
                Me._codigoPais = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IDType() As IDTypeType
            Get
                Return Me._iDType
            End Get
            Set(ByVal value As IDTypeType)
                Me._iDType = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property ID() As String
            Get
                Return Me._id
            End Get
            Set(ByVal value As String)
                Me._id = value
            End Set
        End Property
    End Class

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://ticketbai.eus"), _
     System.Xml.Serialization.XmlRoot([Namespace]:="http://ticketbai.eus", IsNullable:=False)> _
    Public Class TicketBai
        Inherits Object

        ''' <summary>
        ''' Holds the Cabecera object, written as the first child of the root.
        ''' </summary>
        Private _cabecera As Cabecera

        ''' <summary>
        ''' The parties block: the issuer, recipients and related flags, held in the Sujetos class.
        ''' </summary>
        Private _sujetos As Sujetos

        ''' <summary>
        ''' The invoice content, with its header, data and breakdown, held in the Factura class.
        ''' </summary>
        Private _factura As Factura

        ''' <summary>
        ''' Declared last, so it follows the invoice in the written document. Leaving it Nothing
        ''' omits the HuellaTBAI element.
        ''' </summary>
        Private _huellaTBAI As HuellaTBAI

        ''' <summary>
        ''' Written first among the root's children. All four children are unqualified, so they
        ''' carry no namespace prefix even when the root does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Cabecera() As Cabecera
            Get
                Return Me._cabecera
            End Get
            Set(ByVal value As Cabecera)
                Me._cabecera = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Sujetos() As Sujetos
            Get
                Return Me._sujetos
            End Get
            Set(ByVal value As Sujetos)
                Me._sujetos = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property Factura() As Factura
            Get
                Return Me._factura
            End Get
            Set(ByVal value As Factura)
                Me._factura = value
            End Set
        End Property

        ''' <summary>
        ''' The property shares its name with its type. The element written is &lt;HuellaTBAI&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property HuellaTBAI() As HuellaTBAI
            Get
                Return Me._huellaTBAI
            End Get
            Set(ByVal value As HuellaTBAI)
                Me._huellaTBAI = value
            End Set
        End Property
    End Class

''' <summary>
''' One recipient. Item holds either a NIF String or an IDOtro and is written before the name and
''' postal code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>  _
Public Class IDDestinatario
    
    ''' <summary>
    ''' The runtime type picks the element. A String gives &lt;NIF&gt;…&lt;/NIF&gt;, and an IDOtro
    ''' gives &lt;IDOtro&gt; with its three children. On reading, a NIF element yields a String and
    ''' an IDOtro element yields an IDOtro. Any other type makes serialization throw, and Nothing
    ''' writes neither element.
    ''' </summary>
    Private _item As Object
    
    Private _apellidosNombreRazonSocial As String
    
    ''' <summary>
    ''' Text, so a postal code such as 01234 keeps its leading zero. The serializer performs no
    ''' check on it.
    ''' </summary>
    Private _codigoPostal As String
    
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
End Class

''' <summary>
''' The issuer's identity. Both values are Strings written as given, and either one is left out when
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>  _
Public Class Emisor
    
    ''' <summary>
    ''' Unlike IDDestinatario, the issuer has no IDOtro alternative. The NIF is always a plain
    ''' string element here.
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
''' Groups the issuer, the recipient list and two flags. They are written in declaration order under
''' a Sujetos element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>  _
Public Class Sujetos
    
    Private _emisor As Emisor
    
    ''' <summary>
    ''' No item name is given, so each entry is named after its class. Two recipients become
    ''' &lt;Destinatarios&gt;&lt;IDDestinatario&gt;…&lt;/IDDestinatario&gt;&lt;IDDestinatario&gt;…&lt;/IDDestinatario&gt;&lt;/Destinatarios&gt;.
    ''' Nothing entries are skipped, and a Nothing array omits the wrapper.
    ''' </summary>
    Private _destinatarios As IDDestinatario()
    
    ''' <summary>
    ''' The initializer mirrors DefaultValue(SiNoType.N) on the property. N is not written, and an
    ''' absent element reads back as N, so the two must be changed together.
    ''' </summary>
    Private _variosDestinatarios As SiNoType = SiNoType.N
    
    ''' <summary>
    ''' Holds the EmitidaPorTercerosType value, written as the last element of Sujetos.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property Destinatarios() As IDDestinatario()
        Get
            Return Me._destinatarios
        End Get
        Set
            Me._destinatarios = value
        End Set
    End Property
    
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

''' <summary>
''' Software developer identity used by SoftwareFacturacionType. Its single member uses the same
''' NIF-or-IDOtro choice as IDDestinatario.Item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class EntidadDesarrolladoraType

    ''' <summary>
    ''' Setting a value of any type other than String or IDOtro makes the serializer throw when
    ''' writing. After reading, the field holds whichever of the two the document contained, so
    ''' callers must test with TypeOf before casting.
    ''' </summary>
    Private _item As Object

    ''' <summary>
    ''' The developer is given by NIF (a String) or by IDOtro, as the recipient is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("IDOtro", GetType(IDOtro), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
    Public Property Item() As Object
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property
End Class

End Namespace
