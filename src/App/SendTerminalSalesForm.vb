' Builds and sends sales and related sections for a date range from the terminals and series
' grids, either through a cloud sender or through a local sender that first writes a directory
' under the temporary send path. Checkboxes choose the sections, and having any terminal or series
' adds the sales or purchases section. After a local build, the files are either copied to a
' folder or sent once per terminal group code. Documents are marked as sent only for the parts
' that succeeded, and the temporary directory is deleted at the end. A progress process stays open
' from just before sending until the handler finishes.
Imports CapaDatos
Imports CapaDatos_Comunicaciones
Imports CapaRecursos
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid
Imports System.Text
Imports Traducs.Traducs

Partial Public Class SendTerminalSalesForm

    ''' <summary>
    ''' Sole group code used when sales are not being sent or a single path is chosen.
    ''' </summary>
    Private DefaultTerminalCode As Integer
    Private Initialized As Boolean
    ''' <summary>
    ''' Picks the cloud branch and makes every terminal row count, not just the selected ones.
    ''' </summary>
    Private IsCloudSend As Boolean
    ''' <summary>
    ''' Recreated before each send and shown as a warning only on success paths, and only when not
    ''' empty.
    ''' </summary>
    Private WarningsText As StringBuilder

    Private Sub SendButton_Click(sender As Object, e As EventArgs)
        If ValidateSend() Then
            Dim tc = New List(Of SendEnums.SendSection)

            If CentralOrdersCheck.Checked Then
                tc.Add(SendEnums.SendSection.Pedidos_a_Central)
            End If

            If PurchaseDataCheck.Checked Then
                ' Transfers, adjustments, orders and invoices are ignored unless PurchaseDataCheck
                ' is checked, even when their own boxes are ticked.
                If TransfersCheck.Checked Then
                    tc.Add(SendEnums.SendSection.Traspasos)
                End If
                If AdjustmentsCheck.Checked Then
                    tc.Add(SendEnums.SendSection.Regularizaciones)
                End If
                If OrdersCheck.Checked Then
                    tc.Add(SendEnums.SendSection.Pedidos)
                End If
                If InvoicesCheck.Checked Then
                    tc.Add(SendEnums.SendSection.Albaranes_y_Facturas)
                End If
            End If

            If StockCheck.Checked Then
                tc.Add(SendEnums.SendSection.Comprobación_Stock)
            End If

            If ManufacturingCheck.Checked Then
                tc.Add(SendEnums.SendSection.Fabricación)
            End If

            If PresenceControlCheck.Checked Then
                tc.Add(SendEnums.SendSection.ControlP)
            End If

            Dim ln = New List(Of Decimal)
            If IsCloudSend Then
                ' Cell 1 holds the terminal number, which is converted to Decimal on Add.
                For Each gridRow As UltraGridRow In TerminalsGrid.Rows
                    ln.Add(gridRow.Cells(1).Value)
                Next
            Else
                For Each selectedRow As UltraGridRow In TerminalsGrid.Selected.Rows
                    ln.Add(selectedRow.Cells(1).Value)
                Next
            End If

            ' Series codes come from column 0 of SeriesGrid as returned by the helper.
            Dim lc As List(Of String) = GridHelper.RecuperarListaValoresColumnaSeleccionados(SeriesGrid, 0)

            ' Sales and purchases are implied by the grids, not by checkboxes. For example, with
            ' no box ticked and one terminal selected, tc ends as just Ventas.
            If ln.Count > 0 Then
                tc.Add(SendEnums.SendSection.Ventas)
            End If

            If lc.Count > 0 Then
                tc.Add(SendEnums.SendSection.Compras)
            End If

            ' Exits before the progress process opens, so no Cerrar_pProceso is needed here.
            If tc.Count = 0 Then
                zInterCU.MessageBoxOk(Traduc(5382), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Exit Sub
            End If

            Abrir_pProceso()
            WarningsText = New StringBuilder
            Dim Mensaje = ""
            If IsCloudSend Then 'Envio CLOUD
                CloudSender = New TerminalSender
                Try
                    ' A non-empty result is error text and is shown uppercased. An empty result
                    ' means success. Exceptions are caught, so Cerrar_pProceso at the end is still
                    ' reached.
                    Dim midir As String = CloudSender.Enviar(ln, tc, lc, FechaInicial.ValueDateTime, EndDateLabel.ValueDateTime, ForceReceiptCheck.Checked)

                    If midir.Length > 0 Then
                        zInterCU.MessageBoxOk(midir.ToUpper, MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Else
                        If WarningsText.Length > 0 Then
                            zInterCU.MessageBoxOk(WarningsText.ToString, MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                        End If
                        zInterCU.MessageBoxOk(Traduc(5463), MessageBoxIcon.Information, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    End If
                Catch ex As Exception
                    zInterCU.MessageBoxOk(ex.Message, MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                End Try

            Else 'Envio LOCAL
                ' Returns the built directory, or Nothing on failure. In that case Mensaje is
                ' appended to the error, and the handler closes the process and exits without the
                ' temp cleanup below.
                Dim midir = LocalSender.Enviar(Mensaje, ln, tc, FechaInicial.ValueDateTime, EndDateLabel.ValueDateTime,
                                           New IO.DirectoryInfo(zClsAplicacion.Rutas.TempEnvioTAC), lc, MessageEditor.Text)

                If midir Is Nothing Then
                    zInterCU.MessageBoxOk($"{Traduc(5383)} {Mensaje}", MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Cerrar_pProceso()
                    Exit Sub
                End If

                ' Option 0 copies the built directory to DestinationPathBox. An empty return means
                ' the copy worked, and only then are documents for every terminal in ln marked
                ' over the date range.
                If CInt(SendTypeOptions.Value) = 0 Then
                    Dim emt As String = LocalSender.EnviarACarpeta(midir, DestinationPathBox.Text)

                    If emt.Length = 0 Then
                        SalesMarker.Marcar_Documentos_Como_Perdidos_De_Enviar_y_Enviados(ln.ToArray, tc, FechaInicial.Value,
                                                                                        EndDateLabel.Value)

                        If WarningsText.Length > 0 Then
                            zInterCU.MessageBoxOk(WarningsText.ToString, MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                        End If
                        zInterCU.MessageBoxOk(Traduc(3288), MessageBoxIcon.Information, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Else
                        zInterCU.MessageBoxOk($"{Traduc(5384)} {emt}", MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    End If

                Else
                    Dim lFT As New List(Of Decimal)
                    ' Terminals are grouped by their Codigo in TermLineControl, and duplicates are
                    ' dropped. For example, terminals 3, 4 and 5 with codes 10, 10 and 20 give lFT
                    ' = [10, 20]. drt(0) expects a row for each terminal.
                    If Not tc.Contains(SendEnums.SendSection.Ventas) OrElse SinglePathCheck.Checked Then
                        lFT.Add(DefaultTerminalCode)
                    Else
                        If Not SinglePathCheck.Checked Then 'Control de Envio por Terminales
                            For Each t In ln
                                Dim drt = TerminalsDataSet.TermLineControl.Select($"Terminal= {t}")
                                Dim tlc As DsTermLineControl.TermLineControlRow = drt(0)
                                If Not lFT.Contains(tlc.Codigo) Then
                                    lFT.Add(tlc.Codigo)
                                End If
                            Next
                        End If
                    End If
                    Dim lte As New List(Of Decimal)
                    ' Each group is sent separately, and an empty result means success. On
                    ' success, only that group's terminals are marked. Failed codes collect in
                    ' lte. With codes 10 and 20, if 20 fails, then 3 and 4 are marked and lte =
                    ' [20].
                    For Each psdf As Integer In lFT
                        If LocalSender.Enviar_PedidosAcentral(psdf, midir).Length = 0 Then
                            Dim lnc As New List(Of Decimal)
                            For Each t In ln
                                ' With a single group, every terminal is included without a
                                ' lookup. This covers DefaultTerminalCode, which need not match
                                ' any terminal's Codigo.
                                If lFT.Count = 1 OrElse DirectCast(TerminalsDataSet.TermLineControl.Select($"Terminal= {t}")(0), DsTermLineControl.TermLineControlRow).Codigo = psdf Then
                                    lnc.Add(t)
                                End If
                            Next
                            SalesMarker.Marcar_Documentos_Como_Perdidos_De_Enviar_y_Enviados(lnc.ToArray, tc, FechaInicial.Value, EndDateLabel.Value)
                        Else
                            lte.Add(psdf)
                        End If
                    Next

                    ' When any group failed, the terminal numbers of every failed code are listed,
                    ' joined with hyphens (for example "5" or "5-6"), and no success message is
                    ' shown.
                    If lte.Count > 0 Then
                        Dim Lst = New List(Of String)
                        For Each pta In lte
                            For Each xp As DsTermLineControl.TermLineControlRow In TerminalsDataSet.TermLineControl.Select($"Codigo = {pta}")
                                Lst.Add(xp.Terminal.ToString("0"))
                            Next
                        Next
                        zInterCU.MessageBoxOk($"{Traduc(5385)}{String.Join("-", Lst.ToArray)}", CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)

                    Else
                        If WarningsText.Length > 0 Then
                            zInterCU.MessageBoxOk(WarningsText.ToString, MessageBoxIcon.Exclamation, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                        End If
                        zInterCU.MessageBoxOk(Traduc(3288), MessageBoxIcon.Information, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    End If
                End If
                ' Runs after every local outcome except a failed build. A delete error is
                ' reported, not rethrown.
                Try
                    My.Computer.FileSystem.DeleteDirectory(zClsAplicacion.Rutas.TempEnvioTAC, FileIO.DeleteDirectoryOption.DeleteAllContents)
                Catch ex As Exception
                    zInterCU.MessageBoxOk($"{Traduc(5386)}{zClsAplicacion.Rutas.TempEnvioTAC}", MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                End Try
            End If
            Cerrar_pProceso()

            ' Runs after the process closes on both the cloud and local paths.
            RefreshForm()
        End If
    End Sub

End Class
