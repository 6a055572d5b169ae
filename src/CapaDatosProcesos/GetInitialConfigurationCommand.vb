''' <summary>
''' Request and reply types come from LantaZa rather than BrabeRo like the other
''' handlers.
''' </summary>
Public Class GetInitialConfigurationCommand
    Inherits CapaUtil.BdpSocketCommand(Of LantaZa.WebLink_ComandosEncriptados_InOut.wsInputGetInitialConfiguration, LantaZa.WebLink_ComandosEncriptados_InOut.wsOutputGetInitialConfiguration)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            ' The name comes from the enumeration member's text, so renaming that member changes
            ' the command name.
            Return BrabeRo.cWebLink.Accion.ObtenerCpfgIni.ToString
        End Get
    End Property
#End Region

End Class
