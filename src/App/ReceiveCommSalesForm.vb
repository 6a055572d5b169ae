Option Strict On

Public Class ReceiveCommSalesForm
	Implements CapaUtil.ILog

	Private _intervaloLecturaRecepcionCC As Integer

	Private _intervaloAvisoMaximoRecepcionCC As Integer

	Private _controlLecturaRecepcion As Integer

	Private ReadOnly _fechaHoraInicio As Date

	Private ReadOnly _tablaMensajes As DataTable
	Private _colValores As List(Of String)

#Region "INTERFAZ ILOG"

	''' <summary>
	''' Copia el texto al label de ejecución de la pantalla (ProcessingLabel)
	''' </summary>
	''' <param name="pCadena">Texto a insertar en el LOG</param>
	''' <remarks></remarks>
	Public Overloads Sub Log(pCadena As String) Implements CapaUtil.ILog.AnyadirMensaje
		Dim TextoFinal As String

		' pCadena must not be Nothing, or Clone throws.
		TextoFinal = pCadena.Clone().ToString()

		' Log can be called from worker threads; Invoke sets the text on the UI thread and blocks
		' the caller until done.
		If ProcessingLabel.InvokeRequired Then
			ProcessingLabel.Invoke(
				New MethodInvoker(
					Sub()
						ProcessingLabel.Text = TextoFinal
					End Sub))
		Else
			ProcessingLabel.Text = TextoFinal
		End If
	End Sub

	Public Sub AnyadirMensaje(format As String, ParamArray args() As Object) Implements CapaUtil.ILog.AnyadirMensaje
		Log(String.Format(format, args))
	End Sub

	''' <summary>
	''' The label holds one message: Borrar empties it.
	''' </summary>
	Public Sub Borrar() Implements CapaUtil.ILog.Borrar
		Log("")
	End Sub

	Public Property MaxMensajes As Integer = 1 Implements CapaUtil.ILog.MaxMensajes

	Public ReadOnly Property Activo As Boolean = True Implements CapaUtil.ILog.Activo

	Public Sub Activar() Implements CapaUtil.ILog.Activar
		_Activo = True
	End Sub

	Public Sub Desactivar() Implements CapaUtil.ILog.Desactivar
		_Activo = False
	End Sub

#End Region

End Class
