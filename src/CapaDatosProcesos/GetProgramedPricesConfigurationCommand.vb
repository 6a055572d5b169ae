' Answers the id "getprogpricecfglist" with the wsInputGetProgramedPricesConfiguration and
' wsOutputGetProgramedPricesConfiguration types on the RenverelSocketCommand base.
Imports System.Data.SqlClient
Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil

Public Class GetProgramedPricesConfigurationCommand
    Inherits RenverelSocketCommand(Of wsInputGetProgramedPricesConfiguration, wsOutputGetProgramedPricesConfiguration)

    Public Overrides ReadOnly Property sID As String
        Get
            Return "getprogpricecfglist"
        End Get
    End Property

End Class
