' Builds an ordered list of prerequisite checks chosen by InstaladorConfig flags, runs it in two
' passes and relays the checks' events to one subscriber. RealizarCheck evaluates the checks and
' sets the summary flags. RealizarInstalacion then runs the action of each check that was left
' failed with an action available. It reads the state the check pass left, so the calls must come
' in that order. Question events carry their answer ByRef back to the check that raised them.
Imports BelsaNor
Imports Enumeraciones

Public Class ComprobarPrerequisitos

    ''' <summary>
    ''' Numero is the check's position in CheckList in both passes; InstalacionIntentada is False
    ''' from RealizarCheck and True from RealizarInstalacion.
    ''' </summary>
    Public Event CheckRealizado(Numero As Integer, Comprobacion As CheckBase, InstalacionIntentada As Boolean)

    Public CheckList As New List(Of CheckBase)

    Public PruebaSuperada As Boolean
    ''' <summary>
    ''' After RealizarCheck, True only when some check failed and every failed check that was
    ''' reached offers an action; it is forced to False when everything passed, since there is
    ''' nothing to install.
    ''' </summary>
    Public PuedoInstalar As Boolean
    Public FalloCriticoInicial As Boolean
    Public FalloUsuarioAdmin As Boolean

    ' El general
    ' ---------------------------
    Public Event InfoInicioInstalacion(ByVal LineaInfo1 As String, ByVal LineaInfo2 As String)
    Public Event InfoFinalInstalacion(ByVal MensajeError As String)
    ' Los eventos
    ' ----------------------
    Public Event ConsultarSobreProcesosInternos(ByVal Lista As List(Of String), ByRef R As DialogResult)
    ''' <summary>
    ''' ByRef lets the interface handler write its choice back; the relay below forwards the same
    ''' reference, so the check raising it reads the value the handler set.
    ''' </summary>
    Public Event ElegirMotorSQL(ByRef Version As Integer, Tipo As PantallaSelectorMotorSQL)
    Public Event ConsultarSobreSmartScreen(ByRef R As DialogResult)

    ''' <summary>
    ''' The order of the _AddElemento calls is the order in which checks run and are reported.
    ''' Nothing clears CheckList, so each call appends another full set of checks and handlers.
    ''' </summary>
    Public Sub Inicializar()

        ' An administrator or critical failure ends the check loop, so position here decides which
        ' later checks still run.
        _AddElemento(New CheckUsuarioAdmin())

        ' Check sin reinicios pendientes de Windows
        _AddElemento(New CheckSinReiniciosPendientesWindows())

        ' Prerequisitos instalación RenverelSoftware

        ' WINDOWS 10 Mínimo
        ' -------------------------
        If InstaladorConfig.PrerequisitoWin10Minimo Then
            _AddElemento(New CheckSO_MinimoWin10())
        End If

        ' Windows 7 y posteriores
        ' -----------------------
        If InstaladorConfig.PrerequisitoWin7Minimo Then
            _AddElemento(New CheckSO_MinimoWin7())
        End If

        ' Windows 7 SP1 y posteriores
        ' -----------------------
        If InstaladorConfig.PrerequisitoWin7SP1Minimo Then
            _AddElemento(New CheckSO_MinimoWin7_ServicePack1())
        End If

        ' SQL SERVER EXPRESS
        ' ---------------------------

        ' Version SQL Server EXPRESS mínima (2012 <= SQLVERSION < 2019) para versiones <= 2020.0.20
        If InstaladorConfig.PrerequisitoSQL_TPV_VersionesIncompatibles Then
            _AddElemento(New CheckSQL_TPV_VersionesIncompatibles())
        End If

        ' Chequear WMI (para prerrequisitos SQL)
        '--------------------------------------------------------------------------------------
        _AddElemento(New CheckWMI())

        ' Filtro SmartScreen
        _AddElemento(New CheckFiltroSmartScreen())

        ' Check Net Framework 3.5 (para instalador/Settings-RENVEREL)
        ' ---------------------------------------------------------
        If InstaladorConfig.PrerequisitoNetFramework35 Then
            _AddElemento(New CheckNET_Framework35())
        End If

        ' Check Net Framework (para instalador/Settings-RENVEREL)
        ' --------------------------------------------------
        If InstaladorConfig.PrerequisitoNetFramework47 Then
            _AddElemento(New CheckNET_Framework47())
        End If

        If InstaladorConfig.PrerequisitoNetFramework472 Then
            _AddElemento(New CheckNET_Framework472())
        End If

        If InstaladorConfig.PrerequisitoNetNetCore Then
            _AddElemento(New CheckNET_NetCore())
        End If

        ' Check SQLSERVER TPV XP
        ' --------------------------------------------------
        If InstaladorConfig.PrerequisitoSQL_TpvXP Then
            _AddElemento(New CheckSQL_TpvXP())
        End If

        ' Check SQL EXPRESS 2012
        ' ---------------------------
        If InstaladorConfig.PrerequisitoSQL_TpvWin7 Then
            _AddElemento(New CheckSQL_TpvWin7())
        End If

        ' Check SQL EXPRESS SOLO PERMITIDA SQLEXPRESS 2019
        ' ---------------------------
        If InstaladorConfig.PrerequisitoSQL_TpvWin10 Then
            _AddElemento(New CheckSQL_TpvWin10())
        End If

        ' Check sql SERVER 2012 para instalaciones de HOTEL donde SOLAMENTE se instala SQLEXPRESS 2012
        ' Prerequisito sqlexpress
        If InstaladorConfig.PrerequisitoSQL_Hotel Then
            _AddElemento(New CheckSQL_Hotel())
        End If

        ' Check Firewall
        ' --------------------------------------------
        _AddElemento(New CheckFirewall())

        ' Check Crystal Report
        ' --------------------
        If InstaladorConfig.PrerequisitoCrystal Then
            _AddElemento(New CheckCrystalReports())
        End If

        ' Check Crystal Report SAP
        ' --------------------------
        If InstaladorConfig.PrerequisitoCrystalSAP Then
            _AddElemento(New CheckCrystalReportsSAP())
        End If

        ' Check cerrado de procesos necesario
        ' ------------------------------------
        _AddElemento(New CheckProcesosInternos())

    End Sub


    ''' <summary>
    ''' Runs each check in list order and folds the results into the four public flags, which are
    ''' reset first so a repeated run starts clean.
    ''' </summary>
    Public Sub RealizarCheck()
        Dim i As Integer

        ' Bucle de check de prerequisitos necesarios
        ' ------------------------------------
        '
        PruebaSuperada = True
        PuedoInstalar = True
        FalloCriticoInicial = False
        FalloUsuarioAdmin = False

        For Each C As CheckBase In CheckList
            C.RealizarCheck()
            '
            If Not C.PruebaSuperada Then
                PruebaSuperada = False
                If C.Tipo = TipoCheck.Critico Then
                    FalloCriticoInicial = True
                End If
                If C.Tipo = TipoCheck.Administrador Then
                    FalloUsuarioAdmin = True
                End If
                '
                C.ComprobarSiAccionDisponible()
                If Not C.TieneAccionDisponible Then
                    PuedoInstalar = False
                End If
                '
                If C.Tipo = TipoCheck.Administrador OrElse C.Tipo = TipoCheck.Critico Then
                    RaiseEvent CheckRealizado(i, C, False)
                    Exit For
                End If
            End If
            '
            RaiseEvent CheckRealizado(i, C, False)
            i += 1
        Next
        '
        If PruebaSuperada Then
            PuedoInstalar = False
        End If

    End Sub

    Public Sub RealizarInstalacion()
        Dim i As Integer

        ' Bucle de instalación de prerequisitos NO CUMPLIDOS (profundiza en cada uno de ellos)
        ' ------------------------------------
        '
        PruebaSuperada = True
        PuedoInstalar = True
        FalloCriticoInicial = False
        '
        For Each C As CheckBase In CheckList
            ' A check is installed only if the check pass left it failed with an action; i still
            ' advances for skipped checks so Numero matches the CheckList position.
            If Not C.PruebaSuperada AndAlso C.TieneAccionDisponible Then ' No superada y con acción disponible

                ' Any action returning False, such as a SQL install that needs a reboot, leaves
                ' PruebaSuperada False for the whole pass.
                If Not C.RealizarAccionAsociada() Then
                    PruebaSuperada = False
                End If
                '
                RaiseEvent CheckRealizado(i, C, True)
            End If
            '
            i += 1
        Next
        '
        If PruebaSuperada Then
            PuedoInstalar = False
        End If
    End Sub


    ''' <summary>
    ''' Every check's five events are wired to the private relays, so subscribers of this class hear
    ''' events from all checks without subscribing to each one.
    ''' </summary>
    Private Sub _AddElemento(ByVal Elemento As CheckBase)
        CheckList.Add(Elemento)
        '
        AddHandler Elemento.InfoInicioInstalacion, AddressOf _EventoCapturado_InfoInicioInstalacion
        AddHandler Elemento.InfoFinalInstalacion, AddressOf _EventoCapturado_InfoFinalInstalacion
        '
        AddHandler Elemento.ConsultarSobreProcesosInternos, AddressOf _EventoCapturado_ConsultarSobreProcesosInternos
        AddHandler Elemento.ElegirMotorSQL, AddressOf _EventoCapturado_ElegirMotorSQL
        '
        AddHandler Elemento.ConsultarSobreSmartScreen, AddressOf _EventoCapturado_ConsultarSobreSmartScreen
    End Sub

    ' Eventos Informativos
    ' ----------------------
    Private Sub _EventoCapturado_InfoInicioInstalacion(ByVal LineaInfo1 As String, ByVal LineaInfo2 As String)
        RaiseEvent InfoInicioInstalacion(LineaInfo1, LineaInfo2)
    End Sub

    Private Sub _EventoCapturado_InfoFinalInstalacion(ByVal MensajeError As String)
        RaiseEvent InfoFinalInstalacion(MensajeError)
    End Sub

    ' Eventos bidireccionales, para recoger la respuesta del interfaz
    ' ----------------------
    Private Sub _EventoCapturado_ConsultarSobreProcesosInternos(ByVal Lista As List(Of String), ByRef R As DialogResult)
        RaiseEvent ConsultarSobreProcesosInternos(Lista, R)
    End Sub

    Private Sub _EventoCapturado_ElegirMotorSQL(ByRef Version As Integer, Tipo As PantallaSelectorMotorSQL)
        RaiseEvent ElegirMotorSQL(Version, Tipo)
    End Sub

    ''' <summary>
    ''' Forwards the reference unchanged; if no handler is attached, R keeps the value the check set
    ''' before raising, which CheckFiltroSmartScreen initializes to Yes.
    ''' </summary>
    Private Sub _EventoCapturado_ConsultarSobreSmartScreen(ByRef R As DialogResult)
        RaiseEvent ConsultarSobreSmartScreen(R)
    End Sub

End Class
