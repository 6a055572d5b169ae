''' <summary>
''' Every member is Shared, so one copy of this state is seen by the whole process.
''' </summary>
Public Class AppState

#Region "Propiedades"

    Public Shared CurrentPasswordRow As CapaDatos.DsPassWords.PassWordsRow

    Public Shared UserName As String

    Private Shared securityCode As Integer

    Public Shared LastAccess As Date
    Public Shared Balance As Decimal
    Public Shared Discount As Decimal

    'Datos de los Parámetros Generales
    Private Shared generalParamsRow As CapaDatos.DsParamGenerales.ParamGeneralesRow

    Public Shared StorageAccess As Object

    Public Shared IsOnline As Boolean

    Public Shared Printer As Object

#End Region

    ''' <summary>
    ''' The general parameters (ParamGenerales, Codigo 1), read from the database on first use.
    ''' </summary>
    Public Shared ReadOnly Property GeneralParams As CapaDatos.DsParamGenerales.ParamGeneralesRow
        Get
            If generalParamsRow Is Nothing Then
                generalParamsRow = New CapaDatos.DsParamGeneralesTableAdapters.ParamGeneralesTableAdapter().GetData().FindByCodigo(1D)
            End If
            Return generalParamsRow
        End Get
    End Property

    ''' <summary>
    ''' Where the customers' points are kept. No file configures a separate points server, so they
    ''' are in this installation's own database: no server path, the active connection.
    ''' </summary>
    Public Class PointsServerInfo
        Public Function GetServerPath() As String
            Return ""
        End Function

        Public Function GetConnectionString() As String
            Return CapaUtil.zClsAplicacion.ConexionActiva.ConexSql.CadenaConexionBD()
        End Function
    End Class

    Public Shared ReadOnly PointsServer As New PointsServerInfo

    ''' <summary>
    ''' True when the process runs with administrator rights.
    ''' </summary>
    Public Shared Function IsAdmin() As Boolean
        Return New Security.Principal.WindowsPrincipal(Security.Principal.WindowsIdentity.GetCurrent()).IsInRole(Security.Principal.WindowsBuiltInRole.Administrator)
    End Function

End Class
