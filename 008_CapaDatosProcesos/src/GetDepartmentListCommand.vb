Imports BrabeRo.WebLink_Comandos_InOut

''' <summary>
''' Socket command whose id is read from StringTable at run time.
''' </summary>
Public Class GetDepartmentListCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetDepartmentList, wsOutputGetDepartmentList)

    Public Overrides ReadOnly Property sID As String
        Get
            Return StringTable.GetValue(Of String)(1683070713)
        End Get
    End Property
End Class
