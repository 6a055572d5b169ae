' Ties the identifier cxfeAddOrderTips to the AddOrderTip input and output types; all other
' behavior is inherited.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class AddOrderTipCommand2
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputAddOrderTip, WebLink_Comandos_InOut.xwsOutputAddOrderTip)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeAddOrderTips"
        End Get
    End Property
End Class
