Imports BrabeRo.WebLink_Comandos_InOut

Public Class GetVersionCommand
    Inherits CapaUtil.BdpSocketCommand(Of wsInputGetVersion, wsOutputGetVersion)

    Public Overrides ReadOnly Property sID As String
        Get
            ' Command id comes from StringTable. Changing the key changes the id.
            Return StringTable.GetValue(Of String)(2045526128)
        End Get
    End Property

    ''' <summary>
    ''' The program's version, subversion and revision, and its application name.
    ''' </summary>
    Public Overrides Sub EjecutarProceso(pInputParam As wsInputGetVersion, pOutputParam As wsOutputGetVersion, pSession As CapaUtil.IBdpSocketSessionInfo)
        ' Only the first two entries of the array are read, as version and subversion.
        Dim Version() As Integer = CapaUtil.zClsAplicacion.VersionSubversion()
        pOutputParam.Version = Version(0)
        pOutputParam.Subversion = Version(1)
        ' Revision is whatever follows the "version.subversion" prefix in CadenaVersion, e.g.
        ' "5.12.3" with 5 and 12 gives ".3". A version string shorter than that prefix makes
        ' Substring throw.
        pOutputParam.Revision = CapaUtil.zClsAplicacion.CadenaVersion().Substring(String.Format("{0}.{1}", Version(0), Version(1)).Length)
        pOutputParam.Application = CapaUtil.zClsAplicacion.CadenaAplicacion()
    End Sub

    Public Overrides Function CrearObjetoSalida(sError As String) As wsOutputGetVersion
        Return New wsOutputGetVersion With {.ErrorMessage = sError}
    End Function

    Public Overrides Sub onDispose()
    End Sub
End Class
