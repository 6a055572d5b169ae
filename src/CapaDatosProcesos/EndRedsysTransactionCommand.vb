' Ties the identifier cxfeRedsysEndTransaction to the Redsys end-transaction input and output
' types; everything besides the identifier is inherited.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class EndRedsysTransactionCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputRedsysEndTransaction, WebLink_Comandos_InOut.xwsOutputRedsysEndTransaction)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeRedsysEndTransaction"
        End Get
    End Property
End Class
