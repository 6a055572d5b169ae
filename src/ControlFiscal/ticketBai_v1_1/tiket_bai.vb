Imports System.Net.Security
Imports System.ServiceModel
Imports System.ServiceModel.Description

Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates

Imports System.Xml
Imports System.Xml.Serialization

Namespace ticketBai_v1_1


    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType([Namespace]:="http://ticketbai.eus")> _
    Public Class IDOtro
        Inherits Object

        Private _codigoPais As CountryType2

        Private _iDType As IDTypeType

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

    ''' <summary>
    ''' Root element of the invoice document. IsNullable:=False means no xsi:nil root is produced.
    ''' The four children are written in declaration order: Cabecera, Sujetos, Factura, HuellaTBAI.
    ''' </summary>
    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType(AnonymousType:=True, [Namespace]:="http://ticketbai.eus"), _
     System.Xml.Serialization.XmlRoot([Namespace]:="http://ticketbai.eus", IsNullable:=False)> _
    Public Class TicketBai
        Inherits Object

        ''' <summary>
        ''' Any of these four fields left as Nothing makes the serializer skip that element instead
        ''' of writing it empty.
        ''' </summary>
        Private _cabecera As Cabecera

        Private _sujetos As Sujetos

        Private _factura As Factura

        Private _huellaTBAI As HuellaTBAI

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

    <System.Serializable(), _
     System.CodeDom.Compiler.GeneratedCode("System.Xml", "4.8.3752.0"), _
     System.Diagnostics.DebuggerStepThrough(), _
     System.ComponentModel.DesignerCategory("code"), _
     System.Xml.Serialization.XmlType([Namespace]:="http://ticketbai.eus")> _
    Public Class Cabecera
        Inherits Object

        Private _iDVersionTBAI As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> _
        Public Property IDVersionTBAI() As String
            Get
                Return Me._iDVersionTBAI
            End Get
            Set(ByVal value As String)
                Me._iDVersionTBAI = value
            End Set
        End Property
    End Class

End Namespace
