' A dialog for setting up tables before they are inserted: shape, orientation, size, diner count,
' tips, whether dishes are shown, and how many units to create. Each option handler writes its
' value straight into Taula2 and then refreshes FlowLayoutPanel1. The diner count is checked
' through ErrorProvider, and Accept will not close the dialog while that field has an error. The
' calculator buttons copy ZCalculadoracomensales.LabCal into either numeric field. The caller
' reads Unidades, which holds the table count parsed from UltraMaskedEditNumMesas.
Imports Infragistics.Win
Imports Traducs.Traducs

Public Class FormDefinirMesa
	Inherits FormBaseVisualConPie

	''' <summary>
	''' Backs Unidades. It is set to 1 on Shown and then overwritten whenever the table-count field
	''' changes; a failed parse leaves it at 0.
	''' </summary>
	Private mUnidades As Integer

#Region " INICIO "

	Public Sub New()
		InitializeComponent()
		TraducirFormulario()
	End Sub

	''' <summary>
	''' Each time the form is shown the controls are reset, and the Value assignments raise the
	''' ValueChanged handlers below, which push these defaults into Taula2. The diner count is
	''' loaded from Taula2's current value, so it is validated as well.
	''' </summary>
	Private Sub FormDefinirMesa_Shown(sender As Object, e As EventArgs) Handles Me.Shown
		UltraMaskedEditNumMesas.Value = 1
		UltraOptionSetForma.Value = 0
		UltraOptionSetOrientacion.Value = 0
		UltraOptionSetTamanyo.Value = 0
		UltraMaskedEditComensales.Value = Taula2.zComensales
		ZPuntasCheckBox.Checked = Taula2.zPuntas
		ZMostrarPlatosCheckBox.Checked = Taula2.zMostrarPlatos
		mUnidades = 1
	End Sub

	Private Sub Form_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
		If e.Alt And e.KeyCode = Keys.F4 Then
			e.Handled = True
		End If
	End Sub

	Private Sub ButtonAceptar_Click(sender As System.Object, e As System.EventArgs) Handles ZBotonInsertar.Click
		' Only an error on the diner field blocks acceptance; an error on the table-count field
		' does not.
		If Me.ErrorProvider.GetError(Me.UltraMaskedEditComensales) <> "" Then Exit Sub
		Me.DialogResult = Windows.Forms.DialogResult.OK
		Me.Close()
	End Sub

	Private Sub ButtonCancelar_Click(sender As System.Object, e As System.EventArgs) Handles ZBotonCancelar.Click
		ErrorProvider.Clear()
		Me.DialogResult = Windows.Forms.DialogResult.Cancel
		Me.Close()
	End Sub

	Private Sub ZBotonNumComensales_Click(sender As Object, e As EventArgs) Handles ZBotonNumComensales.Click
		Dim res As Integer = -1

		' TryParse fails on an empty or non-numeric LabCal, and in that case neither the field nor
		' the calculator is changed. LabCal is cleared only after a successful copy.
		If Integer.TryParse(ZCalculadoracomensales.LabCal, res) Then
			UltraMaskedEditComensales.Value = res
			ZCalculadoracomensales.LabCal = ""
		End If
	End Sub

	Private Sub UltraOptionSetOrientacion_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraOptionSetOrientacion.ValueChanged
		Me.Taula2.zOrientacion = CShort(Me.UltraOptionSetOrientacion.Value)
		Me.FlowLayoutPanel1.Refresh()
	End Sub

	Private Sub UltraOptionSetTamanyo_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraOptionSetTamanyo.ValueChanged
		' The option index maps in reverse order: 0 gives Tamanyo3 and 2 gives Tamanyo1. Any other
		' value leaves zTamanyo unchanged.
		Select Case CInt(Me.UltraOptionSetTamanyo.Value)
			Case 0
				Me.Taula2.zTamanyo = Taula.enumTamanyoMesa.Tamanyo3
			Case 1
				Me.Taula2.zTamanyo = Taula.enumTamanyoMesa.Tamanyo2
			Case 2
				Me.Taula2.zTamanyo = Taula.enumTamanyoMesa.Tamanyo1
		End Select
		Me.FlowLayoutPanel1.Refresh()
	End Sub

	Private Sub UltraOptionSetForma_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraOptionSetForma.ValueChanged
		' Selecting option 1 with an odd diner count sets the error before zForma is updated.
		If CInt(Me.UltraOptionSetForma.Value) = 1 Then
			If Me.Taula2.zComensales Mod 2 = 1 Then
				Me.ErrorProvider.SetError(Me.UltraMaskedEditComensales, Traduc(7094).ToUpper)
			End If
		End If

		Me.Taula2.zForma = CShort(Me.UltraOptionSetForma.Value)
		' The tips checkbox is enabled only for rectangular tables. Its checked state is still
		' copied into zPuntas on the next line even when it is disabled.
		Me.ZPuntasCheckBox.Enabled = (Me.Taula2.zForma = Taula.enumForma.Rectangular)

		Me.Taula2.zPuntas = Me.ZPuntasCheckBox.Checked
		' The diner count is written back into the field so its validation can run against the
		' newly selected shape.
		Me.UltraMaskedEditComensales.Value = Me.Taula2.zComensales
		Me.FlowLayoutPanel1.Refresh()

	End Sub

	Private Sub ZMostrarPlatosCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ZMostrarPlatosCheckBox.CheckedChanged
		Me.Taula2.zMostrarPlatos = Me.ZMostrarPlatosCheckBox.Checked

	End Sub

	Private Sub ZPuntasCheckBox_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ZPuntasCheckBox.CheckedChanged
		Me.Taula2.zPuntas = Me.ZPuntasCheckBox.Checked
	End Sub

	Private Sub UltraMaskedEditComensales_ValueChanged(sender As System.Object, e As System.EventArgs) Handles UltraMaskedEditComensales.ValueChanged

		' A DBNull or empty value sets the missing-value error and leaves Taula2 untouched.
		If IsDBNull(Me.UltraMaskedEditComensales.Value) OrElse String.IsNullOrEmpty(Me.UltraMaskedEditComensales.Value) Then
			Me.ErrorProvider.SetError(Me.UltraMaskedEditComensales, Traduc(7095))
		Else
			Dim mComensales As Integer = Me.UltraMaskedEditComensales.Value
			' For example, 1 diner sets an error and exits, so Taula2 keeps its previous count.
			If mComensales < 2 Then
				Me.ErrorProvider.SetError(Me.UltraMaskedEditComensales, Traduc(7096).ToUpper)
				Exit Sub
			End If

			If Me.Taula2.zForma = Taula.enumForma.Rectangular Then

				' Rectangular tables need an even count: 5 is rejected and 6 is accepted.
				If mComensales Mod 2 = 1 Then
					Me.ErrorProvider.SetError(Me.UltraMaskedEditComensales, Traduc(7094).ToUpper)
					Exit Sub
				End If
			End If

			' Clear removes the errors from every control, including the table-count field, not
			' only this one.
			Me.ErrorProvider.Clear()
			Me.Taula2.zComensales = mComensales
			Me.FlowLayoutPanel1.Refresh()

		End If

	End Sub

#End Region

#Region " MÉTODOS PARA INTERCAMBIAR INFORMACIÓN CON EL PERFIL DEL CLIENTE "

	''' <summary>
	''' Devuelve o establece el número de mesas a crear.
	''' </summary>
	''' <returns></returns>
	''' <remarks></remarks>
	Public Property Unidades() As Integer
		Get
			Return mUnidades
		End Get
		Set(ByVal value As Integer)
			mUnidades = value
		End Set
	End Property

