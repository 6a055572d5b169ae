Imports CapaRecursos
Imports CapaUtil
Imports traducs.translator

''' <summary>
''' Grid, select buttons and accept/cancel buttons are built in the designer half.
''' </summary>
Public Class ProfileSelectionForm
    Inherits FormBaseVisualConPie

    Private _EsCambio As Boolean
    Private _Perfiles As Decimal()

    ''' <summary>
    ''' Shows the profiles of Perfiles (a Perfiles_Terminal selection) under Titulo and returns the
    ''' codes of the rows picked on accepting, or Nothing when none is picked or the dialog is
    ''' cancelled.
    ''' </summary>
    Public Function CuadroSeleccionPerfil(ByVal Titulo As String, ByVal Perfiles As DataTable) As Decimal()
        Text = Titulo
        _Perfiles = Nothing
        ProfilesGrid.DataSource = Perfiles
        ShowDialog()
        Return _Perfiles
    End Function

    Private Sub AcceptButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AcceptButton.Click
        Dim Codigos As New List(Of Decimal)
        For Each Fila As Infragistics.Win.UltraWinGrid.UltraGridRow In ProfilesGrid.Selected.Rows
            Codigos.Add(CDec(Fila.Cells("Codigo").Value))
        Next
        If Codigos.Count > 0 Then _Perfiles = Codigos.ToArray()
        Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        _Perfiles = Nothing
        Close()
    End Sub

    Private Sub ButtonAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonAll.Click
        For Each Fila As Infragistics.Win.UltraWinGrid.UltraGridRow In ProfilesGrid.Rows
            Fila.Selected = True
        Next
    End Sub

    Private Sub ButtonNone_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonNone.Click
        ProfilesGrid.Selected.Rows.Clear()
    End Sub

End Class
