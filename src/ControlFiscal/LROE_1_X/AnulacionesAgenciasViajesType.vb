' Collects AnulacionAgenciaViajeType items and serializes them as sibling AgenciaViaje elements
' directly under the parent, with no wrapper element around the list. The class can also serve as
' a document root in the TiposAnulacion namespace.
Imports System.Collections.Generic
Imports System.Xml.Serialization

Namespace LROE_1_X
''' <summary>
''' IsNullable on the root means that serializing a Nothing instance writes the root element marked
''' xsi:nil instead of writing nothing.
''' </summary>
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd", IsNullable:=true)>  _
Public Class AnulacionesAgenciasViajesType
    
    Private _agenciaViaje As System.Collections.Generic.List(Of AnulacionAgenciaViajeType)
    
    ''' <summary>
    ''' Three items give three AgenciaViaje elements in list order. A Nothing list and an empty list
    ''' both write no AgenciaViaje elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AgenciaViaje", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property AgenciaViaje() As System.Collections.Generic.List(Of AnulacionAgenciaViajeType)
        Get
            Return Me._agenciaViaje
        End Get
        Set
            Me._agenciaViaje = value
        End Set
    End Property
End Class
End Namespace
