''' <summary>
''' Shows fiscal submission results in a grid filtered by invoice series and calendar date range,
''' and offers bulk actions that change their stored state. Selecciona receives the database,
''' submission manager and configuration, fills the series combo and opens the form modally. Loading
''' is held back by flagCargando until OnShown, after which changing the series or the date reloads
''' through Cargar. ListaResultadosEnMemoria holds whatever set was loaded last, whether by Cargar
''' or by the pending/error buttons, and is shared by export, lookup and reset actions. Most actions
''' that change records save each one through ResultadoFirmaSet and then call Cargar, which brings
''' the grid back to the series and date filter.
''' </summary>
Public Class FormVisorEnvios
    Private BaseDatos As IControlFiscalBaseDatos
    Private GestorEnviosWeb As GestorEnviosInternet
    Private ListaConfig As ClsControlFiscal_ConfigLista


    ''' <summary>
    ''' Starts True so that setting the combo's SelectedIndex in Selecciona, which raises
    ''' SelectedIndexChanged, does not query the database before the form is shown. OnShown clears
    ''' it.
    ''' </summary>
    Private flagCargando As Boolean = True
    ''' <summary>
    ''' fechaini, fechafin and SerieSeleccionada hold the filter used by the last Cargar. The manual
    ''' send reuses fechaini and SerieSeleccionada.
    ''' </summary>
    Private fechaini As Date
    Private fechafin As Date
    Private SerieSeleccionada As String

    ''' <summary>
    ''' Cutoff for the FechaPresentacionWeb column. Dates on or before it are shown blank.
    ''' </summary>
    Dim FechaMinima As Date = New Date(2000, 1, 1)

    ''' <summary>
    ''' The records currently bound to the grid. Selected rows are mapped back to these objects by
    ''' series and number, and when nothing is selected, export and mark-as-not-sent act on the
    ''' whole list.
    ''' </summary>
    Private ListaResultadosEnMemoria As IEnumerable(Of IResultadoFirmaEntity)

    Public Sub Selecciona(BaseDatos As IControlFiscalBaseDatos,
            GestorEnviosWeb As GestorEnviosInternet,
            ListaConfig As ClsControlFiscal_ConfigLista)
        ' With no database the method returns before ShowDialog, so the form never opens.
        If BaseDatos Is Nothing Then Exit Sub

        Me.GestorEnviosWeb = GestorEnviosWeb

        Me.BaseDatos = BaseDatos
        Me.ListaConfig = ListaConfig

        ComboBoxSerie.Items.AddRange(BaseDatos.SeriesGetLista().ToArray)
        ' A placeholder item keeps SelectedIndex = 0 valid and gives Cargar something to pass as
        ' the series when the database returns none.
        If ComboBoxSerie.Items.Count = 0 Then ComboBoxSerie.Items.Add("#Serie inexistente#")
        ComboBoxSerie.SelectedIndex = 0

        DataGrid.MultiSelect = True

        PanelProcesando.Visible = False

        ' Blocks until the form closes. The first load happens in OnShown, not here.
        ShowDialog()
    End Sub

    Private Sub Cargar()
        ' Skips loading while the form is still being set up in Selecciona.
        If flagCargando Then Exit Sub

        ' Both ends of the calendar selection are kept. For a single clicked day, Start and End
        ' are the same date.
        fechaini = MonthCalendar1.SelectionRange.Start
        fechafin = MonthCalendar1.SelectionRange.End

        SerieSeleccionada = ComboBoxSerie.SelectedItem.ToString()

        ' The binding source is detached before the rows are cleared, so the grid is rebuilt from
        ' the new list and not from the previous one.
        ResultadoFirmaEntityBindingSource.DataSource = Nothing
        DataGrid.Rows.Clear()

        ListaResultadosEnMemoria = BaseDatos.ResultadoFirmaGetLista(SerieSeleccionada, fechaini, fechafin)

        ResultadoFirmaEntityBindingSource.DataSource = ListaResultadosEnMemoria

        'Quitar puntero de Datagrid
        DataGrid.ClearSelection()

    End Sub

    Private Sub ButtonSalir_Click(sender As Object, e As EventArgs) Handles ButtonSalir.Click
        Close()
    End Sub

    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        ' The flag is cleared before the first Cargar, because Cargar returns at once while it is
        ' still True.
        flagCargando = False
        Cargar()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSerie.SelectedIndexChanged
        Cargar()
    End Sub

    Private Sub MonthCalendar1_DateSelected(sender As Object, e As DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        Cargar()
    End Sub

    Private Sub DataGrid_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DataGrid.CellFormatting
        Select Case DataGrid.Columns(e.ColumnIndex).Name
            Case "FechaPresentacionWeb"
                ' Null or DBNull cells keep their default display. Casting them to Date would
                ' throw.
                If e.Value Is Nothing OrElse e.Value.GetType().Equals(GetType(System.DBNull)) Then Exit Sub

                Dim fechaX As Date = e.Value
                ' A record whose web submission date is 2000-01-01 or any earlier date, such as
                ' 1900-01-01, shows an empty cell instead of that placeholder date.
                If fechaX <= FechaMinima Then
                    e.Value = ""
                End If

            Case "EstadoDescrip"
                Dim IdEstado As EnumeracionesFiscales.TipoEstadoFactura = Nothing
                Console.WriteLine("Fila: " & e.RowIndex)
                Try
                    ' The text and colours come from the row's bound record and not from the cell
                    ' value, so EstadoFacturaWeb decides both the description and the colour.
                    Dim row = DataGrid.Rows(e.RowIndex)
                    Dim ResultadoFirma As IResultadoFirmaEntity = row.DataBoundItem
                    e.Value = EnumeracionesFiscales.DescripcionEstadoFactura(ResultadoFirma.EstadoFacturaWeb)

                    Select Case ResultadoFirma.EstadoFacturaWeb
                        Case EnumeracionesFiscales.TipoEstadoFactura.Correcto
                            e.CellStyle.ForeColor = Color.WhiteSmoke
                            e.CellStyle.BackColor = Color.DarkGreen
                        Case EnumeracionesFiscales.TipoEstadoFactura.Incorrecto
                            e.CellStyle.ForeColor = Color.LightYellow
                            e.CellStyle.BackColor = Color.DarkRed
                        Case EnumeracionesFiscales.TipoEstadoFactura.SinCertificado
                            e.CellStyle.ForeColor = Color.LightYellow
                            e.CellStyle.BackColor = Color.DarkRed
                        Case EnumeracionesFiscales.TipoEstadoFactura.SinSede
                            e.CellStyle.ForeColor = Color.LightYellow
                            e.CellStyle.BackColor = Color.DarkRed
                        Case EnumeracionesFiscales.TipoEstadoFactura.LoteSinLROE
                            e.CellStyle.ForeColor = Color.WhiteSmoke
                            e.CellStyle.BackColor = Color.DarkOrange

                        ' States without their own branch, SinVerificar for example, fall back to
                        ' black on white.
                        Case Else
                            e.CellStyle.ForeColor = Color.Black
                            e.CellStyle.BackColor = Color.White
                    End Select

                Catch ex As Exception
                    ' Any failure while reading the bound record, such as a row with no
                    ' DataBoundItem, leaves the cell blank with default colours so formatting does
                    ' not throw.
                    e.Value = ""
                    e.CellStyle.ForeColor = Color.Black
                    e.CellStyle.BackColor = Color.White
                End Try
        End Select
    End Sub

    Private Sub btnEnvioManual_Click(sender As Object, e As EventArgs) Handles btnEnvioManual.Click
        ' The date passed is the start of the last loaded range, not the live calendar selection.
        ' The grid is reloaded afterwards so that states changed by the send appear.
        Using f As New FormProgresoEnvios()
            f.Seleccionar(GestorEnviosWeb, FormProgresoEnvios.TipoOperacion.ActualizacionManual,
                          fechaini, SerieSeleccionada, False)
        End Using

        Cargar()
    End Sub

    Private Sub btnVerSoloPendientes_Click(sender As Object, e As EventArgs) Handles btnVerSoloPendientes.Click
        ResultadoFirmaEntityBindingSource.DataSource = Nothing
        DataGrid.Rows.Clear()

        ' Replaces the in-memory list with the records in SinVerificar state. The calendar and
        ' series filter is not applied here, and later export or reset actions work on this list
        ' until the next Cargar.
        ListaResultadosEnMemoria = BaseDatos.ResultadoFirmaGetLista("", New EnumeracionesFiscales.TipoEstadoFactura() {EnumeracionesFiscales.TipoEstadoFactura.SinVerificar})

        ResultadoFirmaEntityBindingSource.DataSource = ListaResultadosEnMemoria

        'Quitar puntero de Datagrid
        DataGrid.ClearSelection()

    End Sub

    Private Sub btnVerSoloErroneos_Click(sender As Object, e As EventArgs) Handles btnVerSoloErroneos.Click
        ResultadoFirmaEntityBindingSource.DataSource = Nothing
        DataGrid.Rows.Clear()

        ' Same as the pending view, but lists records whose state is SinCertificado or Incorrecto.
        ListaResultadosEnMemoria = BaseDatos.ResultadoFirmaGetLista("", New EnumeracionesFiscales.TipoEstadoFactura() {EnumeracionesFiscales.TipoEstadoFactura.SinCertificado,
                                                                    EnumeracionesFiscales.TipoEstadoFactura.Incorrecto})

        ResultadoFirmaEntityBindingSource.DataSource = ListaResultadosEnMemoria

        'Quitar puntero de Datagrid
        DataGrid.ClearSelection()

    End Sub

    Private Sub btnReiniciarEstadoCorrecto_Click(sender As Object, e As EventArgs) Handles btnReinicioCorrectos.Click
        ' Walks the loaded list, not the selection, so every Correcto record currently shown is
        ' reset to SinVerificar and its InfoEpigrafes cleared before it is saved.
        For Each RF In ListaResultadosEnMemoria

            If RF.EstadoFacturaWeb <> EnumeracionesFiscales.TipoEstadoFactura.Correcto Then Continue For

            RF.InfoEpigrafes = Nothing
            RF.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.SinVerificar
            Dim exito As Boolean = BaseDatos.ResultadoFirmaSet(RF)

        Next

        ' Reloads with the calendar and series filter, which also leaves any pending or error view
        ' that was shown before.
        Cargar()

    End Sub

    Private Sub btnReiniciaSinLROE_Click(sender As Object, e As EventArgs) Handles btnReiniciaSinLROE.Click
        ' Loads every LoteSinLROE record regardless of the grid filter. Records dated in a year
        ' before 2023 are left unchanged, and the rest are reset to SinVerificar.
        Dim listaREVISARLROE = BaseDatos.ResultadoFirmaGetLista("", New EnumeracionesFiscales.TipoEstadoFactura() {EnumeracionesFiscales.TipoEstadoFactura.LoteSinLROE})

        For Each RF In listaREVISARLROE

            If RF.Fecha.Year < 2023 Then Continue For

            RF.InfoEpigrafes = Nothing
            RF.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.SinVerificar
            Dim actualizado = BaseDatos.ResultadoFirmaSet(RF)

        Next
    End Sub

    Private Sub btnReiniciarEstadoEnvioEpigrafes_Click(sender As Object, e As EventArgs) Handles btnReiniciarEstadoEnvioEpigrafes.Click
        ' Resets Incorrecto records whose MensajeWeb contains the searched code anywhere in the
        ' text, clearing InfoEpigrafes first.
        Dim listaEnviosConError = BaseDatos.ResultadoFirmaGetLista("", New EnumeracionesFiscales.TipoEstadoFactura() {EnumeracionesFiscales.TipoEstadoFactura.Incorrecto})
        Dim MensajeErrorBuscado = "B4_2000080"

        For Each RF In listaEnviosConError

            If Not RF.MensajeWeb.Contains(MensajeErrorBuscado) Then Continue For

            RF.InfoEpigrafes = Nothing
            RF.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.SinVerificar
            Dim actualizado = BaseDatos.ResultadoFirmaSet(RF)
        Next

        Cargar()
    End Sub
    Private Sub btnReiniciarEstadoEnvioFecha_Click(sender As Object, e As EventArgs) Handles btnReiniciarEstadoEnvioFecha.Click
        Dim listaEnviosConError = BaseDatos.ResultadoFirmaGetLista("", New EnumeracionesFiscales.TipoEstadoFactura() {EnumeracionesFiscales.TipoEstadoFactura.Incorrecto})
        Dim MensajeErrorBuscado = "004-"
        Dim cont_pendientes, cont_ignorados As Integer

        For Each RF In listaEnviosConError

            ' Only messages that begin with the prefix match. The same text later in the message
            ' does not.
            If Not RF.MensajeWeb.StartsWith(MensajeErrorBuscado) Then Continue For

            ' Records dated after today are counted and left alone. If today is the 10th, a record
            ' dated the 11th is ignored and one dated the 10th is reset. InfoEpigrafes is kept in
            ' this path.
            If RF.Fecha > Date.Today Then
                cont_ignorados += 1
            Else
                cont_pendientes += 1
                RF.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.SinVerificar
                Dim actualizado = BaseDatos.ResultadoFirmaSet(RF)
            End If

        Next

        Cargar()

        MessageBox.Show(Me, $"PROCESO FINALIZADO{vbCrLf}Realizados: {cont_pendientes}{vbCrLf}Ignorados por límite de fecha: {cont_ignorados}", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


    Private Sub btnExportarXML_Click(sender As Object, e As EventArgs) Handles btnExportarXML.Click

        Dim directorio As String = Nothing
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            directorio = FolderBrowserDialog1.SelectedPath
        End If

        ' A cancelled dialog leaves directorio as Nothing, so the export stops here.
        If String.IsNullOrEmpty(directorio) Then Exit Sub

        'Seleccionadas por el usuario
        For Each s As DataGridViewRow In DataGrid.SelectedRows

            ' Each selected grid row is matched to its in-memory record by series and number. Rows
            ' with no match are skipped.
            Dim SerieX As String = s.Cells("Serie").Value.ToString
            Dim NumeroX As String = s.Cells("Numero").Value.ToString

            Dim ResultadoFirma = LocalizaResultadoFirma(SerieX, NumeroX)
            If ResultadoFirma Is Nothing Then Continue For

            ExportarXML_DesdeResultadFirma(ResultadoFirma, directorio)
        Next

        ' With no row selected, every loaded record is exported.
        If DataGrid.SelectedRows.Count = 0 Then
            'Caso de exportar todas
            For Each ResultadoFirma In ListaResultadosEnMemoria
                ExportarXML_DesdeResultadFirma(ResultadoFirma, directorio)
            Next
        End If


        ' Shown even if some or all of the files were not written, because write errors are
        ' swallowed per record.
        MessageBox.Show(Me, "SE HAN EXPORTADO LOS XML A:" & vbCrLf & directorio, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Writes the signed document as Serie-Numero.xml in the chosen folder, replacing any existing
    ''' file with that name. Records without a signed document are skipped, and any IO error is
    ''' silently ignored.
    ''' </summary>
    Sub ExportarXML_DesdeResultadFirma(R As IResultadoFirmaEntity, DirectorioExportacion As String)
        Try
            Dim xmlstr = R.DocumentoFirmadoString()
            If xmlstr Is Nothing Then Exit Sub

            Dim fi As New IO.FileInfo(IO.Path.Combine(DirectorioExportacion, $"{R.Serie}-{R.Numero}.xml"))
            If fi.Exists Then
                ' Refresh updates the cached FileInfo after the delete, before CreateText opens a
                ' new file.
                fi.Delete()
                fi.Refresh()
            End If

            Using fs = fi.CreateText()
                fs.Write(xmlstr)
                fs.Close()
            End Using
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Linear search of the loaded list that returns the first record whose series and number equal
    ''' the text taken from the grid cells, or Nothing when there is none.
    ''' </summary>
    Private Function LocalizaResultadoFirma(Serie As String, Numero As String) As IResultadoFirmaEntity

        For Each R In ListaResultadosEnMemoria
            If R.Serie = Serie AndAlso R.Numero = Numero Then
                Return R
            End If
        Next

        Return Nothing

    End Function

    Private Sub btnImportarXML_Corregido_Click(sender As Object, e As EventArgs) Handles btnImportarXML_Corregido.Click

        ' Exactly one row must be selected, because the corrected XML is imported into a single
        ' record.
        If DataGrid.SelectedRows.Count = 0 Then
            'Seleccionada una línea
            MessageBox.Show(Me, "Error: debe seleccionar una línea", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        ElseIf DataGrid.SelectedRows.Count > 1 Then
            'Seleccionada una línea
            MessageBox.Show(Me, "Error: solo puede seleccionar una línea", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim SerieX As String = DataGrid.SelectedRows(0).Cells("Serie").Value.ToString
        Dim NumeroX As String = DataGrid.SelectedRows(0).Cells("Numero").Value.ToString

        Dim RF = LocalizaResultadoFirma(SerieX, NumeroX)
        If RF Is Nothing Then Exit Sub


        ' The processor is found through the series: series to terminal to processor. Nothing
        ' means the configuration has no processor for that terminal.
        Dim ProcesadorX = BuscarProcesadorFiscal(SerieX)
        If ProcesadorX Is Nothing Then
            MessageBox.Show(Me, "Error: procesador fiscal no encontrado. Posible error de configuración", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        'Comprobamos si existe alguna validación adicional por parte del procesador
        Dim ValidacionExtra = ProcesadorX.PuedoCorregirDocumento(RF)
        If ValidacionExtra <> "" Then
            MessageBox.Show(Me, ValidacionExtra, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim rutaXML As String = Nothing
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "XML (*.xml)|*.xml"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            rutaXML = OpenFileDialog1.FileName
        End If

        If String.IsNullOrEmpty(rutaXML) Then
            Exit Sub
        End If

        ' An empty return means the import succeeded. Otherwise the text is the error to display,
        ' and no reload happens.
        Dim ErrorX = ProcesadorX.ImportarXML_Corregido(RF, rutaXML)

        If ErrorX <> "" Then
            MessageBox.Show(Me, ErrorX, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Cargar()

        MessageBox.Show(Me, "PROCESO FINALIZADO", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btnReiniciarErrorEnvioPorCertificado_Click(sender As Object, e As EventArgs) Handles btnReiniciarErrorEnvioPorCertificado.Click
        Dim listaEnviosConError = BaseDatos.ResultadoFirmaGetLista("", New EnumeracionesFiscales.TipoEstadoFactura() {EnumeracionesFiscales.TipoEstadoFactura.Incorrecto})
        Dim MensajeErrorCertificadoRemitenteFiltrar = "001-Certificado remitente"

        For Each RF In listaEnviosConError

            ' Matches on the text anywhere in MensajeWeb. Matching Incorrecto records are reset to
            ' SinVerificar with InfoEpigrafes cleared.
            If Not RF.MensajeWeb.Contains(MensajeErrorCertificadoRemitenteFiltrar) Then Continue For

            RF.InfoEpigrafes = Nothing
            RF.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.SinVerificar
            Dim actualizado = BaseDatos.ResultadoFirmaSet(RF)

        Next

        Cargar()

    End Sub

    Private Sub btnReinicioErroresEsquema_Click(sender As Object, e As EventArgs) Handles btnReinicioErroresEsquema.Click

        ' Takes the start date straight from the calendar and not from fechaini.
        Dim dia = MonthCalendar1.SelectionRange.Start

        Dim respuesta = MessageBox.Show(Me, $"¿DESEA REINICIAR LOS ERRORES DE ESQUEMA DESDE LA FECHA INICIAL {dia.ToShortDateString} ?", "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If respuesta <> DialogResult.Yes Then Exit Sub

        ' Making the panel visible, refreshing it and calling DoEvents gets it painted before the
        ' long synchronous work blocks the UI thread.
        PanelProcesando.Visible = True
        PanelProcesando.BringToFront()
        PanelProcesando.Refresh()
        Application.DoEvents()

        ' The returned count of corrected records is only shown in the final message.
        Dim corregido = CorrectorErroresEsquema.Corregir(BaseDatos, ListaConfig, dia)

        PanelProcesando.Visible = False

        Cargar()

        MessageBox.Show(Me, $"PROCESO FINALIZADO. CORREGIDOS: {corregido}", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


    Private Sub btnReinicioSinLROE_Click(sender As Object, e As EventArgs) Handles btnReinicioSinLROE.Click
        Dim respuesta = MessageBox.Show(Me, $"¿DESEA REINICIAR EL ESTADO 'SIN LROE' PARA LA FECHA CONFIGURADA ACTUAL?",
                                        "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If respuesta <> DialogResult.Yes Then Exit Sub

        PanelProcesando.Visible = True
        PanelProcesando.BringToFront()
        PanelProcesando.Refresh()
        Application.DoEvents()

        Dim cont As Integer = 0

        Dim listaREVISARLROE = BaseDatos.ResultadoFirmaGetLista("", New EnumeracionesFiscales.TipoEstadoFactura() {EnumeracionesFiscales.TipoEstadoFactura.LoteSinLROE})
        For Each RF In listaREVISARLROE

            'Consultar si ha sido revisado y desbloqueado
            Dim info = ListaConfig.InfoGlobal(RF.Terminal)
            Dim fecha_ini_desbloqueada = info.ConfigUsuario.LROE_FechaInicial
            If RF.Fecha < fecha_ini_desbloqueada Then Continue For

            RF.InfoEpigrafes = Nothing
            RF.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.SinVerificar
            Dim actualizado = BaseDatos.ResultadoFirmaSet(RF)
            ' Counts records sent to ResultadoFirmaSet, whatever it returned.
            cont += 1

        Next

        PanelProcesando.Visible = False

        Cargar()

        MessageBox.Show(Me, $"PROCESO FINALIZADO. {cont} REGISTROS PROCESADOS", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btnMarcarNoEviado_Click(sender As Object, e As EventArgs) Handles btnMarcarNoEviado.Click

        Dim respuesta As DialogResult
        If DataGrid.SelectedRows.Count = 0 Then
            respuesta = MessageBox.Show(Me, $"¿DESEA MARCAR COMO NO ENVIADOS TODOS LOS ENVÍOS CORRECTOS CARGADOS EN MEMORIA?",
                                        "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        Else
            respuesta = MessageBox.Show(Me, $"¿DESEA MARCAR COMO NO ENVIADOS TODOS LOS ENVÍOS CORRECTOS DE LA SELECCIÓN?",
                                        "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        End If

        If respuesta <> DialogResult.Yes Then Exit Sub

        PanelProcesando.Visible = True
        PanelProcesando.BringToFront()
        PanelProcesando.Refresh()
        Application.DoEvents()

        'Seleccionadas por el usuario
        For Each s As DataGridViewRow In DataGrid.SelectedRows

            Dim SerieX As String = s.Cells("Serie").Value.ToString
            Dim NumeroX As String = s.Cells("Numero").Value.ToString

            Dim ResultadoFirma = LocalizaResultadoFirma(SerieX, NumeroX)
            If ResultadoFirma Is Nothing Then Continue For

            MarcarComoNoLeido(ResultadoFirma)
        Next

        ' With no selection the whole loaded list is marked, which the first confirmation prompt
        ' asks about.
        If DataGrid.SelectedRows.Count = 0 Then
            For Each ResultadoFirma In ListaResultadosEnMemoria
                MarcarComoNoLeido(ResultadoFirma)
            Next
        End If


        PanelProcesando.Visible = False

        Cargar()

        MessageBox.Show(Me, "PROCESO FINALIZADO", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub MarcarComoNoLeido(RF As IResultadoFirmaEntity)
        RF.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.SinVerificar
        Dim actualizado = BaseDatos.ResultadoFirmaSet(RF)
    End Sub

    ''' <summary>
    ''' Returns what ListaConfig.ProcesadorFiscal gives for the terminal mapped from the series. The
    ''' import handler treats Nothing as a configuration error.
    ''' </summary>
    Private Function BuscarProcesadorFiscal(SerieFactura As String) As ProcesadorFiscal
        Dim TerminalX = ListaConfig.TerminalDeFacturacionObtenidoDeSerie(SerieFactura)
        Return ListaConfig.ProcesadorFiscal(TerminalX)
    End Function

    ''' <summary>
    ''' Prefers the terminal configured for the document's series. If the series is empty or maps to
    ''' an empty terminal, it falls back to the terminal stored in the document itself.
    ''' </summary>
    Private Function ObtenerTerminalDeFacturacion(Documento As IDocumentoFiscalNativo) As String
        Dim SerieX = Documento.SerieDeFactura()

        If Not String.IsNullOrEmpty(SerieX) Then
            Dim TerminalX = ListaConfig.TerminalDeFacturacionObtenidoDeSerie(SerieX)
            If TerminalX <> "" Then
                Return TerminalX
            End If
        End If

        'En caso de que nos falle algo, por defecto asumimos el terminal codificado en el documento
        Return Documento.TerminalDeFactura().ToString()
    End Function

    Private Sub btnFacturaHuerfana_Click(sender As Object, e As EventArgs) Handles btnFacturaHuerfana.Click
        Using f As New FormSeleccionFacturaHuerfana()
            Dim Resultado = f.Seleccionar()

            ' Item4 carries the confirmation. Item1 to Item3 are the series, number and terminal
            ' passed to GenerarXML, which returns an empty string on success and error text
            ' otherwise.
            If Resultado.Item4 Then
                Dim nserie = Resultado.Item1
                Dim nnumero = Resultado.Item2
                Dim terminal = Resultado.Item3
                Dim RES = Generar_XML_emergencia.GenerarXML(terminal, nserie, nnumero, BaseDatos, ListaConfig)

                If RES = "" Then
                    MessageBox.Show(Me, "PROCESO FINALIZADO", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show(Me, RES, "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            End If

        End Using

    End Sub

    Private Sub btnRecalcularCorrectas_Click(sender As Object, e As EventArgs) Handles btnRecalcularCorrectas.Click

        ' Needs a loaded list, because the zone is read from the terminal of its first record.
        If Not ListaResultadosEnMemoria.Any() Then
            MessageBox.Show(Me, $"NO HA SELECCIONADO NADA PARA CORREGIR", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The zone check uses only the first loaded record's terminal, even though the selection
        ' may include records from other terminals.
        Dim infoG = ListaConfig.InfoGlobal(ListaResultadosEnMemoria.ToList()(0).Terminal)

        If infoG.PlataformaFiscal.Zona = EnumeracionesFiscales.ZonaAplicacion.Bizkaia Then
            MessageBox.Show(Me, $"ESTA OPCIÓN NO ESTÁ DISPONIBLE EN BIZKAIA", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        'Seleccionadas por el usuario
        If DataGrid.SelectedRows.Count = 0 Then
            MessageBox.Show(Me, $"NO HA SELECCIONADO NADA PARA CORREGIR", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim respuesta = MessageBox.Show(Me, "¿DESEA RECALCULAR LOS ENVÍOS CORRECTOS DE LA SELECCIÓN?",
                                        "¡ATENCIÓN!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If respuesta <> DialogResult.Yes Then Exit Sub

        PanelProcesando.Visible = True
        PanelProcesando.BringToFront()
        PanelProcesando.Refresh()
        Application.DoEvents()

        ' Selected rows are sorted by series and then number, both compared as text, so number
        ' "10" comes before "9".
        Dim ListaOutput = (From x As DataGridViewRow In DataGrid.SelectedRows
                           Order By x.Cells("Serie").Value.ToString,
                            x.Cells("Numero").Value.ToString).ToList

        Dim ListaPendientes As New List(Of IResultadoFirmaEntity)

        'Seleccionadas por el usuario
        For Each s As DataGridViewRow In ListaOutput

            Dim SerieX As String = s.Cells("Serie").Value.ToString
            Dim NumeroX As String = s.Cells("Numero").Value.ToString

            Dim ResultadoFirma = LocalizaResultadoFirma(SerieX, NumeroX)
            If ResultadoFirma Is Nothing Then Continue For

            ' Only records currently Correcto go on. Each is set to Incorrecto in memory before
            ' being passed to Corregir, which receives only this list.
            If ResultadoFirma.EstadoFacturaWeb <> EnumeracionesFiscales.TipoEstadoFactura.Correcto Then
                'Ignorar este caso
                Continue For
            End If

            ResultadoFirma.EstadoFacturaWeb = EnumeracionesFiscales.TipoEstadoFactura.Incorrecto
            ListaPendientes.Add(ResultadoFirma)

        Next

        ' The count shown is the value returned by Corregir, which can differ from the number of
        ' records queued.
        Dim cont = CorrectorErroresEsquema.Corregir(BaseDatos, ListaConfig, ListaPendientes)

        PanelProcesando.Visible = False

        Cargar()

        MessageBox.Show(Me, $"PROCESO FINALIZADO. CORREGIDOS: {cont}", "¡ATENCIÓN!", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub
End Class
