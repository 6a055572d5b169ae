' Names a regulatory authority and its country for RegulatoryReporting3.Authrty. Both constraints
' are DataAnnotations attributes, checked only when validation runs and not by XmlSerializer.
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Autoridad reguladora.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class RegulatoryAuthority2

    ''' <summary>
    ''' Allows 1 to 140 characters when validated; null passes.
    ''' </summary>
    Private _nm As String

    ''' <summary>
    ''' RegularExpressionAttribute requires the pattern to match the whole value, so "ES" passes
    ''' while "es" and "ESP" fail; null or empty passes.
    ''' </summary>
    Private _ctry As String

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Nombre de la autoridad.
    ''' </summary>
    <MinLengthAttribute(1)> _
    <MaxLengthAttribute(140)> _
    <StringLengthAttribute(140, MinimumLength:=1)> _
    Public Property Nm() As String
        Get
            Return Me._nm
        End Get
        Set(value As String)
            Me._nm = value
        End Set
    End Property

    ''' <summary>
    ''' País de la autoridad.
    ''' </summary>
    <RegularExpressionAttribute("[A-Z]{2,2}")> _
    Public Property Ctry() As String
        Get
            Return Me._ctry
        End Get
        Set(value As String)
            Me._ctry = value
        End Set
    End Property
End Class

End Namespace
