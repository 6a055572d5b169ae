' Incoming fields that end an Ecopaynet transaction; every value, including PPS_Amount, is a
' String, so any numeric use needs parsing, and PPS_SHASign holds the signature sent with them.
Namespace WebLink_Comandos_InOut
<Serializable()>
Public Class xwsInputEcopaynetEndTransaction

    Public Property PPS_UserId As String
    Public Property PPS_Reference As String
    Public Property PPS_OrderType As String
    Public Property PPS_Amount As String
    Public Property PPS_Currency As String
    Public Property PPS_PayByLinkID As String
    Public Property PPS_PayByLinkURL As String
    Public Property PPS_ErrorCode As String
    Public Property PPS_ErrorDescription As String
    Public Property PPS_SHASign As String

End Class
End Namespace
