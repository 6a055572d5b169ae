' Answers the id "modifypricelist" with the wsInputModifyPricesList and wsOutputModifyPricesList
' types on the RenverelSocketCommand base.
Imports BrabeRo.WebLink_Comandos_InOut

Public Class ModifyPricesListCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputModifyPricesList, wsOutputModifyPricesList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "modifypricelist"
        End Get
    End Property

End Class
