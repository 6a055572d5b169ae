' Schema types that the files name in this namespace but do not hold: written from the same
' schema's classes in the other TicketBAI namespaces of this project and from their callers.
Namespace ticketBai_v1_1

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ticketbai.eus")>
Public Class EntidadDesarrolladoraType

    Private _item As Object

    ''' <summary>
    ''' The developer is given by NIF (a String) or by IDOtro, as the recipient is.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("IDOtro", GetType(IDOtro), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),
     System.Xml.Serialization.XmlElementAttribute("NIF", GetType(String), Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>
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
