' A serializable translation entry: a text with its numeric id and language, as IWS_Traduccion
' describes.
Namespace WebSocketServer_API
<Serializable>
Public Class WS_Traduccion
    Implements IWS_Traduccion

    Public Property ID As Decimal Implements IWS_Traduccion.ID
    Public Property Idioma As Integer Implements IWS_Traduccion.Idioma
    Public Property Texto As String Implements IWS_Traduccion.Texto

End Class
End Namespace
