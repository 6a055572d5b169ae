' Carries a clearing system identifier as a single string that XmlSerializer writes under Cd or
' Prtry, chosen by ItemElementName. ClearingSystemMemberIdentification2 holds one of these in
' ClrSysId next to its member id.
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Identificador clave del sistema de compensación.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class ClearingSystemIdentification2Choice

    ''' <summary>
    ''' A null value leaves the element out of the XML entirely rather than writing it empty.
    ''' </summary>
    Private _item As String

    Private _itemElementName As ItemChoiceType2

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Codificación del identificador del sistema de compensación. (Tabla 12)
    ''' </summary>
    <XmlElementAttribute("Cd")> _
    <XmlElementAttribute("Prtry")> _
    <XmlChoiceIdentifierAttribute("ItemElementName")> _
    Public Property Item() As String
        Get
            Return Me._item
        End Get
        Set(value As String)
            Me._item = value
        End Set
    End Property

    ''' <summary>
    ''' Excluded from the XML as an element of its own; its only role is naming the element Item is
    ''' written to.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property ItemElementName() As ItemChoiceType2
        Get
            Return Me._itemElementName
        End Get
        Set(value As ItemChoiceType2)
            Me._itemElementName = value
        End Set
    End Property
End Class

End Namespace
