' Identifies a local instrument as one string serialized under either Cd or Prtry, with the
' element selected by ItemElementName. The pair forms an XmlSerializer choice, so setting only
' Item leaves the element name at ItemElementName's default.
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Instrumento local
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class LocalInstrument2Choice

    ''' <summary>
    ''' This is a plain string with no length attributes, so nothing in this class limits its
    ''' content.
    ''' </summary>
    Private _item As String

    Private _itemElementName As ItemChoiceType5

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Código utilizado para identificar un instrumento local.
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
    ''' XmlIgnore keeps the selector out of the output; it is consulted only to name Item's element.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property ItemElementName() As ItemChoiceType5
        Get
            Return Me._itemElementName
        End Get
        Set(value As ItemChoiceType5)
            Me._itemElementName = value
        End Set
    End Property
End Class

End Namespace
