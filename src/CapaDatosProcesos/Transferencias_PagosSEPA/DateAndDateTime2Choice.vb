' Represents the pain.001.001.09 choice between a date and a date-time. A single Date value is
' written as either a Dt or a DtTm element, chosen by ItemElementName. A serializer for the type
' is cached after first use.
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
Public Class DateAndDateTime2Choice
    
    Private _item As Date
    
    Private _itemElementName As ItemChoiceType7
    
    Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer
    
    ''' <summary>
    ''' With Dt the value is written in xs:date form and its time part is dropped, so a value at
    ''' 10:30 loses the time. With DtTm the full date and time are written. ItemElementName selects
    ''' which form applies.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Dt", DataType:="date"),  _
     System.Xml.Serialization.XmlElementAttribute("DtTm"),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As Date
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType7
        Get
            Return Me._itemElementName
        End Get
        Set
            Me._itemElementName = value
        End Set
    End Property
    
    ''' <summary>
    ''' Built once on the first read, then reused.
    ''' </summary>
    Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
        Get
            If (DateAndDateTime2Choice._serializerXml Is Nothing) Then
                DateAndDateTime2Choice._serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(DateAndDateTime2Choice))
            End If
            Return DateAndDateTime2Choice._serializerXml
        End Get
    End Property
End Class

End Namespace
