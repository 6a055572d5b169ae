''' <summary>
''' A modal installer dialog runs the prerequisite checks of a ComprobarPrerequisitos instance and
''' shows one icon-and-text row per check, plus a second icon-and-text pair telling whether a remedy
''' is available. LanzarCheckGeneral shows the dialog and returns the cancel flag. On first display
''' the form runs Inicializar and RealizarCheck, and each CheckRealizado event paints one row before
''' a summary message appears. The install button calls RealizarInstalacion, during which the
''' checker raises events that open a progress window and ask questions through child dialogs, with
''' answers returned by ByRef arguments.
''' </summary>
Public Class FormCheck

    ''' <summary>
    ''' Each array has 15 slots (0 to 14), but _AddLineasControl fills only 0 to 13, so slot 14
    ''' stays Nothing and every Numero raised by CheckRealizado must lie between 0 and 13.
    ''' </summary>
    Private IcoPre(14) As PictureBox
    Private TxtPre(14) As Label

    Private IcoRec(14) As PictureBox
    Private TxtRec(14) As Label

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses below receive the checker's events.
    ''' </summary>
    Private WithEvents Prerequisitos As New ComprobarPrerequisitos

    Private _ProcesoIniciado As Boolean
    Private _ProcesoCancelado As Boolean

    ''' <summary>
    ''' This is kept in a field so that InfoFinalInstalacion can hide the window opened by
    ''' InfoInicioInstalacion.
    ''' </summary>
    Private _FormInfoConReloj As FormInfoConReloj


    ''' <summary>
    ''' The flag is reset before showing, so the result reflects only this showing; True means the
    ''' user pressed Cancel.
    ''' </summary>
    Public Function LanzarCheckGeneral(ByVal owner As Form) As Boolean
        _ProcesoCancelado = False
        Me.ShowDialog(owner)
        Return _ProcesoCancelado
    End Function
    Private Sub FormCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        _AddLineasControl()
        _ActivarBotones(False)
    End Sub

    Private Sub FormCheck_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The checks run only on the first Shown of this instance, even if the dialog is displayed
        ' again.
        If (_ProcesoIniciado) Then Return

        _ProcesoIniciado = True

        Prerequisitos.Inicializar()

        BringToFront()

        ' The check runs on the UI thread and blocks it, so pending messages are pumped first to
        ' let the form paint.
        My.Application.DoEvents()

        Prerequisitos.RealizarCheck()
        ' Only one message is chosen, in this priority order: missing admin rights, then a
        ' critical failure, then whether the missing items can be installed from the bundled
        ' resources.
        If (Not Prerequisitos.PruebaSuperada) Then
            CarpetaPrerrequisitos.Text = $"Carpeta de recursos: {InstaladorConfig.PathPrerrequisitos}"
            CarpetaPrerrequisitos.Visible = True
            If (Prerequisitos.FalloUsuarioAdmin) Then
                Dim m As String = "EL USUARIO ACTUAL DE WINDOWS NO ES ADMINISTRADOR O BIEN LA APLICACIÓN SE ESTÁ EJECUTANDO CON RESTRICCIÓN DE ACCESO." & vbNewLine & vbNewLine
                m &= "SI EL USUARIO ACTUAL DE WINDOWS ES ADMINISTRADOR, EJECUTE EL INSTALADOR MARCANDO EL ICONO (setup.exe) CON EL BOTÓN DERECHO DEL RATÓN Y SELECCIONE LA OPCIÓN 'Ejecutar como administrador'."
                MessageBox.Show(m, "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                If (Prerequisitos.FalloCriticoInicial) Then
                    MessageBox.Show("LA MÁQUINA NO ESTÁ CORRECTAMENTE CONFIGURADA PARA REALIZAR LA INSTALACIÓN. DEBE CANCELAR LA INSTALACIÓN Y REVISAR LA CONFIGURACIÓN.", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    If (Prerequisitos.PuedoInstalar) Then
                        MessageBox.Show("ANTES DE CONTINUAR, SE DEBEN INSTALAR Y CONFIGURAR LOS ELEMENTOS QUE FALTAN", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Else
                        MessageBox.Show("EL INSTALADOR NO DISPONE DE LOS RECURSOS NECESARIOS PARA CONTINUAR. NECESITA UN INSTALADOR CON PREREQUISITOS.", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End If
            End If
        End If

        ' Button visibility depends on the checker's final state: install appears only if
        ' PuedoInstalar is set, and continue appears only if every check passed.
        _ActivarBotones(True)

    End Sub


    ''' <summary>
    ''' This paints row Numero for one finished check, and it may be called again for the same row
    ''' after an install attempt.
    ''' </summary>
    Private Sub Prerequisitos_CheckRealizado(ByVal Numero As Integer, ByVal Comprobacion As CheckBase, ByVal InstalacionIntentada As Boolean) Handles Prerequisitos.CheckRealizado

        TxtPre(Numero).Text = Comprobacion.Descripcion

        ' A passed check hides the remedy column, because there is nothing to install for it.
        If (Comprobacion.PruebaSuperada) Then

            IcoPre(Numero).Image = My.Resources.InstallOk.ToBitmap
            IcoRec(Numero).Visible = False
            TxtRec(Numero).Visible = False

        Else

            ' A critical failure gets the error icon, and its remedy column is not made visible.
            If (Comprobacion.Tipo = CheckBase.TipoCheck.Critico) Then
                IcoPre(Numero).Image = My.Resources.InstallError.ToBitmap
            Else
                If (Comprobacion.Tipo = CheckBase.TipoCheck.Prerequisito) Then
                    ' A failed prerequisite shows a warning until an install has been tried, then
                    ' an error. For example, a missing component first gets InstallAviso, and
                    ' after a failed RealizarInstalacion it gets InstallError.
                    If (Not InstalacionIntentada) Then
                        IcoPre(Numero).Image = My.Resources.InstallAviso.ToBitmap
                    Else
                        IcoPre(Numero).Image = My.Resources.InstallError.ToBitmap
                    End If
                Else
                    IcoPre(Numero).Image = My.Resources.InstallAviso2.ToBitmap
                End If
                ' The remedy column tells whether the checker has an action it can perform for
                ' this item.
                If (Comprobacion.TieneAccionDisponible) Then
                    TxtRec(Numero).Text = "Disponible"
                    IcoRec(Numero).Image = My.Resources.InstallOk.ToBitmap
                Else
                    TxtRec(Numero).Text = "No disponible"
                    IcoRec(Numero).Image = My.Resources.InstallError.ToBitmap
                End If
                IcoRec(Numero).Visible = True
                TxtRec(Numero).Visible = True
            End If

        End If


        IcoPre(Numero).Visible = True
        TxtPre(Numero).Visible = True

        ' Toggling TopMost with DoEvents in between pulls the window to the front and repaints the
        ' row. TopMost is then cleared so that message boxes and other windows are not kept behind
        ' it.
        Me.TopMost = True

        My.Application.DoEvents()

        Me.TopMost = False

        My.Application.DoEvents()

    End Sub


    Private Sub Prerequisitos_InfoInicioInstalacion(ByVal LineaInfo1 As String, ByVal LineaInfo2 As String) Handles Prerequisitos.InfoInicioInstalacion

        _FormInfoConReloj = New FormInfoConReloj
        _FormInfoConReloj.Configurar(LineaInfo1, LineaInfo2)
        _FormInfoConReloj.Show(Me)

        ' This shifts the info window down by half the height difference. For example, with a form
        ' 400 high and an info window 100 high, d = 150, and the window moves 150 pixels below
        ' where Show placed it.
        Dim d As Integer = (Me.Height - _FormInfoConReloj.Height) \ 2
        _FormInfoConReloj.SetDesktopLocation(_FormInfoConReloj.Location.X, _FormInfoConReloj.Location.Y + d)

        My.Application.DoEvents()


    End Sub

    Private Sub Prerequisitos_InfoFinalInstalacion(ByVal MensajeError As String) Handles Prerequisitos.InfoFinalInstalacion

        ' The final notice can arrive without a preceding start notice, so the window may not
        ' exist yet.
        If (_FormInfoConReloj IsNot Nothing) Then _FormInfoConReloj.Hide()

        My.Application.DoEvents()

        ' An empty or missing message means the install succeeded, so no box is shown.
        If (MensajeError IsNot Nothing) AndAlso (MensajeError <> "") Then MessageBox.Show(MensajeError, InstaladorConfig.KdiAtencion, MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub


    ''' <summary>
    ''' R is ByRef, so the user's answer flows back to the code that raised the event.
    ''' </summary>
    Private Sub Prerequisitos_ConsultarSobreProcesosInternos(ByVal Lista As List(Of String), ByRef R As DialogResult) Handles Prerequisitos.ConsultarSobreProcesosInternos
        Using f As New FormProcesosInternosControl
            R = f.PreguntarUsuario(Me, Lista)
        End Using
    End Sub


    ''' <summary>
    ''' If Tipo matches neither case, Version keeps whatever value the raiser passed in.
    ''' </summary>
    Private Sub Prerequisitos_ElegirMotorSQL(ByRef Version As Integer, ByVal Tipo As Enumeraciones.PantallaSelectorMotorSQL) Handles Prerequisitos.ElegirMotorSQL
        Select Case (Tipo)
            Case Enumeraciones.PantallaSelectorMotorSQL.MinimoXP
                Using f As New FormSeleccionMotorSQLminXP()
                    Version = f.PreguntarUsuario(Me)
                End Using
            Case Enumeraciones.PantallaSelectorMotorSQL.MinimoWin7
                Using f As New FormSeleccionMotorSQLminWin7()
                    Version = f.PreguntarUsuario(Me)
                End Using
        End Select
    End Sub

    Private Sub Prerequisitos_ConsultarSobreSmartScreen(ByRef R As DialogResult) Handles Prerequisitos.ConsultarSobreSmartScreen
        Using f As New FormInfoSmartScreen()
            R = f.PreguntarUsuario(Me)
        End Using
    End Sub


    '-------------------------------------------------------------------------------------------------------------'
    '   GESTIÓN DEL ARRAY DE CONTROLES DE SELECCIÓN
    '-------------------------------------------------------------------------------------------------------------'

    Private Sub _AddLineasControl()

        ' This maps the designer's numbered controls into the arrays, so that rows can be
        ' addressed by the check number.
        _AddLineaPrerequisito(0, Icono0, Texto0)
        _AddLineaPrerequisito(1, Icono1, Texto1)
        _AddLineaPrerequisito(2, Icono2, Texto2)
        _AddLineaPrerequisito(3, Icono3, Texto3)
        _AddLineaPrerequisito(4, Icono4, Texto4)
        _AddLineaPrerequisito(5, Icono5, Texto5)
        _AddLineaPrerequisito(6, Icono6, Texto6)
        _AddLineaPrerequisito(7, Icono7, Texto7)
        _AddLineaPrerequisito(8, Icono8, Texto8)
        _AddLineaPrerequisito(9, Icono9, Texto9)
        _AddLineaPrerequisito(10, Icono10, Texto10)
        _AddLineaPrerequisito(11, Icono11, Texto11)
        _AddLineaPrerequisito(12, Icono12, Texto12)
        _AddLineaPrerequisito(13, Icono13, Texto13)

        _AddLineaRecurso(0, IcoRec0, TextoRec0)
        _AddLineaRecurso(1, IcoRec1, TextoRec1)
        _AddLineaRecurso(2, IcoRec2, TextoRec2)
        _AddLineaRecurso(3, IcoRec3, TextoRec3)
        _AddLineaRecurso(4, IcoRec4, TextoRec4)
        _AddLineaRecurso(5, IcoRec5, TextoRec5)
        _AddLineaRecurso(6, IcoRec6, TextoRec6)
        _AddLineaRecurso(7, IcoRec7, TextoRec7)
        _AddLineaRecurso(8, IcoRec8, TextoRec8)
        _AddLineaRecurso(9, IcoRec9, TextoRec9)
        _AddLineaRecurso(10, IcoRec10, TextoRec10)
        _AddLineaRecurso(11, IcoRec11, TextoRec11)
        _AddLineaRecurso(12, IcoRec12, TextoRec12)
        _AddLineaRecurso(13, IcoRec13, TextoRec13)

    End Sub

    ''' <summary>
    ''' Icon and text for row Indice go into the parallel prerequisite arrays.
    ''' </summary>
    Private Sub _AddLineaPrerequisito(ByVal Indice As Integer, ByVal Ico As PictureBox, ByVal Txt As Label)
        IcoPre(Indice) = Ico
        TxtPre(Indice) = Txt
    End Sub

    Private Sub _AddLineaRecurso(ByVal Indice As Integer, ByVal Ico As PictureBox, ByVal Txt As Label)
        IcoRec(Indice) = Ico
        TxtRec(Indice) = Txt
    End Sub

    Private Sub _ActivarBotones(ByVal b As Boolean)

        cmdCancelar.Enabled = b
        ' With b = False every button is hidden or disabled regardless of the checker's state.
        ' VB's And evaluates both sides, so both properties are read every time.
        cmdInstalarPrerrequisitos.Visible = b And Prerequisitos.PuedoInstalar
        cmdContinuarInstalacion.Visible = b And Prerequisitos.PruebaSuperada
        cmdSystemChecker.Enabled = b

        My.Application.DoEvents()

    End Sub

    Private Sub cmdSystemChecker_Click(sender As Object, e As EventArgs) Handles cmdSystemChecker.Click
        ' The form is disposed as soon as its modal session ends.
        Using f As New RenroRo.FormInfo()
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub cmdContinuarInstalacion_Click(sender As Object, e As EventArgs) Handles cmdContinuarInstalacion.Click
        _ProcesoCancelado = False
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        _ProcesoCancelado = True
        Me.Close()
    End Sub

    Private Sub cmdInstalarPrerrequisitos_Click(sender As Object, e As EventArgs) Handles cmdInstalarPrerrequisitos.Click

        ' Buttons are disabled during the install so that neither the install nor Cancel can run
        ' again while it is in progress.
        _ActivarBotones(False)

        Prerequisitos.RealizarInstalacion()

        ' PruebaSuperada is read after RealizarInstalacion to decide which outcome message to
        ' show.
        If (Not Prerequisitos.PruebaSuperada) Then
            MessageBox.Show("NO SE HAN PODIDO INSTALAR/CONFIGURAR LOS ELEMENTOS REQUERIDOS, O SE HA CANCELADO MANUALMENTE.", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show("PUEDE CONTINUAR CON LA INSTALACIÓN.", "ATENCIÓN", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Re-enabling recomputes visibility, so the continue button appears only if the install
        ' left every check passed.
        _ActivarBotones(True)

    End Sub

End Class
