' Serializable holder with a single string property, serial, and no logic or validation.
Namespace Ecopaynet.respuesta
<Serializable()> _
Public Class EcopaynetRespuesta_nfc_tag

    Public Property serial As String

End Class
End Namespace
