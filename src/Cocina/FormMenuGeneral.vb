' Main menu window of the kitchen monitor application. On load it initialises the data layer,
' moves and scales itself to the monitor chosen in ConfiguracionMonitor, and applies branding.
' After that it acts as a launcher that opens the monitor, configuration, print-design and draft
' windows. The CerrandoPorError flag is shared between Load and FormClosing so that a close forced
' by a startup failure skips the exit confirmation, while every other close asks the user first.
Imports System.ComponentModel
Imports CapaUtil.zClsAplicacion
Imports CapaUtil.zTablas
Imports CapaUtil.zValores
Imports CapaUtil.zInterCU
Imports CapaUtil.zInterControles
Imports CapaUtil.zClsImpresoraPredeterminada
Imports CapaDatosCocina
Imports CapaRecursos
Imports CapaUtil.zModImpresionDeclaracions
Imports ClienteRESTCocina
Imports System.Threading
Imports CapaUtil.zClsAyuda
Imports CapaUtil

Public Class FormMenuGeneral

	''' <summary>
	''' Set only when Load aborts; FormClosing checks it so the window can close without the
	''' confirmation question.
	''' </summary>
	Private CerrandoPorError As Boolean = False

	Public Sub New()

		InitializeComponent()

		Syncfusion.Licensing.SyncfusionLicenseProvider.RegisterLicense("YOUR-SYNCFUSION-LICENSE-KEY")

	End Sub

#Region "Form"

	Private Sub FormMenuGeneral_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

		' Must run before any database query below; a non-empty return string means initialisation
		' failed, and Load stops right after closing the form.
		Dim strError As String = zsCapaDatos.Inicializar(InfoVersion.v, InfoVersion.sv, InfoVersion.r, 2, InfoVersion.fc, New GestorReconexionCocina)

		zFormBuscador.InitSelectorPorDefecto(New ClsSelectorBuscadorPorDefectoTPV(True, 2))
		SetDisenyosdelaAplicacion = New ClsSelectorDisenyosCocina()

		If String.IsNullOrEmpty(strError) = False Then
			MessageBoxOk("ERROR EN LA INICIALIZACIÓN: " & strError, zMsgBox.EstiloBasico.ModalSistema)
			CerrandoPorError = True
			Me.Close()
			Exit Sub
		End If

		' The screen number is 1-based; 0, or a number above the attached screen count, leaves the
		' form on the screen it opened on. For example, idPantalla 2 with three screens picks
		' AllScreens(1).
		Dim idPantalla As Integer = (New zTableAdapter).EjecutarEscalarInt("Select idPantalla from ConfiguracionMonitor where Codigo = 1")

		Dim pantallaMARCO As Screen = Screen.FromControl(Me)

		Dim pantalla As Screen = pantallaMARCO

		If idPantalla > 0 And Screen.AllScreens.Length >= idPantalla Then

			pantalla = Screen.AllScreens(idPantalla - 1)

		End If

		Dim ventallaActual As Screen = Screen.FromControl(Me)

		' The window state is reset to Normal before moving so that the new Location takes effect
		' on the chosen screen.
		If pantalla.DeviceName <> ventallaActual.DeviceName Then

			Me.WindowState = FormWindowState.Normal

			Me.Location = pantalla.WorkingArea.Location

		End If

		' The layout is built for 1024x768 and scaled to the chosen screen's size; a 1920x1080
		' screen gives factors 1.875 and 1.40625.
		Dim factor As New SizeF(pantalla.Bounds.Width / 1024, pantalla.Bounds.Height / 768)

		Me.Scale(factor)

		'Creamos los datos minimos
		ClsDatosMinimos.CrearDatosMinimos()

		Icon = zClsAplicacion.IconoDeLaAplicacion()

		'Titulo y Version
		Me.lblVersion.Text &= CadenaVersion()

		Dim pantallaActiva As Rectangle = My.Computer.Screen.Bounds
		' Checked against the primary screen's bounds; below 1024x768 the form closes through the
		' error path, with no exit question.
		If pantallaActiva.Width < 1024 OrElse pantallaActiva.Height < 768 Then
			MessageBoxOk("LA RESOLUCIÓN MÍNIMA DE PANTALLA ES 1024x768", zMsgBox.EstiloBasico.ModalSistema)
			CerrandoPorError = True
			Me.Close()
			Exit Sub
		End If

		'Aplicar parametros guardados para la personalización (imagen de fondo, logo, colores...)
		ClsPersonalizacion.Inicializar()

		zClsEsteticaBDP.RenderizarMenuStrip(Me.MenuLateral)

		' Custom background, menu text and title colours are applied only when Mayorista is
		' greater than zero, and the PictureBoxBdp logo is hidden in that case. The background
		' image stays unchanged when ImagenMenuGeneral is Nothing.
		If zClsAplicacion.Mayorista > 0 Then

			If ImagenMenuGeneral IsNot Nothing Then

				Me.BackgroundImage = ImagenMenuGeneral

			End If

			Me.PictureBoxBdp.Visible = False

			Me.ToolStripMenuMonitor.ForeColor = ColorLetraMenuIzquierdo
			Me.ToolStripMenuItem1.ForeColor = ColorLetraMenuIzquierdo
			Me.AyudaToolStripMenuAyuda.ForeColor = ColorLetraMenuIzquierdo
			Me.SalirToolStripMenuSalir.ForeColor = ColorLetraMenuIzquierdo

			Me.lblTitulo.ForeColor = ColorTituloLetra
			Me.PanelDegradadoTitulo.ColorDegradado1 = ColorTituloFondo1
			Me.PanelDegradadoTitulo.ColorDegradado2 = ColorTituloFondo2

		End If

		'Carga del contenido de las ayudas
		ClsAyudaDefinir.Inicializar()

		Icon = zClsAplicacion.IconoDeLaAplicacion()

		Me.lblTitulo.Text = String.Format("{0} MONITOR DE COCINA", CadenaMarcaVisible).ToUpper

		Me.lblCopyright.Text = CadenaCopyright

	End Sub

	Private Sub FormMenuGeneral_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

		' Alt+F4 is marked handled in this handler, while Escape requests a close that still
		' passes through the FormClosing confirmation.
		If e.KeyCode = Keys.F4 AndAlso e.Alt Then
			e.Handled = True
		ElseIf e.KeyCode = Keys.Escape Then
			Me.Close()
		End If

	End Sub

	Private Sub FormMenuGeneral_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

		If CerrandoPorError Then Exit Sub

		' The close is cancelled only when the answer is No.
		e.Cancel = (MessageBoxQuestion("¿ DESEA SALIR DEL MONITOR DE COCINA ?", MessageBoxDefaultButton.Button2, zMsgBox.EstiloBasico.ModalSistema) = Windows.Forms.DialogResult.No)
	End Sub

