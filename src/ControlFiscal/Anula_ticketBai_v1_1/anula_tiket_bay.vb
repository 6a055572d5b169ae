Imports System.Net.Security
Imports System.ServiceModel
Imports System.ServiceModel.Description

Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates

Imports System.Xml
Imports System.Xml.Serialization

Namespace Anula_ticketBai_v1_1

    ''' <summary>
    ''' Root of the cancellation document. AnonymousType:=True means the class contributes no named
    ''' schema type of its own. IsNullable:=False stops the serializer from writing an xsi:nil root.
    ''' The three children come out in the order the properties are declared here: Cabecera, then
    ''' IDFactura, then HuellaTBAI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://ticketbai.eus/anulacion"),
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ticketbai.eus/anulacion", IsNullable:=False)>
    Public Class AnulaTicketBai
        Inherits Object

        ''' <summary>
        ''' If this field is left as Nothing, the serializer leaves the Cabecera element out
        ''' entirely rather than writing an empty element; the same holds for the other two fields.
        ''' </summary>
        Private _cabecera As Cabecera

        Private _iDFactura As IDFactura

        Private _huellaTBAI As HuellaTBAI

        ''' <summary>
        ''' Unqualified form writes the child as a bare Cabecera element with no namespace, even
        ''' though the root is in the anulacion namespace. Switching to Qualified would change the
        ''' element names the reader of the XML sees, and would also change what a deserializer
        ''' accepts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Cabecera() As Cabecera
            Get
                Return Me._cabecera
            End Get
            Set(ByVal value As Cabecera)
                Me._cabecera = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDFactura() As IDFactura
            Get
                Return Me._iDFactura
            End Get
            Set(ByVal value As IDFactura)
                Me._iDFactura = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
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
    ''' Header of the cancellation. It holds only the format version string, which is written
    ''' verbatim as element text, without any check of its value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus/anulacion")>
    Public Class Cabecera
        Inherits Object

        Private _iDVersionTBAI As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDVersionTBAI() As String
            Get
                Return Me._iDVersionTBAI
            End Get
            Set(ByVal value As String)
                Me._iDVersionTBAI = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Identifies a party by country, identifier type and identifier value. CodigoPais and IDType
    ''' are typed as CountryType2 and IDTypeType, so their XML text follows how those types are
    ''' declared; ID is free text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus/anulacion")>
    Public Class IDOtro
        Inherits Object

        Private _codigoPais As CountryType2

        Private _iDType As IDTypeType

        ''' <summary>
        ''' Written exactly as set; a Nothing value drops the ID element from the output.
        ''' </summary>
        Private _id As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CodigoPais() As CountryType2
            Get
                Return Me._codigoPais
            End Get
            Set(ByVal value As CountryType2)
                Me._codigoPais = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property IDType() As IDTypeType
            Get
                Return Me._iDType
            End Get
            Set(ByVal value As IDTypeType)
                Me._iDType = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ID() As String
            Get
                Return Me._id
            End Get
            Set(ByVal value As String)
                Me._id = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Describes the invoicing software. The license, developer entity, name and version are
    ''' written in that order inside the element that holds this object, which is Software under
    ''' HuellaTBAI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus/anulacion")>
    Public Class SoftwareFacturacionType
        Inherits Object

        ''' <summary>
        ''' Opaque string, passed straight through to the XML with no length or format check.
        ''' </summary>
        Private _licenciaTBAI As String

        ''' <summary>
        ''' Nests another element tree whose shape is set by EntidadDesarrolladoraType; a Nothing
        ''' value omits the whole EntidadDesarrolladora element.
        ''' </summary>
        Private _entidadDesarrolladora As EntidadDesarrolladoraType

        Private _nombre As String

        ''' <summary>
        ''' Plain string, so any version formatting must already be done by the caller.
        ''' </summary>
        Private _version As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property LicenciaTBAI() As String
            Get
                Return Me._licenciaTBAI
            End Get
            Set(ByVal value As String)
                Me._licenciaTBAI = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property EntidadDesarrolladora() As EntidadDesarrolladoraType
            Get
                Return Me._entidadDesarrolladora
            End Get
            Set(ByVal value As EntidadDesarrolladoraType)
                Me._entidadDesarrolladora = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Nombre() As String
            Get
                Return Me._nombre
            End Get
            Set(ByVal value As String)
                Me._nombre = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Version() As String
            Get
                Return Me._version
            End Get
            Set(ByVal value As String)
                Me._version = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds the software block followed by the device serial number. Either one can be left as
    ''' Nothing, in which case its element is simply absent from the serialized cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus/anulacion")>
    Public Class HuellaTBAI
        Inherits Object

        Private _software As SoftwareFacturacionType

        Private _numSerieDispositivo As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Software() As SoftwareFacturacionType
            Get
                Return Me._software
            End Get
            Set(ByVal value As SoftwareFacturacionType)
                Me._software = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NumSerieDispositivo() As String
            Get
                Return Me._numSerieDispositivo
            End Get
            Set(ByVal value As String)
                Me._numSerieDispositivo = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Identifies the invoice named under IDFactura by series, number and issue date, written in
    ''' that order. All three are strings, so numbers and dates are not converted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus/anulacion")>
    Public Class CabeceraFacturaType
        Inherits Object

        Private _serieFactura As String

        Private _numFactura As String

        ''' <summary>
        ''' Kept as String rather than Date, so the serializer neither parses nor reformats it; the
        ''' text must already be in the format the receiving schema expects.
        ''' </summary>
        Private _fechaExpedicionFactura As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property SerieFactura() As String
            Get
                Return Me._serieFactura
            End Get
            Set(ByVal value As String)
                Me._serieFactura = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NumFactura() As String
            Get
                Return Me._numFactura
            End Get
            Set(ByVal value As String)
                Me._numFactura = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property FechaExpedicionFactura() As String
            Get
                Return Me._fechaExpedicionFactura
            End Get
            Set(ByVal value As String)
                Me._fechaExpedicionFactura = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Issuer of the invoice: a tax identifier followed by the full name or company name. Both are
    ''' free strings, written without trimming or validation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus/anulacion")>
    Public Class Emisor
        Inherits Object

        ''' <summary>
        ''' Stored and emitted exactly as given; nothing here checks its length, letters or check
        ''' digit.
        ''' </summary>
        Private _nIF As String

        Private _apellidosNombreRazonSocial As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property NIF() As String
            Get
                Return Me._nIF
            End Get
            Set(ByVal value As String)
                Me._nIF = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property ApellidosNombreRazonSocial() As String
            Get
                Return Me._apellidosNombreRazonSocial
            End Get
            Set(ByVal value As String)
                Me._apellidosNombreRazonSocial = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Groups the issuer and the invoice header, so that the cancellation points at one invoice by
    ''' who issued it and by its series, number and date. AnulaTicketBai.IDFactura holds this
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus/anulacion")>
    Public Class IDFactura
        Inherits Object

        ''' <summary>
        ''' Emisor is declared first, so it is serialized before CabeceraFactura; swapping the two
        ''' properties would swap the element order in the XML.
        ''' </summary>
        Private _emisor As Emisor

        Private _cabeceraFactura As CabeceraFacturaType

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property Emisor() As Emisor
            Get
                Return Me._emisor
            End Get
            Set(ByVal value As Emisor)
                Me._emisor = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
        Public Property CabeceraFactura() As CabeceraFacturaType
            Get
                Return Me._cabeceraFactura
            End Get
            Set(ByVal value As CabeceraFacturaType)
                Me._cabeceraFactura = value
            End Set
        End Property
    End Class


End Namespace
