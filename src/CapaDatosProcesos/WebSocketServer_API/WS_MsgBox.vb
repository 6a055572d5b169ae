Imports System.Xml.Serialization

Namespace WebSocketServer_API
   
#Region ":: ENTORNO WINDOWS FORM"


    Public Interface IWS_Traduccion

        Property ID As Decimal
        Property Texto As String
        Property Idioma As Integer

    End Interface

    ''' <summary>
    ''' Public fields are serialized by name, so renaming Titulo, Mensaje or Tipo changes the
    ''' message clients receive.
    ''' </summary>
    <Serializable()>
    Public Class WS_MsgBox
        ''' <summary>
        ''' Titulo de la ventana
        ''' </summary>
        Public Titulo As String
        ''' <summary>
        ''' Mensaje de la ventana
        ''' </summary>
        Public Mensaje As String
        ''' <summary>
        ''' Tipo de la ventana
        ''' </summary>
        Public Tipo As System.Windows.Forms.MessageBoxIcon
    End Class

#End Region
End Namespace
