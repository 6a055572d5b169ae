''' <summary>
''' Binds the modify-price-list-of-profile request and reply to "WebLink_ModifyPricesListOfProfile";
''' only the identifier is overridden, so processing comes from the base.
''' </summary>
Public Class ModifyPricesListOfProfileCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.wsInputModifyPricesListOfProfile, BrabeRo.WebLink_Comandos_InOut.wsOutputModifyPricesListOfProfile)

#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            Return "WebLink_ModifyPricesListOfProfile"
        End Get
    End Property
#End Region

End Class
