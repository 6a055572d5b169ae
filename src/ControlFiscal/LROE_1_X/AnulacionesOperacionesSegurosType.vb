' Collects AnulacionOperacionSeguroType items and serializes them as sibling OperacionSeguro
' elements directly under the parent, with no wrapper element around the list. The class can also
' serve as a document root in the TiposAnulacion namespace.
Imports System.Collections.Generic
Imports System.Xml.Serialization

Namespace LROE_1_X
''' <summary>
''' IsNullable on the root means that serializing a Nothing instance writes the root element marked
''' xsi:nil.
''' </summary>
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=true)>  _
Public Class AnulacionesOperacionesSegurosType
    
    Private _operacionSeguro As System.Collections.Generic.List(Of AnulacionOperacionSeguroType)
    
    ''' <summary>
    ''' Each item becomes one OperacionSeguro element, written in list order. A Nothing list and an
    ''' empty list both produce no OperacionSeguro elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("OperacionSeguro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property OperacionSeguro() As System.Collections.Generic.List(Of AnulacionOperacionSeguroType)
        Get
            Return Me._operacionSeguro
        End Get
        Set
            Me._operacionSeguro = value
        End Set
    End Property
End Class
End Namespace
