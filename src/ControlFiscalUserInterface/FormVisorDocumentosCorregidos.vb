' Shows the earlier signed versions (corrections) of one fiscal document in a modal window and
' exports their XML to a folder. Selecciona stores the result, fills the list with one entry per
' correction and opens the dialog. When the form is shown, the first entry is selected, which
' makes MostrarCorreccion render that correction's XML and its web submission data. Both export
' buttons share the folder held by FolderBrowserDialog1, asking for one only when none is set yet.
' Each file is written through ExportarFichero, which reports problems as a returned message
' instead of throwing.
Imports System.IO

Public Class FormVisorDocumentosCorregidos

    ''' <summary>
    ''' Set only by Selecciona; MostrarCorreccion and the export buttons read it.
    ''' </summary>
    Private RF As IResultadoFirmaEntity

    ''' <summary>
    ''' Returns without opening the form when RF or its list of previous results is Nothing.
    ''' ShowDialog blocks until the form closes. Entries are 1-based labels, so with three previous
    ''' results the list shows 1, 2, 3 and entry "2" is ResultadosPrevios index 1.
    ''' </summary>
    Sub Selecciona(RF As IResultadoFirmaEntity)

        If RF Is Nothing Then Exit Sub
        If RF.ResultadosPrevios Is Nothing Then Exit Sub

        Me.RF = RF

        lblSerie.Text = RF.Serie
        lblNumero.Text = RF.Numero

        ListBoxCorregidos.Items.Clear()
        Dim NumCorreccion As Integer = 1
        For Each ResultadoPrevio As ResultadoFirmaOld In RF.ResultadosPrevios
            ListBoxCorregidos.Items.Add($"{NumCorreccion}")
            NumCorreccion += 1
        Next

        FolderBrowserDialog1.Description = "Seleccione directorio para exportación"

        Me.ShowDialog()

    End Sub

    ''' <summary>
    ''' Setting SelectedIndex raises SelectedIndexChanged, so the first correction is displayed
    ''' without a user click.
    ''' </summary>
    Private Sub FormVisorDocumentosCorregidos_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        If ListBoxCorregidos.Items.Count > 0 Then
            ListBoxCorregidos.SelectedIndex = 0
        End If
    End Sub

    Private Sub ListBoxCorregidos_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBoxCorregidos.SelectedIndexChanged
        MostrarCorreccion(ListBoxCorregidos.SelectedIndex)
    End Sub

    Private Sub MostrarCorreccion(indice As Integer)

        ' SelectedIndex is -1 when nothing is selected, so this guard keeps Item() from being
        ' called with an invalid index.
        If indice < 0 OrElse indice > RF.ResultadosPrevios.Count - 1 Then Exit Sub

        ' Any failure is shown to the user. Fields set before it keep the new values and the rest keep the
        ' previous correction's.
        Try

            Dim PrevioRF As ResultadoFirmaOld = RF.ResultadosPrevios.Item(indice)

            WebBrowser1.DocumentText = PrevioRF.DocumentoFirmadoString()
            lblCodigoSeguimientoWeb.Text = PrevioRF.CodigoSeguimientoWeb
            lblEstadoFacturaWeb.Text = EnumeracionesFiscales.DescripcionEstadoFactura(PrevioRF.EstadoFacturaWeb)
            lblFechaPresentacionWeb.Text = PrevioRF.FechaPresentacionWeb.ToShortDateString()
            lblMensajeWeb.Text = PrevioRF.MensajeWeb

        Catch ex As Exception
            MessageBox.Show($"Error mostrando la corrección {indice + 1}: {ex.Message} ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Keeps Cargar from acting until OnShown clears it.
    ''' </summary>
    Dim flagCargando As Boolean = True

    Private Sub Cargar()

        If flagCargando Then Exit Sub

        ResultadoFirmaEntityBindingSource.DataSource = Nothing

    End Sub

    ''' <summary>
    ''' MyBase.OnShown raises the Shown event first, so the first correction is already selected
    ''' before Cargar clears the binding source.
    ''' </summary>
    Protected Overrides Sub OnShown(ByVal e As System.EventArgs)
        MyBase.OnShown(e)
        flagCargando = False
        Cargar()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
        Cargar()
    End Sub

    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs)
        Cargar()
    End Sub

    Private Sub ButtonExportarDocumentoActual_Click(sender As Object, e As EventArgs) Handles ButtonExportarDocumentoActual.Click

        ' An empty path means no folder has been chosen yet. Cancelling the dialog aborts the
        ' export, and later clicks reuse the chosen folder.
        If FolderBrowserDialog1.SelectedPath.Length = 0 Then
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                LabelDirectorio.Text = FolderBrowserDialog1.SelectedPath
            Else
                Exit Sub
            End If
        End If

        ' With no selection the index is -1, and ExportarFichero answers "Índice incorrecto".
        Dim Mensaje As String = ExportarFichero(RF, ListBoxCorregidos.SelectedIndex)
        If Mensaje = "" Then
            MessageBox.Show("Proceso Concluido", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show($"Error exportando: {Mensaje} ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Handles both the label and the button. Cancelling keeps the previous folder.
    ''' </summary>
    Private Sub LabelDirectorio_Click(sender As Object, e As EventArgs) Handles LabelDirectorio.Click, ButtonSeleccionDirectorio.Click

        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            LabelDirectorio.Text = FolderBrowserDialog1.SelectedPath
        End If

    End Sub

    Private Sub ButtonSalir_Click(sender As Object, e As EventArgs) Handles ButtonSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns an empty string on success, otherwise a message. The file is named
    ''' Serie-Numero_Correccion_n.xml with n = indice + 1, so series A, number 15, index 0 gives
    ''' A-15_Correccion_1.xml in the selected folder.
    ''' </summary>
    Function ExportarFichero(RF As IResultadoFirma, indice As Integer) As String

        Try

            ' BUSCO EL XML DEL DOCUMENTO
            If RF Is Nothing OrElse RF.ResultadosPrevios Is Nothing Then
                Return "Objeto nulo"
            End If

            If indice < 0 OrElse indice > RF.ResultadosPrevios.Count - 1 Then
                Return "Índice incorrecto"
            End If

            Dim PrevioRF As ResultadoFirmaOld = RF.ResultadosPrevios.Item(indice)

            Dim ContenidoXML As String = PrevioRF.DocumentoFirmadoString()
            If ContenidoXML Is Nothing Then
                Return "Contenido del XML vacío"
            End If

            ' CONSTRUIR NOMBRE DE FICHERO XML
            Dim RutaFichero As FileInfo = New FileInfo(Path.Combine(FolderBrowserDialog1.SelectedPath, String.Format("{0}-{1}_Correccion_{2}.xml", RF.Serie, RF.Numero, indice + 1)))
            ' An existing file of that name is deleted so the export replaces it. Refresh updates
            ' the cached FileInfo state before CreateText.
            If RutaFichero.Exists Then
                RutaFichero.Delete()
                RutaFichero.Refresh()
            End If

            Using sw As StreamWriter = RutaFichero.CreateText()
                sw.Write(ContenidoXML)
                sw.Close()
            End Using

            Return ""

        Catch ex As Exception
            ' Any exception, such as a bad path or a denied write, becomes the returned message.
            Return ex.Message
        End Try

    End Function

    Private Sub ButtonExportarDocumentos_Click(sender As Object, e As EventArgs) Handles ButtonExportarDocumentos.Click

        If RF Is Nothing OrElse RF.ResultadosPrevios Is Nothing OrElse RF.ResultadosPrevios.Count = 0 Then
            MessageBox.Show("La lista de documentos a exportar está vacía", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        If FolderBrowserDialog1.SelectedPath.Length = 0 Then
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
                LabelDirectorio.Text = FolderBrowserDialog1.SelectedPath
            Else
                Exit Sub
            End If
        End If

        ' A failing correction shows its error and the loop goes on with the next one. The final
        ' "Proceso Concluido" appears even when some files failed.
        For indice As Integer = 0 To RF.ResultadosPrevios.Count - 1

            Dim Mensaje As String = ExportarFichero(RF, indice)
            If Mensaje <> "" Then
                MessageBox.Show($"Error exportando: {Mensaje} ", "Error", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Next

        MessageBox.Show("Proceso Concluido", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


End Class
