' Shows the current turn number full-screen on a chosen monitor and, when the presentation is
' enabled, plays media around it through ClsGestorPresentacion. Seleccionar must run first: it
' reads the first header row of the DsSegundaPantalla, places the form, starts the WCF host once,
' and sets colours, font scale, courtesy time and sound mode. SuTurno is the ISuTurno entry point
' and may be called off the UI thread, so it marshals to ActualizaTurno. ActualizaTurno highlights
' the number, pauses the presentation and starts TimerCortesia, whose tick calls RestituirLabel to
' restore the resting colours and resume. OnClosing releases the presentation manager and the
' host.
Option Strict On
Imports System.ServiceModel
Imports CapaUtil

Public Class FormSegundaPantalla
    Implements ISuTurno

    Public Enum enumTipoSonido
        Ninguno = -1
        SonidoUnico = 0
        Voz = 1
    End Enum
    ''' <summary>
    ''' Set in Seleccionar and dropped back to Ninguno when a sound file fails to play, so one bad
    ''' path is not retried on every turn.
    ''' </summary>
    Private mSonidoTipo As enumTipoSonido
    Private mSonidoRutaSonidoUnico As String
    Private Gestor As ClsGestorPresentacion

    ''' <summary>
    ''' Matches the signature of ActualizaTurno so Me.Invoke can call it on the UI thread.
    ''' </summary>
    Private Delegate Sub DelegadoConString(ByVal Turno As String, ByVal aux As String)
    Private actualizador As DelegadoConString
    ''' <summary>
    ''' There are two colour pairs: mTurnoColor* is used while a new turn is highlighted, and
    ''' mTurnoColor*Presentacion is the resting look; without a presentation both pairs hold the
    ''' same colours.
    ''' </summary>
    Private mTurnoColorFondo As Color
    Private mTurnoColorLetra As Color
    Private mTurnoColorFondoPresentacion As Color
    Private mTurnoColorLetraPresentacion As Color
    Private mSintetizador As clsRenverelSintetizadorSonido
    ''' <summary>
    ''' Captured from the designer font before any scaling, so each Seleccionar call scales from the
    ''' original size instead of compounding.
    ''' </summary>
    Private mTamanyoLetraTurnoBase As Single


    Private mds As DsSegundaPantalla
    Private mPresentacionActiva As Boolean
    Private SRV As WCF_ServiceHost

    ''' <summary>
    ''' Shared, so only the first instance creates it, and a log assigned beforehand is kept.
    ''' </summary>
    Private Shared mLog As ILog


    Public Sub New()
        InitializeComponent()

        actualizador = AddressOf ActualizaTurno
        mTamanyoLetraTurnoBase = LabelSuTurno.Font.SizeInPoints

        mSintetizador = New clsRenverelSintetizadorSonido

        'Ponemos las propiedades por defecto
        mPresentacionActiva = False


        mSonidoTipo = enumTipoSonido.Ninguno
        mSonidoRutaSonidoUnico = ""

        'Log solo se inicializa de forma estatica una vez inicializada el log estatico, 
        'tiene preferencia el log que ponga el programador externamente
        If mLog Is Nothing Then
            mLog = New LogEnFichero(My.Application.Info.DirectoryPath & "\LogSuTurno", "SuTurno", Date.Today.ToString("yyMMdd"))
        End If
    End Sub
    Public ReadOnly Property IniciadoConLog() As Boolean
        Get
            Return mLog.Activo
        End Get
    End Property

    ''' <summary>
    ''' Must run on the UI thread; other threads reach it through SuTurno.
    ''' </summary>
    Private Sub ActualizaTurno(ByVal Turno As String, ByVal aux As String)
        mLog.AnyadirMensaje(String.Format("Recibido actualización de turno->  '{0}'. Presentacion activa->{1}", Turno, mPresentacionActiva))


        Try
            LabelSuTurno.SuspendLayout()
            LabelSuTurno.Text = Turno
            ' Seleccionar reads this setting to show the last turn before any new one arrives.
            My.Settings.UltimoTurno = Turno
            If mPresentacionActiva Then
                ' Disabling and re-enabling restarts the interval, so a turn that arrives during
                ' the courtesy period gets the full time again.
                TimerCortesia.Enabled = False
                LabelSuTurno.BackColor = mTurnoColorFondo
                LabelSuTurno.ForeColor = mTurnoColorLetra
                LabelSuTurno.Size = Me.Size ''Avisamos al label que debe ajustarse al maximo espacio disponible

                ' Gestor is created in Seleccionar whenever mPresentacionActiva is True, so it
                ' exists here.
                Gestor.Pausa()
                TimerCortesia.Enabled = True
            End If
            LabelSuTurno.ResumeLayout()

        Catch ex As Exception
            mLog.AnyadirMensaje("Excepcion al actualizar LABEL de turno" & ex.ToString & vbCrLf & ex.StackTrace)
        End Try


        Select Case mSonidoTipo
            Case enumTipoSonido.Voz
                Try
                    ' Leading zeros are removed so the number is spoken naturally, e.g. "007"
                    ' becomes "7"; an all-zero turn "000" trims to "" and PadLeft restores "0".
                    mSintetizador.Sintetiza(Turno.TrimStart("0"c).PadLeft(1, "0"c))
                Catch ex As Exception
                    mLog.AnyadirMensaje(String.Format("Excepción al reproducir sintetizar({0}) turno {1} --> {2}", mSintetizador.Voz, Turno, vbCrLf & ex.ToString & vbCrLf & ex.StackTrace))
                End Try
            Case enumTipoSonido.SonidoUnico
                Try
                    My.Computer.Audio.Play(mSonidoRutaSonidoUnico)
                Catch ex As Exception
                    mLog.AnyadirMensaje("Excepcion al reproducir el audio My.Computer.Audio.Play(" & mSonidoRutaSonidoUnico & ")" & vbCrLf & ex.ToString & ex.StackTrace)
                    mSonidoTipo = enumTipoSonido.Ninguno
                End Try
        End Select

    End Sub

    ''' <summary>
    ''' Comienza todos los parametros de configuración de la aplicación y la muestra
    ''' </summary>
    ''' <param name="ds"></param>
    ''' <returns>Cadena vacía si esta todo correcto, si hay un error devuelve un mensaje de error</returns>
    ''' <remarks></remarks>
    Public Function Seleccionar(ByVal ds As DsSegundaPantalla) As String
        ' Every exit path, including the early error return, calls ResumeLayout to balance this.
        Me.SuspendLayout()

        'Colocar la pantalla
        Me.WindowState = FormWindowState.Normal
        Me.StartPosition = FormStartPosition.Manual

        mds = ds

        ' Needs at least one header row, and only the first row is read.
        With CType(mds.SegundaPantallaCabecera.Rows(0), DsSegundaPantalla.SegundaPantallaCabeceraRow)
            Dim pantalla As Screen
            Try
                ' IdPantalla counts from 1; an index past the last monitor, e.g. 3 on a
                ' two-monitor system, throws and falls back to the first screen.
                pantalla = System.Windows.Forms.Screen.AllScreens(.IdPantalla - 1)
            Catch ex As Exception
                pantalla = System.Windows.Forms.Screen.AllScreens(0)
            End Try

            Me.Left = pantalla.Bounds.Left
            Me.Top = pantalla.Bounds.Top
            Me.MinimumSize = pantalla.Bounds.Size ' Esto es para que no pueda hacer maximize en la segunda pantalla


            'Mostramos el último turno sacado
            Me.LabelSuTurno.Text = My.Settings.UltimoTurno

            ' The host is built only on the first successful call; later calls reuse it and ignore
            ' any change to IP_Propia or Puerto.
            If SRV Is Nothing Then
                ' The form is registered on the host type before the server starts.
                SuTurnoService_Host.FrmSegundaPantalla = Me

                Dim SF As New SuTurnoFactory(.IP_Propia, .Puerto)
                SRV = SF.GetServer(Of SuTurnoService_Host)()
                Dim res As String = SRV.ArrancarThread
                ' A non-empty result is the error text; the host is discarded so a later call can
                ' retry, and the form is not shown.
                If res <> "" Then
                    SRV.Dispose()
                    SRV = Nothing
                    Me.ResumeLayout()
                    Return res
                End If

            End If

            Me.Icon = My.Resources.suturno
            Me.Text = ""

            mPresentacionActiva = .PresentacionActiva
            If mPresentacionActiva = True Then
                PictureBox1.BackColor = ColorTranslator.FromWin32(.PresentacionColorFondo)
                'Iniciarlizamos el gestor de presentación
                If Gestor Is Nothing = False Then
                    Gestor.Dispose()
                End If
                Gestor = New ClsGestorPresentacion(AxWindowsMediaPlayer1, PictureBox1, mds, mLog)
                Gestor.IniciarPresentacion()

                mTurnoColorFondoPresentacion = ColorTranslator.FromWin32(.PresentacionColorFondoTurno)
                mTurnoColorLetraPresentacion = ColorTranslator.FromWin32(.PresentacionColorLetraTurno)
                mTurnoColorFondo = ColorTranslator.FromWin32(.TurnoColorFondo)
                mTurnoColorLetra = ColorTranslator.FromWin32(.TurnoColorLetra)
                ' Seconds to milliseconds, e.g. 5 gives 5000.
                TimerCortesia.Interval = .PresentacionTiempoCortesiaSegundos * 1000
                ' Scales the designer size by a factor, e.g. 100 pt with 1.5 gives 150 pt.
                LabelSuTurno.Font = New Font(LabelSuTurno.Font.FontFamily, mTamanyoLetraTurnoBase * .PresentacionTamanyoTurno, LabelSuTurno.Font.Style)

            Else
                AxWindowsMediaPlayer1.Visible = False
                PictureBox1.Visible = False

                mTurnoColorFondo = ColorTranslator.FromWin32(.TurnoColorFondo)
                mTurnoColorLetra = ColorTranslator.FromWin32(.TurnoColorLetra)
                ' With equal pairs, a new turn changes only the text, not the colours.
                mTurnoColorFondoPresentacion = mTurnoColorFondo
                mTurnoColorLetraPresentacion = mTurnoColorLetra
                LabelSuTurno.Size = Me.Size
            End If

            LabelSuTurno.BringToFront()

            ' The label starts in the resting state, with no courtesy period running.
            TimerCortesia.Enabled = False
            LabelSuTurno.BackColor = mTurnoColorFondoPresentacion
            LabelSuTurno.ForeColor = mTurnoColorLetraPresentacion

            'Nos guardamos la pista de audio si la hay
            mSonidoTipo = enumTipoSonido.Ninguno
            mSonidoRutaSonidoUnico = ""
            mSintetizador.Voz = ""

            ' A voice row with Index above 0 selects speech with that voice name; Index 0 with a
            ' non-empty strIdSonidoOVoz selects that single sound file; no row, or neither case,
            ' leaves Ninguno.
            Dim Voz As DsSegundaPantalla.VocesRow = ds.Voces.FindByIndex(.IndexVozDelTurno)
            If Voz Is Nothing = False AndAlso Voz.Index > 0 Then
                mSonidoTipo = enumTipoSonido.Voz
                mSintetizador.Voz = Voz.Nombre
            Else
                If Voz Is Nothing = False AndAlso Voz.Index = 0 AndAlso Voz.strIdSonidoOVoz <> "" Then
                    mSonidoTipo = enumTipoSonido.SonidoUnico
                    mSonidoRutaSonidoUnico = Voz.strIdSonidoOVoz
                End If
            End If

        End With

        Me.ResumeLayout()

        mLog.AnyadirMensaje("Mostrando formulario su turno")
        Me.Show()

        Return ""
    End Function


    ''' <summary>
    ''' If the server was never started, SRV is Nothing, and the resulting exception is caught and
    ''' logged.
    ''' </summary>
    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnClosing(e)
        mLog.AnyadirMensaje("Turno FormClosing")
        If Gestor Is Nothing = False Then
            Gestor.Dispose()
        End If
        Try
            SRV.DetenerThread()
            SRV.Dispose()
            SuTurnoService_Host.FrmSegundaPantalla = Nothing

        Catch ex As Exception
            mLog.AnyadirMensaje("Excepcion parando servicio")
        End Try

        ' The log is shared, so this affects every instance.
        mLog.Desactivar()
    End Sub

    Public Sub SuTurno(ByVal turno As String, ByVal Aux As String) Implements ISuTurno.SuTurno
        If Me.InvokeRequired Then
            mLog.AnyadirMensaje("ActualizarTurno Invocando ")
            ' Invoke blocks the calling thread until ActualizaTurno has finished on the UI thread.
            Me.Invoke(actualizador, turno, Aux)
        Else
            mLog.AnyadirMensaje("ActualizarTurno Sin Invocar")
            ActualizaTurno(turno, Aux)
        End If
    End Sub

    ''' <summary>
    ''' Acts as a one-shot, because RestituirLabel disables the timer first.
    ''' </summary>
    Private Sub TimerCortesia_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerCortesia.Tick
        mLog.AnyadirMensaje("Timercortesia- TICK")
        RestituirLabel()
    End Sub

    ''' <summary>
    ''' The timer is only started while the presentation is active, so Gestor exists when the tick
    ''' calls this.
    ''' </summary>
    Public Sub RestituirLabel()
        TimerCortesia.Enabled = False
        mLog.AnyadirMensaje("RestituirLabel")
        LabelSuTurno.BackColor = mTurnoColorFondoPresentacion
        LabelSuTurno.ForeColor = mTurnoColorLetraPresentacion
        Gestor.Reanudar()
        LabelSuTurno.ReestablecerSize()
    End Sub

End Class
