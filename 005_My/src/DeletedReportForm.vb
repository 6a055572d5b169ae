Imports CapaDatos
Imports Traducs
Imports CapaRecursos
Imports CapaDatos_Comunicaciones
Imports CapaUtil

Public Class DeletedReportForm
	Dim DsRapportBDLocal As DsRapportBD
	Protected Overrides Sub TeclasPulsadas(ByVal sender As System.Object, ByVal e As KeyEventArgs, ByVal hs As HotKeys)
		Select Case hs
			Case HotKeys.Enter
				' Loads only when the key code itself is Enter; Escape closes the form without
				' that check.
				If e.KeyCode = Keys.Enter Then Cargar()
			Case HotKeys.Escape
				Salir()
		End Select
	End Sub

	Private Sub Cargar() Handles LoadButton.Click
		' Loading is left to the grid's own search routine.
		ResultGrid.btnBuscar_Master_Click()
	End Sub

	Private Sub Salir() Handles ExitButton.Click
		Me.Close()
	End Sub
End Class
