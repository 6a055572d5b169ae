''' <summary>
''' Shows a modal dialog for editing a token id and description; the Aceptar and Cancelar buttons
''' set the accepted flag before closing, and Editar reads that flag afterwards.
''' </summary>
Public Class FormEditorToken
	Private _HeAceptado As Boolean

	Public Shared Function Editar(ByRef IdToken As String, ByRef Descripcion As String) As Boolean

		Using F As New FormEditorToken
			F.txtToken.Text = IdToken
			F.txtDescripcion.Text = Descripcion
			F.ShowDialog()
			' Blank fields return False even after Aceptar, leaving both ByRef arguments
			' unchanged.
			If F.txtToken.Text.Trim = "" OrElse F.txtDescripcion.Text.Trim = "" Then Return False
			' Closing the window without either button keeps the default False.
			If F._HeAceptado Then
				IdToken = F.txtToken.Text
				Descripcion = F.txtDescripcion.Text
			End If
			Return F._HeAceptado
		End Using
	End Function

	Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
		_HeAceptado = True
		Close()
	End Sub

	Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
		_HeAceptado = False
		Close()
	End Sub
End Class
