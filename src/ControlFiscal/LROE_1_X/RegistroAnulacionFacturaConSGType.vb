' Pairs the identifier of one record being cancelled with its SituacionRegistro, as an
' XML-serializable class in the TiposAnulacion schema namespace.
' RegistrosAnulacionFacturaConSGType holds a list of these. The identifier itself is an
' AnulacionIdentificadorFacturaConSGType, whose runtime item type decides between an IDFactura
' element and an AnulacionTicketBai base64 element.
Imports System.Xml.Serialization

Namespace LROE_1_X
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")>  _
Public Class RegistroAnulacionFacturaConSGType
    
    ''' <summary>
    ''' If left Nothing, no Identificador element is written. The choice between its two forms is
    ''' made inside that object, not here.
    ''' </summary>
    Private _identificador As AnulacionIdentificadorFacturaConSGType
    
    ''' <summary>
    ''' Set independently of Identificador; nothing here requires both or ties them together.
    ''' </summary>
    Private _situacionRegistro As SituacionRegistroType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Identificador() As AnulacionIdentificadorFacturaConSGType
        Get
            Return Me._identificador
        End Get
        Set
            Me._identificador = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property SituacionRegistro() As SituacionRegistroType
        Get
            Return Me._situacionRegistro
        End Get
        Set
            Me._situacionRegistro = value
        End Set
    End Property
End Class
End Namespace
