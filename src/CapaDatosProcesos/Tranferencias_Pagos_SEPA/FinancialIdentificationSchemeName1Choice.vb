' Names a financial identification scheme, used by GenericFinancialIdentification1.SchmeNm, as a
' Cd-or-Prtry choice. XmlSerializer uses ItemElementName to choose the element when writing and
' fills it from the element it finds when reading. Code that reads Item should therefore check
' ItemElementName to know which form the value has.
Imports System.ComponentModel.DataAnnotations
Imports System.Xml.Serialization

Namespace Tranferencias_Pagos_SEPA

''' <summary>
''' Identificador clave de sistema de identificación financiera
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.03")> _
Public Class FinancialIdentificationSchemeName1Choice

    Private _item As String

    Private _itemElementName As ItemChoiceType3

    Private Shared _serializerXml As Xml.Serialization.XmlSerializer

    ''' <summary>
    ''' Campo de codificación del identificador del sistema de identificación financiera  (Tabla 10).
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
    ''' The ItemChoiceType3 members have to correspond to the element names Cd and Prtry for
    ''' XmlSerializer to map between them.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    Public Property ItemElementName() As ItemChoiceType3
        Get
            Return Me._itemElementName
        End Get
        Set(value As ItemChoiceType3)
            Me._itemElementName = value
        End Set
    End Property
End Class

End Namespace