#End Region

	Private Sub ZBotonNumMesas_Click(sender As Object, e As EventArgs) Handles ZBotonNumMesas.Click
		Dim res As Integer = -1

		If Integer.TryParse(ZCalculadoracomensales.LabCal, res) Then
			UltraMaskedEditNumMesas.Value = res
			ZCalculadoracomensales.LabCal = ""
		End If
	End Sub

	Private Sub UltraMaskedEditNumMesas_ValueChanged(sender As Object, e As EventArgs) Handles UltraMaskedEditNumMesas.ValueChanged
		' A DBNull value is ignored here, so it neither sets an error nor changes mUnidades.
		If Not IsDBNull(UltraMaskedEditNumMesas.Value) Then
			If String.IsNullOrEmpty(UltraMaskedEditNumMesas.Value) Then
				Me.ErrorProvider.SetError(Me.UltraMaskedEditNumMesas, Traduc(7095))
			Else
				' The result of TryParse is not checked; on failure it writes 0 into mUnidades
				' while the error is still cleared.
				Integer.TryParse(UltraMaskedEditNumMesas.Value.ToString(), mUnidades)
				Me.ErrorProvider.SetError(Me.UltraMaskedEditNumMesas, "")
			End If
		End If
	End Sub

	''' <summary>
	''' Fills every caption from Traduc using numeric keys, and most captions also go through
	''' PrimeraEnMayusculas. The Items indexes used here must exist in each option set, and Items(0)
	''' to Items(2) must line up with the cases in the handlers above.
	''' </summary>
	Protected Sub TraducirFormulario()
		Me.ZComensalesLabel.Text = Traduc(4882)
		Me.Text = Traduc(7071)
		Me.GroupBox1.Text = Traduc(3063)
		Me.ZBotonCancelar.Text = zClsString.PrimeraEnMayusculas(Traduc(577))
		Me.ZFormaLabel.Text = zClsString.PrimeraEnMayusculas(Traduc(7072))
		Me.UltraOptionSetOrientacion.Items(0).DisplayText = zClsString.PrimeraEnMayusculas(Traduc(7073))
		Me.UltraOptionSetOrientacion.Items(1).DisplayText = zClsString.PrimeraEnMayusculas(Traduc(7081))
		Me.UltraOptionSetTamanyo.Items(0).DisplayText = zClsString.PrimeraEnMayusculas(Traduc(2236))
		Me.UltraOptionSetTamanyo.Items(1).DisplayText = zClsString.PrimeraEnMayusculas(Traduc(7074))
		Me.UltraOptionSetTamanyo.Items(2).DisplayText = zClsString.PrimeraEnMayusculas(Traduc(7077))
		Me.UltraOptionSetForma.Items(0).DisplayText = zClsString.PrimeraEnMayusculas(Traduc(7080))
		Me.UltraOptionSetForma.Items(1).DisplayText = zClsString.PrimeraEnMayusculas(Traduc(7079))
		Me.ZBotonInsertar.Text = zClsString.PrimeraEnMayusculas(Traduc(3055))
		Me.ZMostrarPlatosCheckBox.Text = zClsString.PrimeraEnMayusculas(Traduc(7075))
		Me.ZOrientacionLabel.Text = zClsString.PrimeraEnMayusculas(Traduc(7076))
		Me.ZPuntasCheckBox.Text = zClsString.PrimeraEnMayusculas(Traduc(7078))
		Me.ZTamanyoLabel.Text = zClsString.PrimeraEnMayusculas(Traduc(2250))
		Me.LabelMesasAInsertar.Text = Traduc(13253)
	End Sub
End Class
