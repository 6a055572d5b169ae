' Wraps one IDCriterioCajaPagoPJType as an XML-serializable class in the TiposAnulacion schema
' namespace. AnulacionesCriterioCajaPagosPJType collects these into a list and writes them as
' repeated Pago elements.
Imports System.Xml.Serialization

Namespace LROE_1_X
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")>  _
Public Class AnulacionCriterioCajaPagoPJType
    
    Private _iDPago As IDCriterioCajaPagoPJType
    
    ''' <summary>
    ''' Unqualified form writes IDPago with no namespace of its own. Nothing here checks or defaults
    ''' the value, so Nothing leaves the element out on serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDPago() As IDCriterioCajaPagoPJType
        Get
            Return Me._iDPago
        End Get
        Set
            Me._iDPago = value
        End Set
    End Property
End Class
End Namespace
