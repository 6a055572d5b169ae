' Certificate picker that the configuration screens open but no file holds, written from its
' callers: it lists the available certificates and returns the one chosen, or Nothing if cancelled.
Public Class FormSeleccionCertificado
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' AutoGenerateColumns is off, so the grid shows only the four columns added in New, each bound
    ''' through its DataPropertyName to a property of SelectorCertificado. MultiSelect off leaves at
    ''' most one selected row for Seleccionar to read.
    ''' </summary>
    Private WithEvents Grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
        .SelectionMode = DataGridViewSelectionMode.FullRowSelect, .MultiSelect = False, .AutoGenerateColumns = False}
    Private WithEvents cmdAceptar As New Button With {.Text = "Aceptar", .Dock = DockStyle.Right}
    Private WithEvents cmdCancelar As New Button With {.Text = "Cancelar", .Dock = DockStyle.Right}
    ''' <summary>
    ''' Only the Aceptar path sets it, and Seleccionar clears it before showing the form, so closing
    ''' the window any other way returns Nothing.
    ''' </summary>
    Private _HePulsadoAceptar As Boolean

    Public Sub New()
        Me.Text = "Selección de certificado"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Size = New Size(760, 360)
        Dim Botones As New Panel With {.Dock = DockStyle.Bottom, .Height = 32}
        Botones.Controls.Add(cmdAceptar)
        Botones.Controls.Add(cmdCancelar)
        Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "TipoCertificadoDescripcion", .HeaderText = "Tipo", .Width = 180})
        Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "Descripcion", .HeaderText = "Descripción", .Width = 320})
        Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "FechaInicial", .HeaderText = "Desde", .Width = 100})
        Grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "FechaFinal", .HeaderText = "Hasta", .Width = 100})
        Me.Controls.Add(Grid)
        Me.Controls.Add(Botones)
    End Sub

    ''' <summary>
    ''' A null or empty list returns Nothing at once, and the form is never shown.
    ''' </summary>
    Public Function Seleccionar(ListaCertificados As List(Of SelectorCertificado), TipoPrevio As EnumeracionesFiscales.TipoCertificado, ID_Previo As String) As SelectorCertificado
        _HePulsadoAceptar = False
        If ListaCertificados Is Nothing OrElse ListaCertificados.Count = 0 Then Return Nothing
        Grid.DataSource = ListaCertificados
        ' The grid selects its first row when it is first displayed, so the selection is cleared
        ' on Shown. After that, no row is chosen unless the previous certificate is found.
        AddHandler Me.Shown, Sub()
                                 Grid.ClearSelection()
                                 ' FindIndex gives -1 when no entry matches both the type and the
                                 ' identifier, and then no row is selected. Grid row indices equal
                                 ' list indices because a plain List bound to the grid is not
                                 ' sorted.
                                 Dim Previo = ListaCertificados.FindIndex(Function(C) C.TipoCertificado = TipoPrevio AndAlso C.Identificador = ID_Previo)
                                 If Previo >= 0 Then Grid.Rows(Previo).Selected = True
                             End Sub
        Me.ShowDialog()
        ' The selected row's index maps straight back to the list item, for the same reason as in
        ' the Shown handler.
        If _HePulsadoAceptar AndAlso Grid.SelectedRows.Count > 0 Then Return ListaCertificados(Grid.SelectedRows(0).Index)
        Return Nothing
    End Function

    ''' <summary>
    ''' This also handles CellDoubleClick, so double-clicking a cell, including a header cell,
    ''' accepts whatever row is selected at that moment.
    ''' </summary>
    Private Sub cmdAceptar_Click(sender As Object, e As EventArgs) Handles cmdAceptar.Click, Grid.CellDoubleClick
        _HePulsadoAceptar = True
        Me.Close()
    End Sub

    Private Sub cmdCancelar_Click(sender As Object, e As EventArgs) Handles cmdCancelar.Click
        _HePulsadoAceptar = False
        Me.Close()
    End Sub
End Class
