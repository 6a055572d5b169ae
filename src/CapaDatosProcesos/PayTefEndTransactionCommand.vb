' Ties the identifier cxfePayTefEndTransaction to the PayTef end-transaction input and output
' types; everything besides the identifier is inherited.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class PayTefEndTransactionCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputPayTefEndTransaction, WebLink_Comandos_InOut.xwsOutputPayTefEndTransaction)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfePayTefEndTransaction"
        End Get
    End Property
End Class
