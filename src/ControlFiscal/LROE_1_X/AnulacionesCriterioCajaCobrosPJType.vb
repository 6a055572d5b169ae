' Collects AnulacionCriterioCajaCobroPJType items and serializes them as sibling Cobro elements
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
Public Class AnulacionesCriterioCajaCobrosPJType
    
    Private _cobro As System.Collections.Generic.List(Of AnulacionCriterioCajaCobroPJType)
    
    ''' <summary>
    ''' Each item becomes one Cobro element, written in list order. A Nothing list and an empty list
    ''' both produce no Cobro elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Cobro", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Cobro() As System.Collections.Generic.List(Of AnulacionCriterioCajaCobroPJType)
        Get
            Return Me._cobro
        End Get
        Set
            Me._cobro = value
        End Set
    End Property
End Class
End Namespace
