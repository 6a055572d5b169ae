' Identifies an account through a proxy in pain.001.001.09: an optional proxy type choice Tp plus
' a required Id string. XmlSerializer writes them as Tp and Id elements. A serializer for the type
' is cached after its first use.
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
Public Class ProxyAccountIdentification1
    
    Private _tp As ProxyAccountType1Choice
    
    Private _id As String
    
    Private Shared _serializerXml As System.Xml.Serialization.XmlSerializer
    
    ''' <summary>
    ''' Optional. When it is Nothing, no Tp element is written.
    ''' </summary>
    Public Property Tp() As ProxyAccountType1Choice
        Get
            Return Me._tp
        End Get
        Set
            Me._tp = value
        End Set
    End Property
    
    ''' <summary>
    ''' Validation requires 1 to 2048 characters, so an empty Id or one of 2049 characters fails.
    ''' Nothing is enforced during serialization alone.
    ''' </summary>
    <System.ComponentModel.DataAnnotations.Required(),  _
     System.ComponentModel.DataAnnotations.MinLength(1),  _
     System.ComponentModel.DataAnnotations.MaxLength(2048),  _
     System.ComponentModel.DataAnnotations.StringLength(2048, MinimumLength:=1)>  _
    Public Property Id() As String
        Get
            Return Me._id
        End Get
        Set
            Me._id = value
        End Set
    End Property
    
    ''' <summary>
    ''' Created on the first read and reused afterwards, so the costly XmlSerializer construction
    ''' happens once.
    ''' </summary>
    Private Shared ReadOnly Property Serializer() As System.Xml.Serialization.XmlSerializer
        Get
            If (ProxyAccountIdentification1._serializerXml Is Nothing) Then
                ProxyAccountIdentification1._serializerXml = New System.Xml.Serialization.XmlSerializer(GetType(ProxyAccountIdentification1))
            End If
            Return ProxyAccountIdentification1._serializerXml
        End Get
    End Property
End Class

End Namespace
