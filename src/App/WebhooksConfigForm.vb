Imports System.Data.SqlClient
Imports CapaDatos
Imports CapaDatos_Configuracion
Imports CapaDatos_Comunicaciones
Imports CapaDatos_Presupuestos
Imports Infragistics.Win.UltraWinGrid

Public Class WebhooksConfigForm

    ''' <summary>
    ''' Replaced by a new, empty dataset on each confirmed import and then bound to
    ''' ConfigBindingSource once a configuration block has been run.
    ''' </summary>
    Dim DsConfig_Webhooks As DsConfig_Webhooks

#Region "Sub & Funciones"

    ''' <summary>
    ''' Shared handler for the new, cut, paste and copy line commands; it only acts when the menu
    ''' was opened on GridEvents, and then works on GridParameters for the current event's Linea, or
    ''' -1 when there is no current row.
    ''' </summary>
    Private Sub CutPastCopyInsertRow(sender As Object, e As EventArgs) Handles Me.CMNuevaLineaInsertar, Me.CMCortarLineaDetalleInsertar,
    Me.CMPegarLineaDetalleInsertar, Me.CMCopiarLineaDetalleInsertar
        Try
            ' Validate commits edits still pending in the focused control, so the binding source's
            ' current row is up to date before it is read.
            Me.Validate()
            Dim oRow As DataRowView
            'Referencia al Objeto DataGridView
            Dim oDataGridView As CapaUtil.TellaNoGrid = Me.ObtenerControlMenu(Me, sender)
            ' No grid could be resolved from the menu item, so there is nothing to act on.
            If oDataGridView Is Nothing Then Exit Sub
            'Nombre del control que envía la solicitud
            If oDataGridView.Name = GridEvents.Name Then
                oRow = Me.EventsBindingSource.Current
                CutPastCopyInsertRowParametros(GridEvents, GridParameters, If(oRow Is Nothing, -1, oRow("Linea")))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' For any grid but GridEvents, this defers to the generic delete command; for GridEvents it
    ''' removes the parameter lines of the current event, passing -1 when no event row is current.
    ''' </summary>
    Private Sub CMEliminarLineaB_Click(sender As Object, e As EventArgs) Handles CMEliminarLineaB.Click
        Dim oDataGridView As CapaUtil.TellaNoGrid = DirectCast(CMEliminarLineaB.Owner, ContextMenuStrip).SourceControl
        If oDataGridView.Name <> GridEvents.Name Then
            CMEliminarLinea.PerformClick()
        Else
            Dim oRow As DataRowView = Me.EventsBindingSource.Current
            EliminarLineaParametros(Me.GridParameters, If(oRow Is Nothing, -1, oRow("Linea")))
        End If
    End Sub

#End Region

    Private Sub ExportPointButton_Click(sender As Object, e As EventArgs) Handles ExportPointButton.Click
        Try
            Dim PosRegistroSel As Integer = GridUrl.PosDataSource
            ' PosDataSource is -1 when no record is selected, so an empty grid and a missing
            ' selection are both rejected before the file dialog opens.
            If GridUrl.Filas.Count = 0 OrElse PosRegistroSel = -1 Then
                CapaUtil.MensajeError(rm.GetString("Mensaje_SeriesNoHayRegistrosSeleccionados"))
                Exit Sub
            End If
            ExportFileDialog.Title = "Exportar Webhook"
            ExportFileDialog.DefaultExt = "json"
            ExportFileDialog.Filter = "Archivo configuracion punto de exportacion|*.json"
            If ExportFileDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            Me.Validate()
            ' The selected row's Codigo and Linea identify the webhook whose configuration lines
            ' are built and written to the chosen file.
            Dim Fila As DataGridViewRow = Me.GridUrl.DataGridView1.Rows(PosRegistroSel)
            Dim Codigo As String = Me.GridUrl.DameValorColumna(Fila, "Codigo").Trim
            Dim Linea As String = Me.GridUrl.DameValorColumna(Fila, "Linea").Trim
            Dim Listado As List(Of String) = MHCnfig_Webhooks_Exportar(Codigo, Linea)
            CapaModelo.WebhooksFuncions.ExportarConfigWebhook(Listado, ExportFileDialog.FileName)
            CapaUtil.MensajeExito("Webhook exportado correctamente.")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub ImportPointButton_Click(sender As Object, e As EventArgs) Handles ImportPointButton.Click

        Dim ListadoPuntosExport As New List(Of String)
        Dim strTextoFichero As String
        Try
            ImportFileDialog.Title = "Importar Webhook"
            ImportFileDialog.DefaultExt = "json"
            ImportFileDialog.Filter = "Archivo configuración punto de exportación|*.json"
            If ImportFileDialog.ShowDialog <> System.Windows.Forms.DialogResult.OK Then Exit Sub

            Me.Validate()

            ' A file that cannot be read or parsed throws, and the Catch shows the message without
            ' importing anything.
            strTextoFichero = IO.File.ReadAllText(ImportFileDialog.FileName)
            Dim objPuntoExportacionAux = Newtonsoft.Json.JsonConvert.DeserializeObject(Of CapaModelo.ListConfigWebhooks)(strTextoFichero)

            Dim BloquesConfigPuntoExportacion As New List(Of CapaModelo.ListConfigWebhooks)
            Dim Elementos As New List(Of CapaModelo.ParametroBloque)

            'Vamos a comprobar que el fichero tenga por lo menos una configuracion
            Dim Prueba = objPuntoExportacionAux.ClavesBloque.Where(Function(z) z = "Webhooks_Config").Select(Function(z) z = "Webhooks_Config").FirstOrDefault
            If Prueba = False Then
                CapaUtil.MensajeError("El fichero no contiene configuración")
                Exit Sub
            End If

            ' Each key of the file becomes its own single-key block, in file order; Elementos is
            ' renewed after each Add so that no two blocks share one list.
            For Each Entrada In objPuntoExportacionAux.ClaveValor
                Dim key As String = Entrada.Key
                Dim valor As List(Of CapaModelo.ParametroBloque) = Entrada.Value
                For Each Parametro In valor
                    Elementos.Add(Parametro)
                Next
                BloquesConfigPuntoExportacion.Add(New CapaModelo.ListConfigWebhooks With {.ClaveValor = New Dictionary(Of String, List(Of CapaModelo.ParametroBloque)) From {{key, Elementos}}})
                Elementos = New List(Of CapaModelo.ParametroBloque)

            Next


            ' Nothing is written to the database until the user confirms; the grid is rebound at
            ' the end either way.
            If CapaUtil.PreguntaSiNo("¿Desea importar un punto de exportación?") = True Then

                Enlace_Grid_WebHooks()

                DsConfig_Webhooks = New DsConfig_Webhooks

                ' Both counters start at -1 so the first block gets 0; a config block raises both,
                ' a parameter block only OffsetWebHooks. For blocks Config, Params, Params: Offset
                ' becomes 0, and OffsetWebHooks becomes 0, 1, 2.
                Dim Offset As Integer = -1
                Dim OffsetWebHooks As Integer = -1

                For Each Bloque In BloquesConfigPuntoExportacion
                    ' Each block built above holds one key, so its first key selects the branch.
                    Dim Clave = Bloque.ClavesBloque(0)
                    Dim Valor = Bloque.ClaveValor(Clave)
                    Select Case Clave
                        Case "Webhooks_Config"
                            Offset = Val(Offset) + 1
                            OffsetWebHooks = Val(OffsetWebHooks) + 1
                            ListadoPuntosExport = CapaModelo.Configuracion.Webhooks.MHCnfigImportarWebHooks(Valor, Offset)

                            ' The generated statements are adjusted using the whole file's
                            ' ClaveValor and run only when there are any; after that the grid and
                            ' ConfigBindingSource are bound to the new data.
                            Call CapaModelo.Tablas.Sql_CambiarNumeroSerieEntreStrings(ListadoPuntosExport, objPuntoExportacionAux.ClaveValor)
                            If ListadoPuntosExport.Count() <> 0 Then
                                Call CapaModelo.Tablas.Sql_EjecutarCadenaDeCodigo(ListadoPuntosExport, False)
                                Call Enlace_Grid_WebHooks()
                                Me.ConfigBindingSource.DataSource = Me.DsConfig_Webhooks


                            End If

                        Case "Webhooks_Eventos_Webhook_Parametros"
                            OffsetWebHooks = Val(OffsetWebHooks) + 1
                            ListadoPuntosExport = CapaModelo.Configuracion.Webhooks.MHCnfigImportarWebHooksParametros(Valor, OffsetWebHooks)
                            If ListadoPuntosExport.Count <> 0 Then
                                Call CapaModelo.Tablas.Sql_CambiarNumeroSerieEntreStrings(ListadoPuntosExport, objPuntoExportacionAux.ClaveValor)
                                Call CapaModelo.Tablas.Sql_EjecutarCadenaDeCodigo(ListadoPuntosExport, False)
                            End If
                    End Select

                Next

            End If
            ' Rebinds after an import, and also when the user declined it.
            Me.Enlace_Grid_WebHooks()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        End Try

    End Sub

#Region "Exportar Config Webhook"


    ''' <summary>
    ''' Thin wrapper; the statement list comes entirely from Configuracion.Webhooks.
    ''' </summary>
    Private Function MHCnfig_Webhooks_Exportar(Codigo As String, Linea As String) As List(Of String)
        Return Configuracion.Webhooks.MHCnfig_Webhooks_Exportar(Codigo, Linea)
    End Function

#End Region
End Class
