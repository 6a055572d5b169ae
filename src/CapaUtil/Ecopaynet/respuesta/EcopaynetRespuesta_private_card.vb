' Serializable holder of six string properties for card read data, stored as given.
Namespace Ecopaynet.respuesta
<Serializable()>
Public Class EcopaynetRespuesta_private_card

    Public Property card_bin As String

    Public Property track_1 As String

    Public Property track_2 As String

    Public Property service_code As String

    Public Property reading_type As String

    ''' <summary>
    ''' decimal_id is kept as a string, so no numeric conversion or check happens here.
    ''' </summary>
    Public Property decimal_id As String

End Class
End Namespace
