' Serializable holder of four string properties describing a signature capture; nothing is decoded
' or checked.
Namespace Ecopaynet.respuesta
<Serializable()> _
Public Class EcopaynetRespuesta_signature_capture

    Public Property type As String

    Public Property content As String

    Public Property length As String

    Public Property file_name As String

End Class
End Namespace
