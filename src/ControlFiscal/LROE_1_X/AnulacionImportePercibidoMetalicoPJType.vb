' Wraps one IDImportePercibidoMetalicoPJType as an XML-serializable class in the TiposAnulacion
' schema namespace. AnulacionesImportesPercibidosMetalicoPJType collects these into a list and
' writes them as repeated ImportePercibidoMetalico elements.
Imports System.Xml.Serialization

Namespace LROE_1_X
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")>  _
Public Class AnulacionImportePercibidoMetalicoPJType
    
    Private _iDImportePercibidoMetalico As IDImportePercibidoMetalicoPJType
    
    ''' <summary>
    ''' Unqualified form writes IDImportePercibidoMetalico with no namespace of its own. Nothing
    ''' here checks or defaults the value, so Nothing leaves the element out on serialization.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property IDImportePercibidoMetalico() As IDImportePercibidoMetalicoPJType
        Get
            Return Me._iDImportePercibidoMetalico
        End Get
        Set
            Me._iDImportePercibidoMetalico = value
        End Set
    End Property
End Class
End Namespace
