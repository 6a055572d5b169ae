Public Class ShiftManager
    Private configSuTurno As CapaDatos.DsConfigSuTurno.Config_SuTurnoRow
    Private suTurno As CapaDatosProcesos.ISuTurno
    ''' <summary>
    ''' A compile-time constant of three; it cannot be changed from configuration.
    ''' </summary>
    Private Const usbBoxSuTurnoNumSignosUsbBox As Integer = 3
    Private contadorSignos As Integer
    Private tieneUserCtrlProgresoDibujoComunicacion As Boolean
    Private estiloLuces As Integer

    Public ReadOnly Property IsShiftOpen As Boolean
    Public ReadOnly Property IsShiftClosed As Boolean

    ''' <summary>
    ''' The terminal's turn-number profile (Config_SuTurno; 0 = none) and, when it names the
    ''' second screen's address, the client of its turn service (net.tcp, as the screen hosts it).
    ''' </summary>
    Public Sub New(ByVal perfil As Decimal)
        If perfil <= 0 Then Exit Sub
        Dim tabla As New CapaDatos.DsConfigSuTurno.Config_SuTurnoDataTable
        Dim ta As New CapaUtil.zTableAdapter
        ta.MostrarMensajesError = False
        ta.FillConParametros(tabla, "*", "Config_SuTurno", "Perfil = @Perfil",
                             New List(Of SqlClient.SqlParameter) From {New SqlClient.SqlParameter("@Perfil", perfil)})
        If tabla.Rows.Count = 0 Then Exit Sub
        configSuTurno = tabla(0)
        If configSuTurno.IsNull("IP") OrElse configSuTurno.IP.Trim() = "" OrElse configSuTurno.IsNull("Puerto") Then Exit Sub
        Try
            Dim factoria As New CapaUtil.WCF_ServiceFactory(Of ISuTurno)()
            factoria.sProtocol = "net.tcp"
            factoria.sIP = configSuTurno.IP.Trim()
            factoria.Port = CInt(configSuTurno.Puerto)
            factoria.sSubdir = ""
            Dim enlace As New System.ServiceModel.NetTcpBinding()
            enlace.Security.Mode = System.ServiceModel.SecurityMode.None
            factoria.Binding = enlace
            factoria.EnableMetadataPublishing = False
            suTurno = factoria.GetClient()
        Catch ex As Exception
            ' Without the second screen the till works on; no turn is shown.
            suTurno = Nothing
        End Try
    End Sub
End Class
