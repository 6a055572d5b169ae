Imports CapaUtil.ClsCifradoCesar


Public Module RuntimeState
    ''' <summary>
    ''' These module fields exist once per process and are shared by the whole application.
    ''' </summary>
    Private terminal As VendingTerminal
    Private isInitialized As Boolean
    Private cardForm As PrepaidCardForm
    Private isCardFormOpen As Boolean
    Private WithEvents watchdogTimer As Timers.Timer

    ''' <summary>
    ''' The program's start: the application's paths and version, the connection of the connection
    ''' files (the active one), then this machine's vending terminal (zClsAplicacion's terminal)
    ''' with its set-up. Returns "" or the reason the terminal can't start.
    ''' </summary>
    Public Function Iniciar() As String
        CapaUtil.zClsAplicacion.Rutas.Inicializar()
        If CapaUtil.zClsAplicacion.Rutas.ErroresInicializacion() <> "" Then Return CapaUtil.zClsAplicacion.Rutas.ErroresInicializacion()
        Return Arrancar()
    End Function

    ''' <summary>
    ''' The start behind the install-path check: the version, the active connection and the terminal.
    ''' </summary>
    Public Function Arrancar() As String
        Dim Version As Version = GetType(RuntimeState).Assembly.GetName().Version
        CapaUtil.zClsAplicacion.InicializarVariables(Version.Major, Version.Minor, "", 2, Date.Today)
        Dim Falta As String = CapaUtil.zClsAplicacion.Rutas.Inicializar_ConEmpresaYVersion()
        If Falta <> "" Then Return Falta

        Dim Fila As CapaUtil.DsConexionesRemotas.ConexionesRemotasRow = New CapaUtil.clsFicherosConexion(True, False).ConexionActivaRecuperar()
        If Fila Is Nothing Then Return "NO HAY CONEXIÓN ACTIVA CONFIGURADA."
        Dim Conex As New CapaUtil.zClsAplicacion.ConexBdp(Fila)
        Dim ConexLocal As New CapaUtil.zClsAplicacion.ConexBdp
        ConexLocal.CopiarParametros(Conex)
        Dim Fallo As String = CapaUtil.zClsAplicacion.InicializarConexion(Conex, ConexLocal, False, False, False, CapaUtil.zClsAplicacion.TipoDispositivo.Completo, New CapaUtil.GestorReconexionTPV)
        If Fallo <> "" Then Return Fallo

        CapaUtil.zClsAplicacion.TerminalPorDefecto_Leer()
        terminal = New VendingTerminal(CapaUtil.zClsAplicacion.TerminalPorDefecto)
        Fallo = terminal.LoadTerminalSetup()
        isInitialized = Fallo = ""
        Return Fallo
    End Function

    ''' <summary>
    ''' The terminal Iniciar loaded (Nothing before).
    ''' </summary>
    Public Function TerminalActual() As VendingTerminal
        Return terminal
    End Function
End Module
