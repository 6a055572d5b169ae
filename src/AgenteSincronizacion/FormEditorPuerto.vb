''' <summary>
''' Edits a port string in a modal dialog: Editar loads the value, waits on ShowDialog, then reads
''' the flag that the Aceptar or Cancelar handler set before closing.
''' </summary>
Public Class FormEditorPuerto
    Private _HeAceptado As Boolean

#Region "MÉTODOS PÚBLICOS"
    ' devuelve un puerto que se puede seleccionar en un formulario
    Public Shared Function Editar(ByRef Puerto As String) As Boolean
        Using f As New FormEditorPuerto
            f.txtToken.Text = Puerto
            f.ShowDialog()
            ' Blank or whitespace-only text returns False even after Aceptar, and Puerto keeps its
            ' old value.
            If f.txtToken.Text.Trim() = "" Then
                Return False
            End If
            If f._HeAceptado Then Puerto = f.txtToken.Text
            Return f._HeAceptado
        End Using
    End Function
#End Region

#Region "MÉTODOS PRIVADOS"
    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click
        _HeAceptado = True
        Me.Close()
    End Sub

#End Region

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        _HeAceptado = False
        Me.Close()
    End Sub
End Class
