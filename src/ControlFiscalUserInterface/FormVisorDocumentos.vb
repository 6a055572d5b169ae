' Windows Forms dialog that lists signature results for one series and a calendar date range,
' shows the selected signed document in a browser control, and exports one or all of them as XML
' files to a chosen folder. Selecciona fills the series list and opens the form modally. Loading
' waits until OnShown; after that, changing the series or picking dates reloads the grid through
' Cargar. ResultadosFirma holds the last loaded list and is shared by row lookup and bulk export.
' Grid rows are matched back to entities by their Serie and Numero cells.
Option Explicit On
Option Strict On
Public Class FormVisorDocumentos
    Private BBDD As IControlFiscalBaseDatos
    ''' <summary>
    ''' Starts True so that setting SelectedIndex in Selecciona, which raises SelectedIndexChanged,
    ''' does not query the database before the form is shown. OnShown clears it.
    ''' </summary>
    Private flagCargando As Boolean = True
    ''' <summary>
    ''' Holds the list from the last Cargar call and stays Nothing until the first load. Lookups and
    ''' the export-all button read from it, not from the grid.
    ''' </summary>
    Private ResultadosFirma As IEnumerable(Of IResultadoFirmaEntity)


    Public Sub New()
        ' Llamada requerida por el diseñador.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Does nothing when BBDD is Nothing. Otherwise it blocks until the dialog closes.
    ''' </summary>
    Public Sub Selecciona(ByVal BBDD As IControlFiscalBaseDatos)
        If BBDD Is Nothing Then Exit Sub
        Me.BBDD = BBDD
        ComboBoxSerie.Items.AddRange(BBDD.SeriesGetLista.ToArray)
        ' Adds a placeholder item so that index 0 always exists. If there are no series, Cargar
        ' then queries using this placeholder text.
        If ComboBoxSerie.Items.Count = 0 Then ComboBoxSerie.Items.Add("#Serie inexistente#")
        ComboBoxSerie.SelectedIndex = 0
        FolderBrowserDialog1.Description = "Seleccione directorio para exportación"
        ButtonExportarDocumentos.Enabled = False
        ShowDialog()
    End Sub

    ''' <summary>
    ''' Queries results for the selected series between the start and end of the calendar selection.
    ''' When a single day is picked, both dates are the same.
    ''' </summary>
    Private Sub Cargar()
        If flagCargando Then Exit Sub
        Dim fechaIni As Date = MonthCalendar1.SelectionRange.Start
        Dim fechaFin As Date = MonthCalendar1.SelectionRange.End
        Dim serie As String = ComboBoxSerie.SelectedItem.ToString
        ' The data source must be unbound before Rows.Clear, because clearing the rows of a bound
        ' DataGridView throws.
        ResultadoFirmaEntityBindingSource.DataSource = Nothing
        DataGridViewDocumentos.Rows.Clear()
        ResultadosFirma = BBDD.ResultadoFirmaGetLista(serie, fechaIni, fechaFin)
        ResultadoFirmaEntityBindingSource.DataSource = ResultadosFirma
        ' Clears any automatic selection, so the viewer starts empty through SelectionChanged.
        DataGridViewDocumentos.ClearSelection()
        ButtonExportarDocumentos.Enabled = DataGridViewDocumentos.Rows.Count > 0
    End Sub

    Protected Overrides Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        flagCargando = False
        Cargar()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSerie.SelectedIndexChanged
        Cargar()
    End Sub

    Private Sub DataGridViewDocumentos_SelectionChanged(sender As Object, e As EventArgs) Handles DataGridViewDocumentos.SelectionChanged
        ' Resets the viewer and buttons first, so a failed lookup leaves them empty and disabled.
        WebBrowser1.DocumentText = ""
        ButtonExportarDocumentoActual.Enabled = False
        ButtonVerCorregidos.Enabled = False
        ' Obtener el documento a ver
        Dim resultado As IResultadoFirmaEntity = ObtenerResultadoSeleccionado()
        If resultado Is Nothing Then Exit Sub
        WebBrowser1.DocumentText = resultado.DocumentoFirmadoString
        ButtonExportarDocumentoActual.Enabled = True
        ' The corrections button is enabled only when earlier results exist.
        If resultado.ResultadosPrevios IsNot Nothing AndAlso resultado.ResultadosPrevios.Count > 0 Then
            ButtonVerCorregidos.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Reads the Serie and Numero cells of the first selected row by column name and resolves them
    ''' against ResultadosFirma. Any exception, such as a missing column or an empty cell, is
    ''' swallowed and gives Nothing.
    ''' </summary>
    Private Function ObtenerResultadoSeleccionado() As IResultadoFirmaEntity

        If DataGridViewDocumentos.SelectedRows.Count > 0 Then
            Try
                Dim xSerie As Integer = DataGridViewDocumentos.Columns("Serie").Index
                Dim xNumero As Integer = DataGridViewDocumentos.Columns("Numero").Index
                Dim serie As String = DataGridViewDocumentos.SelectedRows(0).Cells(xSerie).Value.ToString
                Dim numero As String = DataGridViewDocumentos.SelectedRows(0).Cells(xNumero).Value.ToString
                ' Obtener el documento a ver
                Return ObtenerResultadoPorSerieNumero(serie, numero)
            Catch ex As Exception
            End Try
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Linear search in which the first match wins. Returns Nothing when nothing is loaded or no
    ''' entry matches.
    ''' </summary>
    Private Function ObtenerResultadoPorSerieNumero(Serie As String, Numero As String) As IResultadoFirmaEntity
        If ResultadosFirma Is Nothing Then Return Nothing
        For Each resultado In ResultadosFirma
            If resultado.Serie = Serie AndAlso resultado.Numero = Numero Then
                Return resultado
            End If
        Next
        Return Nothing
    End Function


    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Cargar()
    End Sub

    Private Sub ButtonExportarDocumentoActual_Click(sender As Object, e As EventArgs) Handles ButtonExportarDocumentoActual.Click
        ' Prompts for a folder only if none has been chosen yet. Cancelling aborts the export, and
        ' a chosen folder is reused later without asking.
        If FolderBrowserDialog1.SelectedPath.Length = 0 Then
            If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            LabelDirectorio.Text = FolderBrowserDialog1.SelectedPath
        End If
        Dim resultado As IResultadoFirmaEntity = ObtenerResultadoSeleccionado()
        If resultado Is Nothing Then Exit Sub
        Dim msg = ExportarFichero(resultado)
        ' An empty string from ExportarFichero means success.
        If msg = "" Then
            MessageBox.Show("Proceso Concluido", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show($"Error exportando: {msg} ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub LabelDirectorio_Click(sender As Object, e As EventArgs) Handles LabelDirectorio.Click, ButtonSeleccionDirectorio.Click
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        LabelDirectorio.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub ButtonExportarDocumentos_Click(sender As Object, e As EventArgs) Handles ButtonExportarDocumentos.Click
        If FolderBrowserDialog1.SelectedPath.Length = 0 Then
            If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
            LabelDirectorio.Text = FolderBrowserDialog1.SelectedPath
        End If
        ' Each failure shows its own message but the loop continues. "Proceso Concluido" is shown
        ' even if some files failed.
        GroupBoxParametros.Enabled = False
        If ResultadosFirma Is Nothing OrElse ResultadosFirma.Count = 0 Then
            MessageBox.Show("La lista de documentos a exportar está vacía", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            For Each resultado In ResultadosFirma
                Dim msg = ExportarFichero(resultado)
                If msg <> "" Then
                    MessageBox.Show($"Error exportando: {msg} ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Next
            MessageBox.Show("Proceso Concluido", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
            GroupBoxParametros.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Returns an empty string on success, or otherwise an error text that includes any exception
    ''' message. The file is named Serie-Numero.xml in the selected folder; for example, Serie "A"
    ''' and Numero "15" give A-15.xml.
    ''' </summary>
    Public Function ExportarFichero(RF As IResultadoFirmaEntity) As String
        Try
            If RF Is Nothing Then Return "Objeto nulo"
            Dim contenido = RF.DocumentoFirmadoString
            If contenido Is Nothing Then Return "Contenido del XML vacío"
            Dim fichero As New IO.FileInfo(IO.Path.Combine(FolderBrowserDialog1.SelectedPath, $"{RF.Serie}-{RF.Numero}.xml"))
            If fichero.Exists Then
                fichero.Delete()
                ' Refresh reloads the cached file state after the delete, before the file is
                ' created again.
                fichero.Refresh()
            End If
            Using sw As IO.StreamWriter = fichero.CreateText
                sw.Write(contenido)
                sw.Close()
            End Using
            Return ""
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    Private Sub ButtonVerCorregidos_Click(sender As Object, e As EventArgs) Handles ButtonVerCorregidos.Click
        ' Abrir un formulario hijo
        Dim resultado As IResultadoFirmaEntity = ObtenerResultadoSeleccionado()
        If resultado Is Nothing Then Exit Sub
        ' Using disposes the child form once Selecciona returns.
        Using f As New FormVisorDocumentosCorregidos
            f.Selecciona(resultado)
        End Using

    End Sub

    Private Sub ButtonSalir_Click(sender As Object, e As EventArgs) Handles ButtonSalir.Click
        Me.Close()
    End Sub

End Class
