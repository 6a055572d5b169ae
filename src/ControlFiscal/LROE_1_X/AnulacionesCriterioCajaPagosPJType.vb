' Collects AnulacionCriterioCajaPagoPJType items and serializes them as sibling Pago elements
' directly under the parent, with no wrapper element. The class can also serve as a document root
' in the TiposAnulacion namespace.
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
Public Class AnulacionesCriterioCajaPagosPJType
    
    Private _pago As System.Collections.Generic.List(Of AnulacionCriterioCajaPagoPJType)
    
    ''' <summary>
    ''' Each item becomes one Pago element, written in list order. A Nothing list and an empty list
    ''' both produce no Pago elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Pago", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Pago() As System.Collections.Generic.List(Of AnulacionCriterioCajaPagoPJType)
        Get
            Return Me._pago
        End Get
        Set
            Me._pago = value
        End Set
    End Property
End Class
End Namespace
