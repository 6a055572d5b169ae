''' <summary>
''' Shows a modal grid of device entries from a dictionary, with the key in a hidden column and the
''' value as the visible description. It returns the key of the selected row, or an empty string if
''' the user did not press accept. Seleccionar builds the grid, then works out the starting row from
''' the previous ID and shows the dialog. The Shown handler selects that starting row. The button
''' handlers set the flag that Seleccionar reads once ShowDialog returns.
''' </summary>
Public Class FormSeleccionNumSerieDispositivo

    Private _HePulsadoAceptar As Boolean

    Private _SeleccionInicial As Integer

    ''' <summary>
    ''' Seleccionar de entre los IDs de dispositivos pasados.
    ''' </summary>
    ''' <param name="ListaDispositivosDisponibles">IDs válidos para la instalación</param>
    ''' <param name="ID_Previo">ID anteriormente usado, desde el que se parte</param>
    ''' <returns>ID o blanco si cancela</returns>
    Public Function Seleccionar(ByVal ListaDispositivosDisponibles As Dictionary(Of String, String), ByVal ID_Previo As String) As String

        ' Reset on every call, so closing the window any way other than the accept button returns
        ' an empty string.
        Me._HePulsadoAceptar = False

        If ListaDispositivosDisponibles Is Nothing OrElse ListaDispositivosDisponibles.Count = 0 Then Return ""

        Me.InicializaGridDISPOSITIVO(ListaDispositivosDisponibles, ID_Previo)
        Me.ShowDialog()

        If Me._HePulsadoAceptar Then
            Try
                If Me.DataGridViewID_DISPOSITIVO.SelectedRows.Count > 0 Then
                    ' Cell 0 is the hidden ID column, which holds the dictionary key.
                    Return Me.DataGridViewID_DISPOSITIVO.SelectedRows(0).Cells(0).Value
                End If
            Catch ex As Exception
            End Try
        End If

        Return ""

    End Function
    Private Sub cmdAceptar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdAceptar.Click
        Me._HePulsadoAceptar = True
        Me.Close()
    End Sub
    Private Sub cmdCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmdCancelar.Click
        Me._HePulsadoAceptar = False
        Me.Close()
    End Sub

    Private Sub InicializaGridDISPOSITIVO(ByVal ListaDispositivosDisponibles As Dictionary(Of String, String), ByVal ID_Previo As String)

        Dim ListaDispositivos = (From DatoDispositivo As KeyValuePair(Of String, String) In ListaDispositivosDisponibles).ToArray()

        Me.DataGridViewID_DISPOSITIVO.Columns.Clear()
        'Configuramos el origen de datos y las columnas
        Me.DataGridViewID_DISPOSITIVO.Columns.Clear()

        ' The grid generates its columns from the KeyValuePair properties, and the code below
        ' takes index 0 as the key and index 1 as the value.
        Me.DataGridViewID_DISPOSITIVO.DataSource = ListaDispositivos
        Me.DataGridViewID_DISPOSITIVO.SelectionMode = Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridViewID_DISPOSITIVO.EditMode = DataGridViewEditMode.EditProgrammatically

        With Me.DataGridViewID_DISPOSITIVO.Columns.Item(0)
            .Name = "ID"
            .Visible = False
        End With

        With Me.DataGridViewID_DISPOSITIVO.Columns.Item(1)
            .Name = "Descripcion"
            .HeaderText = "Descripción"
            .Width = 550
            .Visible = True
        End With

        If Me.DataGridViewID_DISPOSITIVO.SelectedRows.Count > 0 Then Me.DataGridViewID_DISPOSITIVO.ClearSelection()

        Dim Fila As Integer
        ' If ID_Previo matches no key, the first row stays preselected. For example, with keys A,
        ' B and C and a previous ID of B, the loop stops with Fila set to 1.
        Me._SeleccionInicial = 0
        Fila = 0

        For Each Dato In ListaDispositivosDisponibles
            If Dato.Key = ID_Previo Then
                Me._SeleccionInicial = Fila
                Exit For
            End If
            Fila = Fila + 1
        Next

    End Sub

    Private Sub FormSeleccionExencionIVA_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        Try
            Me.DataGridViewID_DISPOSITIVO.ClearSelection()
            ' Uses the row index stored by InicializaGridDISPOSITIVO. Any exception is swallowed,
            ' which leaves the grid with no selection.
            Me.DataGridViewID_DISPOSITIVO.Rows(Me._SeleccionInicial).Selected = True
            Me.DataGridViewID_DISPOSITIVO.CurrentCell = Me.DataGridViewID_DISPOSITIVO.Rows(Me._SeleccionInicial).Cells("Descripcion")
        Catch ex As Exception
        End Try
    End Sub
End Class
