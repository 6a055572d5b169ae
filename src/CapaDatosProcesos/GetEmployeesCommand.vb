''' <summary>
''' Declares only the command name and the request and reply types for the employee list.
''' </summary>
Public Class GetEmployeesCommand
    Inherits CapaUtil.BdpSocketCommand(Of BrabeRo.WebLink_Comandos_InOut.xwsInputGetEmployees, BrabeRo.WebLink_Comandos_InOut.xwsOutputGetEmployees)
#Region "Interface implementation"
    Public Overrides ReadOnly Property sID As String
        Get
            ' Literal command name; renaming the class does not change it.
            Return "WebLink_GetEmployees"
        End Get
    End Property

    ''' <summary>
    ''' The employees of the codes asked for (all when none), only the salespeople when asked; a
    ''' failed read answers its error.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As BrabeRo.WebLink_Comandos_InOut.xwsInputGetEmployees, pOutputParam As BrabeRo.WebLink_Comandos_InOut.xwsOutputGetEmployees, pSession As CapaUtil.IBdpSocketSessionInfo)
        Call New DocumentPrinter().ObtenerEmpleados(pInputParam.Ids, pInputParam.OnlySalespeople).FillDocuments(pOutputParam)
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As BrabeRo.WebLink_Comandos_InOut.xwsOutputGetEmployees
        Return New BrabeRo.WebLink_Comandos_InOut.xwsOutputGetEmployees With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
#End Region

End Class
