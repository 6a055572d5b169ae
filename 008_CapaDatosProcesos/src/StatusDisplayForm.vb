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

End Class
