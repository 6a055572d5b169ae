' Ties the identifier cxfeInvoiceOrder to the InvoiceOrder input and output types; all other
' behavior is inherited from RenverelSocketCommand.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class InvoiceOrderCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputInvoiceOrder, WebLink_Comandos_InOut.xwsOutputInvoiceOrder)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeInvoiceOrder"
        End Get
    End Property

End Class
