' Maps a header with a single IDVersionTBAI string element to and from XML in the anulacion
' namespace.
Option Strict On
Option Explicit On


Namespace Anula_ticketBai_v1_0

    ''' <summary>
    ''' The type sits in the anulacion namespace, but its element is Unqualified, so it is written
    ''' without a namespace prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ticketbai.eus/anulacion")>  _
    Public Class Cabecera
        
        ''' <summary>
        ''' Left as Nothing, XmlSerializer omits the element.
        ''' </summary>
        Private iDVersionTBAIField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property IDVersionTBAI() As String
            Get
                Return Me.iDVersionTBAIField
            End Get
            Set
                Me.iDVersionTBAIField = value
            End Set
        End Property
    End Class
    
End Namespace
