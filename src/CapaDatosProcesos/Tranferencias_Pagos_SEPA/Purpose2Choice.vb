Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Propósito del adeudo bancario.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class Purpose2Choice

    ''' <summary>
    ''' One string carries both the Cd and the Prtry element. Only one of them is ever written,
    ''' picked by ItemElementName.
    ''' </summary>
    Private _item As String

    Private _itemElementName As ItemChoiceType8

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Propósito del adeudo bancario en formato de código. (Tabla 2 con valores ampliados ): CASH: Pago en efectivo  ; CCRD: Pago con tarjeta de crédito ; DCRD: Pago con tarjeta de débito ; PHON: Pago de factura telefónica ; ICCP: Pago IntraCompany; IHRP: Renta por impuestos. Opcional.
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
    Public Property ItemElementName() As ItemChoiceType8
        Get
            Return Me._itemElementName
        End Get
        Set(value As ItemChoiceType8)
            Me._itemElementName = value
        End Set
    End Property
End Class

End Namespace
