' Adds no members to BdpSocketCommand over the DeleteProgramedPricesConfiguration input and output
' types.
Imports LantaZa.WebLink_ComandosEncriptados_InOut
Imports CapaUtil

Public Class DeleteProgramedPricesConfigurationCommand
    Inherits BdpSocketCommand(Of wsInputDeleteProgramedPricesConfiguration, wsOutputDeleteProgramedPricesConfiguration)

End Class
