' Ties the identifier cxfeAddOrderPayments to the AddOrderPayment input and output types; all
' other behavior is inherited from RenverelSocketCommand.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class AddOrderPaymentCommand2
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputAddOrderPayment, WebLink_Comandos_InOut.xwsOutputAddOrderPayment)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeAddOrderPayments"
        End Get
    End Property
End Class
