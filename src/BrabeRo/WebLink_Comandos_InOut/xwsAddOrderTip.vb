' Request and reply for a tip Amount on the order located by an OrderIdentifier; the reply carries
' only error text.
Namespace WebLink_Comandos_InOut
    <Serializable>
    Public Class xwsInputAddOrderTip
        Public Property OrderIdentifier As OrderIdentifier
        Public Property Amount As Decimal
        Public Property AddTip As Boolean
    End Class

    <Serializable>
    Public Class xwsOutputAddOrderTip
        Public Property ErrorMessage As String
    End Class

End Namespace
