' Holds the pain.001.001.09 proxy type choice, either a code or a proprietary value. A single
' string Item is written as a Cd or Prtry element according to ItemElementName. A serializer for
' the type is cached after first use.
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
Public Class ProxyAccountType1Choice
    
    ''' <summary>
    ''' Contiene el tipo de proxy utilizado para identificar la cuenta. La cuenta buscada está vinculada al proxy identificado
    '''             en el campo de identificación.
    ''' </summary>
    Private _item As String
    
    Private _itemElementName As ItemChoiceType10
    
    Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer
    
    ''' <summary>
    ''' XmlChoiceIdentifier links Item to ItemElementName. The enum member whose name matches Cd or
    ''' Prtry decides the tag on write and is filled in on read. If ItemElementName is left unset,
    ''' the enum's default member is used.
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
    
    ''' <summary>
    ''' Never written to the XML itself. It only records which element Item comes from or goes to.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType10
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
            If (ProxyAccountType1Choice._serializerXml Is Nothing) Then
                ProxyAccountType1Choice._serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(ProxyAccountType1Choice))
            End If
            Return ProxyAccountType1Choice._serializerXml
        End Get
    End Property
End Class

End Namespace
