' Ties the identifier cxfeCreateMultichannelOrder to the CreateMultichannelOrder input and output
' types; all other behavior comes from RenverelSocketCommand.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class CreateMultichannelOrderCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputCreateMultichannelOrder, WebLink_Comandos_InOut.xwsOutputCreateMultichannelOrder)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeCreateMultichannelOrder"
        End Get
    End Property
End Class
