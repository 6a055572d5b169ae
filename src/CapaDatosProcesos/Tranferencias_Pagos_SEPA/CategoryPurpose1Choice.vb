' Holds a payment category as one string that XmlSerializer writes as either a Cd or a Prtry
' element, never both. The serializer reads ItemElementName to choose which element name to emit,
' and sets it from the element it finds when reading. Code that builds one by hand must set both
' properties together.
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Categoría del pago.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class CategoryPurpose1Choice

    Private _item As String

    ''' <summary>
    ''' Starts at the enum's zero member, so an Item assigned without setting this takes that
    ''' member's element name.
    ''' </summary>
    Private _itemElementName As ItemChoiceType6

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Campo identificativo de la categoría del pago, en formato de código o propietario.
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

    <XmlIgnoreAttribute()> _
    Public Property ItemElementName() As ItemChoiceType6
        Get
            Return Me._itemElementName
        End Get
        Set(value As ItemChoiceType6)
            Me._itemElementName = value
        End Set
    End Property
End Class

End Namespace
