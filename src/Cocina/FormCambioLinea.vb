''' <summary>
''' Shows an order line next to its replacement and returns the user's decision as a DialogResult.
''' Seleccionar filters two binding sources over the same dataset before binding them, expands both
''' grids and then shows the form modally. The two buttons set Yes or No and close the form, and
''' Escape takes the No path. Both grids drop any active cell or row as soon as one is activated.
''' </summary>
Public Class FormCambioLinea
    Inherits CapaUtil.FormBaseVisualConPie

    Public Sub New()
        ' Llamada necesaria para diseñador.
        InitializeComponent()

        Dim Screen As System.Windows.Forms.Screen = System.Windows.Forms.Screen.FromControl(Me)
        ' Scales the 1024x768 design to the current screen; on 1280x1024 the factors are 1.25 and
        ' about 1.33.
        Me.Scale(New SizeF(Screen.Bounds.Width / CDbl(1024), Screen.Bounds.Height / CDbl(768)))

    End Sub


    Public Function Seleccionar(ByVal Ds As CapaDatosCocina.DsMonitorCocina, ByVal numLinea As Integer) As DialogResult
        ComandasLineasBindingSource.Filter = String.Format("IdLinea = '{0}'", numLinea)
        ComandasLineaNuevaBindingSource.Filter = String.Format("IdLinea = '{0}'", -numLinea)
        ComandasLineaNuevaBindingSource.DataSource = Ds
        ComandasLineasBindingSource.DataSource = Ds

        Me.GridLineaNueva.Rows.ExpandAll(True)
        Me.GridLineaOriginal.Rows.ExpandAll(True)

        Return Me.ShowDialog
    End Function

    Private Sub FormCambioLinea_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Alt+F4 is marked handled and ignored here.
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            e.Handled = True
            Exit Sub
        ElseIf e.KeyCode = Keys.Escape Then
            ' Escape returns No, the same as pressing the postpone button.
            BotonPosponerCambio_Click(sender, e)
        End If

    End Sub
    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        ' creamos margen en la columna nivel, posteriormente
        Me.GridLineaNueva.DisplayLayout.Bands(0).Columns("Nivel_LineaSustituta").Width = 50

        'agrandamos la columna de Nivel para ver bien los controles
        Me.GridLineaNueva.DisplayLayout.Bands(0).Columns("Nivel_LineaSustituta").Width = 50

    End Sub
    Private Sub BotonRealizarCambio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonRealizarCambio.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub BotonPosponerCambio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BotonPosponerCambio.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub


    Private Sub Grid_AfterCellActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridLineaNueva.AfterCellActivate, GridLineaOriginal.AfterCellActivate
        ' Clears both grids whichever one raised the event, so neither keeps an active cell.
        GridLineaNueva.ActiveCell = Nothing
        GridLineaOriginal.ActiveCell = Nothing
    End Sub
    Private Sub Grid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridLineaNueva.AfterRowActivate, GridLineaOriginal.AfterRowActivate
        Me.GridLineaNueva.ActiveRow = Nothing
        Me.GridLineaOriginal.ActiveRow = Nothing
    End Sub
End Class
