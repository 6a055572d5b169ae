Imports BrabeRo
Imports LantaZa
Imports CapaUtil

''' <summary>
''' Derives from the async base, not RenverelSocketCommand; the identifier keeps the PayTef name.
''' </summary>
Public Class PaymentStartTransactionCommand
    Inherits RenverelAsyncSocketCommand(Of WebLink_Comandos_InOut.xwsInputPaymentStartTransaction, WebLink_Comandos_InOut.xwsOutputPaymentStartTransaction)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfePayTefStartTransaction"
        End Get
    End Property
End Class
