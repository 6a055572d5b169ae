' Request and reply asking whether one article is inventoriable, answered with a Boolean and error
' text.
Namespace WebLink_Comandos_InOut

    <Serializable>
    Public Class wsInputIsItemInventariable
        Public Property Article As Long
    End Class

    <Serializable>
    Public Class wsOutputIsItemInventariable
        Public Property Inventariable As Boolean
        Public Property ErrorMessage As String
    End Class
End Namespace
