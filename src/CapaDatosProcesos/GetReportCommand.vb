Imports LantaZa
Imports LantaZa.WebLink_ComandosEncriptados_InOut

''' <summary>
''' Comando que obtiene la información de un informe con paquetes multiples asociados
''' </summary>
Public Class GetReportCommand
    Inherits CapaUtil.RenverelSocketCommand(Of wsInputGetReport, wsOutputGetReport)

    ''' <summary>
    ''' Answers get.report for reports that have multiple packages associated with them.
    ''' </summary>
    Public Overrides ReadOnly Property sID As String
        Get
            Return "get.report"
        End Get
    End Property

End Class
