' Ties the identifier cxfeCancelMultichannelOrder to the CancelMultichannelOrder input and output
' types; all other behavior comes from the generic base class.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class CancelMultichannelOrderCommand2
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputCancelMultichannelOrder, WebLink_Comandos_InOut.xwsOutputCancelMultichannelOrder)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeCancelMultichannelOrder"
        End Get
    End Property
End Class
