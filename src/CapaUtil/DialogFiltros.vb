' Provides a dialog for building filters over grid columns. Enlazar must run first: it stores the
' filter manager, points CodDescBindingSource at the manager's DtFiltros table and fills the field
' combo from the manager's filter columns. Filters are added through the button or the Enter key,
' and removed one at a time or all together. Every change is delegated to the manager; the dialog
' keeps no filter state of its own.
Imports Infragistics.Win.UltraWinGrid
Imports Traducs.Traducs
Public Class DialogFiltros
    Inherits FormBaseVisual

    ''' <summary>
    ''' Set only by Enlazar, and used unchecked by the add and delete handlers, so Enlazar must run
    ''' before the user acts.
    ''' </summary>
    Private mGestorFiltros As ClsFiltrosAvanzadosUg

    Public Sub Enlazar(ByVal GestorFiltros As ClsFiltrosAvanzadosUg, ByVal TecladoEnPantalla As Boolean, ByVal indexColumnaSeleccionada As Integer)
        Me.mGestorFiltros = GestorFiltros
        Me.CodDescBindingSource.DataSource = GestorFiltros.DtFiltros

        Dim ColEnum As ColumnEnumerator = GestorFiltros.ColumnasFiltro.GetEnumerator
        While ColEnum.MoveNext
            Dim Columna As UltraGridColumn = ColEnum.Current
            Me.CamposCombo.Items.Add(Columna.Header.Caption)
        End While

        ' Skipped when the combo is empty, where any index but -1 would be out of range; otherwise
        ' indexColumnaSeleccionada must lie between -1 and the item count minus one.
        If Me.CamposCombo.Items.Count > 0 Then
            Me.CamposCombo.SelectedIndex = indexColumnaSeleccionada
        End If

        If Not TecladoEnPantalla Then
            Me.ZTecladoTactil1.Visible = False
            ' Shrinks the form by the keyboard height less 15; e.g. a 600-high form with a
            ' 200-high keyboard becomes 415.
            Me.Size = New System.Drawing.Size(Me.Size.Width, Me.Size.Height - Me.ZTecladoTactil1.Height + 15)
        End If

    End Sub


    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)

        MyBase.OnKeyDown(e)

        ' Alt+F4 is marked handled and nothing else runs.
        If e.KeyCode = Keys.F4 AndAlso e.Alt Then
            e.Handled = True
            Exit Sub
        End If

        If e.KeyCode = Keys.Return Then
            ' Exceptions from adding via Enter are swallowed, while the button path lets them
            ' propagate.
            Try
                Me.AnyadirFiltro()
            Catch ex As Exception
            End Try
        End If


    End Sub


    Private Sub ButtonSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSalir.Click

        Me.Close()

    End Sub

    Private Sub ButtonAyadirFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAyadirFiltro.Click

        Me.AnyadirFiltro()

    End Sub

    Private Sub ButtonBorrarFiltro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBorrarFiltro.Click

        If Me.FiltrosListBox.SelectedItem Is Nothing Then
            zInterCU.MessageBoxOk(Traduc(6752), MessageBoxIcon.Exclamation, zMsgBox.EstiloBasico.Medio, 0, False)
        Else
            ' The list's selected index is passed straight through as the manager's filter index.
            Me.mGestorFiltros.BorrarFiltroPorIndice(Me.FiltrosListBox.SelectedIndex)
        End If

    End Sub

    Private Sub ButtonBorrarTodo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBorrarTodo.Click

        Me.mGestorFiltros.BorrarFiltros()

    End Sub

    Private Sub AnyadirFiltro()

        If Me.CamposCombo.SelectedIndex >= 0 Then
            ' The field is passed by its header caption, and the comparator's SelectedValue is
            ' cast to the grid's operator enum.
            Me.mGestorFiltros.AnyadirFiltro(Me.CamposCombo.Text, CType(Me.ComparadorComboBox.SelectedValue, FilterComparisionOperator), Me.ValorFiltro.Text)
        End If

    End Sub

    Private Sub CamposCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CamposCombo.SelectedIndexChanged
        If CamposCombo.SelectedIndex >= 0 Then
            ValorFiltro.Focus()
        End If
    End Sub

    Private Sub ComparadorComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComparadorComboBox.SelectedIndexChanged
        ValorFiltro.Focus()
    End Sub

#Region " Traducción "
    Protected Sub TraducirControl()
        ButtonAyadirFiltro.Text = Traduc(6746)
        ButtonBorrarFiltro.Text = Traduc(6747)
        ButtonBorrarTodo.Text = Traduc(702)
        Label2.Text = Traduc(6748)
        Me.Text = Traduc(6749)
        GroupBox1.Text = Traduc(6750)
        ButtonSalir.Text = Traduc(608)
        Label3.Text = Traduc(6751)
    End Sub
#End Region

    Public Sub New()
        InitializeComponent()
        ' Runs after InitializeComponent, since it sets texts on controls that call creates.
        TraducirControl()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
End Class
