' Ties the identifier cxfeGetPOSSeriesList to the GetPOSSeriesList input and output types; all
' other behavior is inherited from the base.
Imports BrabeRo
Imports LantaZa
Imports CapaUtil

Public Class GetPosSeriesListCommand
    Inherits RenverelSocketCommand(Of WebLink_Comandos_InOut.xwsInputGetPOSSeriesList, WebLink_Comandos_InOut.xwsOutputGetPOSSeriesList)

    Public Overrides ReadOnly Property CommandId As String
        Get
            Return "cxfeGetPOSSeriesList"
        End Get
    End Property
End Class
