' Wraps one IDFacturaType as an XML-serializable class in the TiposAnulacion schema namespace.
' XmlSerializer writes it as a single IDFactura child element.
Imports System.Xml.Serialization

Namespace LROE_1_X
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")>  _
Public Class AnulacionFacturaEmitidaSinSGType
    
    Private _iDFactura As IDFacturaType
    
    ''' <summary>
    ''' Unqualified form writes IDFactura with no namespace of its own. Nothing here checks or
    ''' defaults the value, so Nothing leaves the element out when the object is serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDFactura() As IDFacturaType
        Get
            Return Me._iDFactura
        End Get
        Set
            Me._iDFactura = value
        End Set
    End Property
End Class
End Namespace
