' Describes a generic financial identifier made of an Id string, an optional scheme name choice
' and an issuer. XmlSerializer does not apply the length attributes. They take effect only when
' DataAnnotations validation runs, for example through Validator, and a null value passes them.
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Identificación financiera general.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class GenericFinancialIdentification1

    ''' <summary>
    ''' Must be 1 to 35 characters under validation: an empty string fails, a 36-character string
    ''' fails, and null passes these attributes.
    ''' </summary>
    Private _id As String

    ''' <summary>
    ''' Nested choice object; when it is null, XmlSerializer leaves out the SchmeNm element.
    ''' </summary>
    Private _schmeNm As FinancialIdentificationSchemeName1Choice

    ''' <summary>
    ''' Follows the same 1 to 35 length rule as Id, checked only when validation runs.
    ''' </summary>
    Private _issr As String

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Identificador.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)> _
    Public Property Id() As String
        Get
            Return Me._id
        End Get
        Set(value As String)
            Me._id = value
        End Set
    End Property

    ''' <summary>
    ''' Nombre del sistema de identificación financiera.
    ''' </summary>
    Public Property SchmeNm() As FinancialIdentificationSchemeName1Choice
        Get
            Return Me._schmeNm
        End Get
        Set(value As FinancialIdentificationSchemeName1Choice)
            Me._schmeNm = value
        End Set
    End Property

    ''' <summary>
    ''' Identificador de la entidad emisora.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(35)> _
    <StringLengthAttribute(35, MinimumLength:=1)>
    Public Property Issr() As String
        Get
            Return Me._issr
        End Get
        Set(value As String)
            Me._issr = value
        End Set
    End Property
End Class

End Namespace
