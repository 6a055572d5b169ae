' Represents the pain.001.001.09 choice between a coded and a proprietary cash account type.
' XmlSerializer writes the single string Item as either a Cd or a Prtry element, taking the name
' from ItemElementName, and reads it back the same way. A serializer for the type is built on
' first use and cached.
Imports Microsoft.VisualBasic
Imports System
Imports System.Xml
Imports System.Xml.Serialization
Imports System.ComponentModel.DataAnnotations

Namespace Transferencias_PagosSEPA
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
 Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:iso:std:iso:20022:tech:xsd:pain.001.001.09")>  _
Public Class CashAccountType2Choice
    
    Private _item As String
    
    Private _itemElementName As ItemChoiceType9
    
    Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer
    
    ''' <summary>
    ''' Exactly one element is written. The ItemElementName enum member whose name matches Cd or
    ''' Prtry picks the tag. If ItemElementName is left unset, the enum's default member decides.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Cd"),  _
     System.Xml.Serialization.XmlElementAttribute("Prtry"),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As String
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType9
        Get
            Return Me._itemElementName
        End Get
        Set
            Me._itemElementName = value
        End Set
    End Property
    
    ''' <summary>
    ''' Built on the first read and reused afterwards, because constructing an XmlSerializer for a
    ''' type is costly.
    ''' </summary>
    Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
        Get
            If (CashAccountType2Choice._serializerXml Is Nothing) Then
                CashAccountType2Choice._serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(CashAccountType2Choice))
            End If
            Return CashAccountType2Choice._serializerXml
        End Get
    End Property
End Class

End Namespace
