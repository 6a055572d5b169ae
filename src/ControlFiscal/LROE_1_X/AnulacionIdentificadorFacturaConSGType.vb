' Holds one identifier that can take either of two forms, stored in a single Object property. The
' runtime type of the stored value decides which XML element is written.
' RegistroAnulacionFacturaConSGType uses this as its Identificador.
Imports System.Xml.Serialization

Namespace LROE_1_X
<System.Serializable>  _
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://www.batuz.eus/fitxategiak/batuz/LROE/esquemas/batuz_TiposAnulacion.xsd")>  _
Public Class AnulacionIdentificadorFacturaConSGType
    
    Private _item As Object
    
    ''' <summary>
    ''' A Byte() value is written as AnulacionTicketBai in base64, so 3 bytes become 4 characters.
    ''' An IDFacturaType value is written as IDFactura. When reading, the element name picks the
    ''' type stored. Any other type makes serialization throw InvalidOperationException, and Nothing
    ''' writes no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AnulacionTicketBai", GetType(Byte()), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="base64Binary"),  _
     System.Xml.Serialization.XmlElementAttribute("IDFactura", GetType(IDFacturaType), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property Item() As Object
        Get
            Return Me._item
        End Get
        Set
            Me._item = value
        End Set
    End Property
End Class
End Namespace
