' Wraps one IDOperacionSeguroType as an XML-serializable class in the TiposAnulacion schema
' namespace. AnulacionesOperacionesSegurosType collects these into a list and writes them as
' repeated OperacionSeguro elements.
Imports System.Xml.Serialization

Namespace LROE_1_X
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")>  _
Public Class AnulacionOperacionSeguroType
    
    Private _iDOperacionSeguro As IDOperacionSeguroType
    
    ''' <summary>
    ''' Unqualified form writes IDOperacionSeguro with no namespace of its own. Nothing here checks
    ''' or defaults the value, so Nothing leaves the element out on serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDOperacionSeguro() As IDOperacionSeguroType
        Get
            Return Me._iDOperacionSeguro
        End Get
        Set
            Me._iDOperacionSeguro = value
        End Set
    End Property
End Class
End Namespace
