' Declares a one-string callback type, fields for such a callback and a logger, and a nested
' amount-and-transaction-id type.
Imports Microsoft.VisualBasic.ApplicationServices

Public Class PaymentTerminalForm
    ''' <summary>
    ''' Accepts any Sub taking one String parameter, per the delegate below.
    ''' </summary>
    Private logHandler As MessageHandler
    Private logger As CapaUtil.ILog

    Public Delegate Sub MessageHandler(message As String)

    Public Class PaymentRecord
        Private amount As Double
        Private transactionId As String
    End Class
End Class
