' Carries a service level as a single string that XmlSerializer writes under Cd or Prtry, chosen
' by ItemElementName. Reading XML sets both Item and ItemElementName from the element found. A
' caller that builds one by hand must set both to get the intended element.
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Nivel de servicio.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class ServiceLevel8Choice

    ''' <summary>
    ''' Holds code or proprietary text alike; which of the two it is lives only in ItemElementName.
    ''' </summary>
    Private _item As String

    Private _itemElementName As ItemChoiceType4

    ''' <summary>
    ''' Declared Shared, so a single field belongs to the type rather than to each instance.
    ''' </summary>
    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Código asignado por entidades del cliente gestor de tesorería, utilizado para identificar un nivel de servicio sobre la transferencia.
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
    Public Property ItemElementName() As ItemChoiceType4
        Get
            Return Me._itemElementName
        End Get
        Set(value As ItemChoiceType4)
            Me._itemElementName = value
        End Set
    End Property
End Class

End Namespace