#End Region

#Region "Menu"
	Private Sub ToolStripMenuMonitor_Click(sender As Object, e As EventArgs) Handles ToolStripMenuMonitor.Click

		' A new monitor window is created on each click and disposed by Using once its modal
		' dialog returns; the logo click below opens the same window.
		Using frm As FormMonitorCocina = New FormMonitorCocina
			frm.ShowDialog(Me)
		End Using

	End Sub

	Private Sub SalirToolStripMenuSalir_Click(sender As Object, e As EventArgs) Handles SalirToolStripMenuSalir.Click

		Me.Close()

	End Sub

	Private Sub AyudaToolStripMenuAyuda_Click(sender As Object, e As EventArgs) Handles AyudaToolStripMenuAyuda.Click
		Mostrar(AyudaId.AreaCocina)
	End Sub

#End Region

#Region "Menu Configuracion"
	Private Sub MonitorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MonitorToolStripMenuItem.Click

		Using frm As FormConfiguracionMonitor = New FormConfiguracionMonitor
			frm.ShowDialog(Me)
		End Using

	End Sub

	Private Sub ImpresorasToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImpresorasToolStripMenuItem.Click
		Using frm As FormImpresoras = New FormImpresoras
			frm.ShowDialog(Me)
		End Using
	End Sub

	Private Sub ToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles ImpXSalonToolStripMenuItem.Click
		Using frm As FormImpresorasPorSalones = New FormImpresorasPorSalones
			frm.ShowDialog(Me)
		End Using
	End Sub

	Private Sub DiseñoDeImpresiónToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiseñoDeImpresiónToolStripMenuItem.Click
		' Both print designers come from the same generator and differ only in the design mask
		' passed in; they are shown without an owner.
		Using disegnador = ClsGeneradorDisenyadoresImpresion.GenerarDisenyador(enumMascaraNombreDisenyo.MONMAT)
			disegnador.ShowDialog()
		End Using
	End Sub

	Private Sub DiseñoDeImpresiónDriverToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiseñoDeImpresiónDriverToolStripMenuItem.Click
		Using disegnador = ClsGeneradorDisenyadoresImpresion.GenerarDisenyador(enumMascaraNombreDisenyo.MONDRV)
			disegnador.ShowDialog()
		End Using
	End Sub

#End Region

#Region "Logo"

	Private Sub PictureBoxBdp_Click(sender As Object, e As EventArgs) Handles PictureBoxBdp.Click

		Using frm As FormMonitorCocina = New FormMonitorCocina
			frm.ShowDialog(Me)
		End Using

	End Sub

#End Region

#Region "Ficheros Borrador"

	Private Sub ToolStripMenuBorrador_Click(sender As Object, e As EventArgs) Handles ToolStripMenuBorrador.Click
		Dim formulario = New FormBorradores()
		' Disposal sits in Finally so the drafts form is released even if showing it throws.
		Try
			formulario.MostrarConResultadoAccion()
		Finally
			formulario?.Dispose()
		End Try
	End Sub

#End Region

End Class
