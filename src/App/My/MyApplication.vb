Namespace My

    ''' <summary>
    ''' The point of sale's start: SplashScreen shows while the start-up runs, then MainMenuForm is
    ''' the main window; the run ends when it closes.
    ''' </summary>
    Partial Friend Class MyApplication

        ' The program's version (its version file is not among the files): the suite's current one,
        ' as the other programs give it.
        Private Const Version As Integer = 39
        Private Const SubVersion As Integer = 3
        Private Const Revision As String = ""
        Private Const IdDatos As Integer = 2
        Private ReadOnly FechaCompilacion As Date = #10/21/2026#

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.IsSingleInstance = False
            Me.EnableVisualStyles = True
            Me.SaveMySettingsOnExit = True
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateSplashScreen()
            Me.SplashScreen = Global.SplashScreen
        End Sub

        <Global.System.Diagnostics.DebuggerStepThroughAttribute()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.MainMenuForm
        End Sub

        ''' <summary>
        ''' What the program's classes expect before the first screen, as CapaDatosCocina's data layer starts the
        ''' kitchen: the language, the paths, the version, the company's paths,
        ''' the searches' default selector, then the connection to the server, login and database of
        ''' the TpvNetConnectionString setting (this machine by default), without WCF, and the
        ''' terminal's services. A failure is told and the run ends.
        ''' </summary>
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Global.Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Traducs.Traducs.Inicializar()
            Dim Fallo As String = Inicializar()
            If Not String.IsNullOrEmpty(Fallo) Then
                CapaUtil.zClsAplicacion.MessageBoxSinSplash(Fallo, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                HideSplashScreen()
                e.Cancel = True
            End If
        End Sub

        Private Function Inicializar() As String
            CapaUtil.zClsAplicacion.Rutas.Inicializar()
            If CapaUtil.zClsAplicacion.Rutas.ErroresInicializacion() <> "" Then
                Return CapaUtil.zClsAplicacion.Rutas.ErroresInicializacion()
            End If
            Return Conectar()
        End Function

        ''' <summary>
        ''' The start behind the paths' check: version, company paths, selector and connection, then
        ''' the terminal's socket and REST services (CapaDatosProcesos ServiceStarter, from its Config_WebLink and
        ''' Config_WebService_Servidores rows). Their errors are told and the start goes on, so the
        ''' terminal's settings screen can mend them.
        ''' </summary>
        Private Function Conectar() As String
            CapaUtil.zClsAplicacion.InicializarVariables(Version, SubVersion, Revision, IdDatos, FechaCompilacion)

            Dim Falta As String = CapaUtil.zClsAplicacion.Rutas.Inicializar_ConEmpresaYVersion
            If Falta <> "" Then Return Falta

            CapaUtil.zFormBuscador.InitSelectorPorDefecto(New CapaUtil.ClsSelectorBuscadorPorDefectoTPV(True, 2))

            Dim Servidor As New System.Data.SqlClient.SqlConnectionStringBuilder(My.MySettings.Default.TpvNetConnectionString)
            Dim ConexionDatos As New CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL(CapaUtil.zClsAplicacion.ConexBdp.ConexionSQL.EnumTipoConexionDatos.SQLBrowser, "ConexTpvNet", Servidor.DataSource, Servidor.InitialCatalog)
            ConexionDatos.Usuario = Servidor.UserID
            ConexionDatos.Password = Servidor.Password
            Dim Conex As New CapaUtil.zClsAplicacion.ConexBdp(ConexionDatos)
            Conex.DescativarWCF()

            Dim ConexLocal As New CapaUtil.zClsAplicacion.ConexBdp
            ConexLocal.CopiarParametros(Conex)
            CapaUtil.zClsAplicacion.WCF_Cliente.ForzadoSinWCF = True

            Dim Fallo As String = CapaUtil.zClsAplicacion.InicializarConexion(ConexLocal, Conex, False, False, False, CapaUtil.zClsAplicacion.TipoDispositivo.Completo, New CapaUtil.GestorReconexionTPV)
            If String.IsNullOrEmpty(Fallo) Then
                Dim Servicios As String = New CapaDatosProcesos.ServiceStarter().StartServices().Item1
                If Servicios <> "" Then CapaUtil.zClsAplicacion.MessageBoxSinSplash(Servicios, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
            End If
            Return Fallo
        End Function

    End Class

End Namespace
