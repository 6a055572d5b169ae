' Adds no members to BdpSocketCommand over the UpdateProgramedPricesConfiguration input and output
' types.
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil

Public Class UpdateProgramedPricesConfigurationCommand
    Inherits BdpSocketCommand(Of wsInputUpdateProgramedPricesConfiguration, wsOutputUpdateProgramedPricesConfiguration)

End Class
