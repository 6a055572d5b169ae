Imports System.Drawing
Imports CapaUtil

Partial Public Class StatusDisplayForm
	Implements IDevicePrinter

	''' <summary>
	''' ReadOnly: these colours can only be assigned in a constructor.
	''' </summary>
	Private ReadOnly _idleColor As Color
	Private ReadOnly _activeColor As Color
	Private ReadOnly _warningColor As Color
	'Mensaje del visor
	Private ReadOnly _messageColor As Color

	Public Sub New()
		InitializeComponent()
		_idleColor = Color.WhiteSmoke
		_activeColor = Color.PaleGreen
		_warningColor = Color.LightSalmon
		_messageColor = Color.LightYellow
		HeaderPanel.BackColor = _idleColor
	End Sub

	''' <summary>
	''' Shows the operation under way and its amount; a copy is marked with an asterisk.
	''' </summary>
	Public Sub PrintOperation(ByVal operation As PaymentGatewayManager.Operacion, ByVal amount As Decimal, Optional ByVal isCopy As Boolean = False) Implements IDevicePrinter.PrintOperation
		TitleLabel.Text = If(isCopy, operation.ToString & " *", operation.ToString)
		ValueFormat.Value = amount
		HeaderPanel.BackColor = _activeColor
		Refresh()
	End Sub

	Public Sub PrintMessage(ByVal message As String) Implements IDevicePrinter.PrintMessage
		SubtitleLabel.Text = message
		SubtitleLabel.BackColor = _messageColor
		Refresh()
	End Sub

	''' <summary>
	''' Shows the outcome: the header turns to the active colour on success and to the warning
	''' colour on failure.
	''' </summary>
	Public Sub ReportStatus(ByVal success As Boolean, ByVal message As String) Implements IDevicePrinter.ReportStatus
		SubtitleLabel.Text = message
		HeaderPanel.BackColor = If(success, _activeColor, _warningColor)
		Refresh()
	End Sub

	Public ReadOnly Property IsReady As Boolean Implements IDevicePrinter.IsReady
		Get
			Return Not IsDisposed
		End Get
	End Property

	''' <summary>
	''' Opening shows the display in its idle colour; closing hides it.
	''' </summary>
	Public WriteOnly Property IsOpen As Boolean Implements IDevicePrinter.IsOpen
		Set(value As Boolean)
			If value Then
				HeaderPanel.BackColor = _idleColor
				SubtitleLabel.BackColor = _idleColor
				Show()
			Else
				Hide()
			End If
		End Set
	End Property

End Class
