Imports CapaDatos
Imports Traducs
Imports CapaRecursos
Imports CapaDatos_Comunicaciones
Imports CapaUtil

Public Class DeletedReportForm
	Dim DsRapportBDLocal As DsRapportBD
	''' <summary>
	''' The form's keys (KeyPreview): Enter loads, Escape closes.
	''' </summary>
	Private Sub TeclasPulsadas(ByVal sender As System.Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
		Select Case e.KeyCode
			Case Keys.Enter
				Cargar()
			Case Keys.Escape
				Salir()
		End Select
	End Sub

	Private Sub Cargar() Handles LoadButton.Click
		' Loads the deleted records (RapportBD) into the grid's table.
		Call New CapaUtil.zTableAdapter().Fill(ReportData.RapportBD, "*", "RapportBD")
	End Sub

	Private Sub Salir() Handles ExitButton.Click
		Me.Close()
	End Sub
End Class
