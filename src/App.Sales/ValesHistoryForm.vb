' A Windows Forms screen that lists vouchers (vales) from ValesDataSet.Vales in a read-only grid
' and fills a detail panel for the active row. Start-up order matters: CargarEmpresa loads
' dtEmpresa, then Inicializar reads it to pre-fill the client and the full terminal range, then
' identity is configured, and finally the Load and Hide Spent buttons are clicked in code. The
' terminal editors, search dialogs and client box set the filter values. Row activation refreshes
' the detail panel, and the print button or a double-click reprints the active voucher, but only
' if it has been printed at least once before.
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaRecursos

Public Class ValesHistoryForm
    Dim ImporteGastos As Decimal = 0
    Dim ImporteCobros As Decimal = 0
    Dim ImporteDif As Decimal = 0
    Private ValeSeleccionado As CapaDatos.DsVales.ValesRow
    Private VerBloqueados As Boolean = False
    ''' <summary>
    ''' Print object created by ImprimirVale; each print releases the previous one and builds a new
    ''' one.
    ''' </summary>
    Dim ImpresionVale As CapaUtil.zClsImpresion
    Private FInicioFiltro As DateTime
    ''' <summary>
    ''' Company table from CargarEmpresa; Inicializar reads CLIENTE_VALES from its first row, and
    ''' InicializarIdentidad passes it to Identidad.Configurar.
    ''' </summary>
    Dim dtEmpresa As DataTable
    ''' <summary>
    ''' Set only by the Hide Spent and Show Spent buttons; start-up clicks Hide Spent, so it is
    ''' False once the form has loaded.
    ''' </summary>
    Private MostrarGastados As Boolean
    Private ColorGastados As Color
    Private ColorSinGastar As Color
    Private ColorBloqueados As Color

    ''' <summary>
    ''' Escape goes through ExitButton, so closing by key also sets DialogResult to Cancel.
    ''' </summary>
    Private Sub FormTpvValesHistorial_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.ExitButton.PerformClick()
        End Select
    End Sub

    Private Sub InicializarIdentidad()
        'Cargamos la configuración empresa
        Identidad.Configurar(dtEmpresa)
    End Sub

    Private Sub FormTpvValesHistorial_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' CargarEmpresa must run before Inicializar, because Inicializar reads
            ' dtEmpresa.Rows(0).
            CargarEmpresa()
            Inicializar()
            'Cargar Datos
            InicializarIdentidad()
            Me.LoadButton.PerformClick()
            Me.DetailClientCodeLabel.VerCeros = True
            ' This runs after the initial load, so it only sets the button state and the flag; it
            ' does not reload the grid.
            Me.HideSpentButton.PerformClick()
        Catch ex As Exception
            ' Any start-up failure is shown as a message here instead of being raised out of the
            ' Load handler.
            Mensaje.zError(ex.Message)
        End Try
    End Sub

    Private Sub Inicializar()
        Dim dt As DataTable
        ' The client is looked up by the first six characters of SedeActual. When it is found, the
        ' code box gets the company's CLIENTE_VALES value and the name box gets that client's
        ' NOMBRE_ENTIDAD. When nothing is found, both boxes are left unchanged.
        dt = EntidadComercial.GetCliente(Algoritmo.Mid(Identidad.SedeActual, 1, 6))
        If dt.Rows.Count > 0 Then
            Me.CodCliente.Text = dtEmpresa.Rows(0)("CLIENTE_VALES")
            Me.NombreCliente.Text = dt.Rows(0)("NOMBRE_ENTIDAD")
        End If
        ' 000000 to 999999 spans every six-digit terminal code, the same width that
        ' Terminales_KeyDown pads to.
        Me.StartTerminalEditor.Text = "000000"
        Me.EndTerminalEditor.Text = "999999"
        Me.StartTerminalNameLabel.Text = "000000"
        Me.EndTerminalNameLabel.Text = "999999"
    End Sub

    Private Sub CargarEmpresa()
        dtEmpresa = Empresa.GetItem(Algoritmo.Mid(Identidad.SedeActual, 1, 6))
    End Sub

    Private Sub BtnSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Grid_AfterRowActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid.AfterRowActivate
        ' Errors while filling the detail panel are swallowed, so activating a row never raises.
        Try
            CargarDetalle()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CargarDetalle(Optional CambiaNumImp As Boolean = True)
        Dim row As UltraGridRow = Me.Grid.ActiveRow
        If row Is Nothing Then Exit Sub
        Me.DetailNumberLabel.Text = row.Cells("Numero").Text
        Me.DetailClientCodeLabel.Text = row.Cells("Codigo_Cliente").Text
        Me.DetailClientNameLabel.Text = row.Cells("Nombre_Cliente").Text
        Me.DetailPrintCountLabel.Text = row.Cells("Num_Impresiones").Text
        Me.DetailTerminalLabel.Text = row.Cells("Terminal").Text
        Me.DetailIssueDateLabel.Text = row.Cells("Fecha").Text
        ' The amount text is read with the current culture. Text that cannot be parsed shows 0.
        Dim importe As Decimal = 0
        Decimal.TryParse(row.Cells("Importe").Text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, importe)
        Me.DetailAmountLabel.Value = importe
        ' Series, type and number are joined with no separator, e.g. "A", "FT" and "123" give
        ' "AFT123".
        Me.DetailIssueDocLabel.Text = row.Cells("SerieTpv_Documento").Text & row.Cells("Tipo_Documento").Text & row.Cells("Numero_Documento").Text
        Me.DetailReceiptDateLabel.Text = row.Cells("Fecha_Documento_Inicial").Text
        Me.DetailReceiptDocLabel.Text = row.Cells("SerieTpv_Documento_Inicial").Text & row.Cells("Tipo_Documento_Inicial").Text & row.Cells("Numero_Documento_Inicial").Text
        Me.DetailIssueDateLabel.Text = row.Cells("Fecha").Text
        ' The status label shows only when Gastado is exactly "S"; any other text hides it.
        If row.Cells("Gastado").Text = "S" Then
            Me.DetailStatusLabel.Visible = True
        Else
            Me.DetailStatusLabel.Visible = False
        End If
        ' This is reached only when there is an active row, so the print button is re-evaluated
        ' only on a real row change.
        Me.PrintButton.Enabled = (Me.Grid.Rows.Count > 0)
    End Sub

#Region "Manejo Teclado"
    Private Sub BtnInicio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollHomeButton.Click
        Me.Grid.AsignarPosicionActiva()
        Me.Grid.Acciones(ugAcciones.FirstCell)
    End Sub

    Private Sub BtnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollDownButton.Click
        Me.Grid.AsignarPosicionActiva()
        Me.Grid.Acciones(ugAcciones.NextRow)
    End Sub

    Private Sub BtnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollUpButton.Click
        Me.Grid.AsignarPosicionActiva()
        Me.Grid.Acciones(ugAcciones.PrevRow)
    End Sub

    Private Sub BtnFin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScrollEndButton.Click
        Me.Grid.AsignarPosicionActiva()
        Me.Grid.Acciones(ugAcciones.LastCell)
    End Sub
#End Region

    Private Sub Grid_InitializeLayout(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeLayoutEventArgs) Handles Grid.InitializeLayout
        AsignarLayoutLectura(Me.Grid, TablasCentral.bsVales)
    End Sub

    ''' <summary>
    ''' On OK, the chosen terminal's code and name fill the start fields and focus moves to the end
    ''' editor; on cancel, nothing changes.
    ''' </summary>
    Private Sub bte_BuscarTermIni_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindStartTerminalButton.Click
        Try
            Dim frmb As New FormsBasicos.bTerminales
            frmb.TipoCobro = True

            Dim Resultado As DialogResult = frmb.ShowDialog()
            If Resultado = Windows.Forms.DialogResult.OK Then
                Me.StartTerminalEditor.Text = frmb.CodigoTerminal
                Me.StartTerminalNameLabel.Text = frmb.NombreTerminal
                Me.EndTerminalEditor.Focus()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Same as the start search, but fills the end fields and moves focus to the client code.
    ''' </summary>
    Private Sub bte_BuscarTermFin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindEndTerminalButton.Click
        Try
            Dim frmb As New FormsBasicos.bTerminales
            frmb.TipoCobro = True

            Dim Resultado As DialogResult = frmb.ShowDialog()
            If Resultado = Windows.Forms.DialogResult.OK Then
                Me.EndTerminalEditor.Text = frmb.CodigoTerminal
                Me.EndTerminalNameLabel.Text = frmb.NombreTerminal
                Me.CodCliente.Focus()
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' On Enter the text is left-padded with zeros to six characters, e.g. "42" becomes
    ''' Mid("000000", 1, 4) &amp; "42" = "000042". The lookup runs only when the control's Name
    ''' contains "Ini" or "Fin". "Ini" selects the start label, and any other match selects the end
    ''' label. An empty or unknown code goes to Funciones.AyudaF2 and returns without moving focus.
    ''' Up, Down and Escape are suppressed in these editors.
    ''' </summary>
    Private Sub Terminales_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles StartTerminalEditor.KeyDown, EndTerminalEditor.KeyDown
        With CType(sender, Infragistics.Win.UltraWinEditors.UltraTextEditor)
            Select Case e.KeyData
                Case Keys.Return
                    e.SuppressKeyPress = True
                    If .Text <> "" Then
                        .Text = Mid("000000", 1, 6 - Len(.Text)) + .Text
                        If .Name.Contains("Ini") OrElse .Name.Contains("Fin") Then
                            Dim row As DataRow = Terminal.GetItem(.Text, SedeAc, "TPV")
                            If Not row Is Nothing Then
                                If .Name.Contains("Ini") Then
                                    ' The terminal name is shown after five leading spaces.
                                    Me.StartTerminalNameLabel.Text = "" + Space(5) + row.Item("NOMBRE")
                                Else
                                    Me.EndTerminalNameLabel.Text = "" + Space(5) + row.Item("NOMBRE")
                                End If
                            Else
                                Funciones.AyudaF2(CType(sender, Infragistics.Win.UltraWinEditors.UltraTextEditor), e)
                                Exit Sub
                            End If
                        End If
                    Else
                        Funciones.AyudaF2(CType(sender, Infragistics.Win.UltraWinEditors.UltraTextEditor), e)
                        Exit Sub
                    End If
                    ' Only the start editor moves focus on; the end editor keeps focus after a
                    ' valid entry.
                    If .Name.Contains("Ini") Then
                        Me.EndTerminalEditor.Focus()
                    End If
                Case Keys.Up, Keys.Down, Keys.Escape
                    e.SuppressKeyPress = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Reprinting needs a printer table for the current user, an active row, and a non-zero
    ''' Num_Impresiones. Failing the first two exits silently; a voucher never printed gets a
    ''' message, because its original must be printed from the receipt screen.
    ''' </summary>
    Private Sub BtnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click
        Dim usuarioActual As New CapaDatos.UsuariosDB
        Dim dt As DataTable = usuarioActual.GetImpresora(Identidad.Usuario)
        If dt Is Nothing Then Exit Sub
        Dim row As UltraGridRow = Me.Grid.ActiveRow
        If row Is Nothing Then Exit Sub
        If row.Cells("Num_Impresiones").Value = 0 Then
            Mensaje.zInformacion("Este vale no ha sido impreso, imprima el vale original desde la pantalla de Recepción Vales")
            Exit Sub
        End If
        ' The detail panel is hidden while the voucher prints and shown again afterwards; if it
        ' was hidden already, it stays hidden.
        If DetailPanel.Visible Then
            DetailPanel.Visible = False
            ImprimirVale(AcGeneral.Vale)
            DetailPanel.Visible = True
        Else
            ImprimirVale(AcGeneral.Vale)
        End If

    End Sub

    Private Sub ImprimirVale(ByVal listado As CapaUtil.zClsImpresion)
        ' The old print object is cleared first, so if ObtenerRowVale returns Nothing,
        ' ImpresionVale is left as Nothing and nothing prints.
        If Not ImpresionVale Is Nothing Then ImpresionVale = Nothing
        Dim ValeRow As DsVales.ValesRow = ObtenerRowVale()
        If ValeRow Is Nothing Then Exit Sub

        ImpresionVale = New zClsImpresion
        ' The voucher row and the caller's layout (AcGeneral.Vale from the print button) go to
        ' ReportesRecuentoEfectivo under the name "Vale".
        ImpresionVale.ReportesRecuentoEfectivo("Vale", ValeRow, listado)

    End Sub

#Region "Reimpresion vales"
    Private Sub Grid_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles Grid.DoubleClickRow
        ' Reuses the print button only while it is enabled, so a double-click passes through the
        ' same checks.
        If PrintButton.Enabled Then PrintButton.PerformClick()
    End Sub
#End Region

    Private Sub BtnTodosClientes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllClientsButton.Click
        Me.CodCliente.Text = ""
        Me.CodCliente_Leave(Me.CodCliente, Nothing)
    End Sub

    Private Sub BuscarCliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FindClientButton.Click
        Try
            ' On OK, frm.Empresa becomes the client code and is validated through
            ' CodCliente_Leave, just as leaving the box would do.
            Dim frm As New FormsBasicos.bProveedores(True)
            Dim res As System.Windows.Forms.DialogResult = frm.ShowDialog()
            If res = Windows.Forms.DialogResult.OK Then
                Me.CodCliente.Text = frm.Empresa
                CodCliente_Leave(Me.CodCliente, Nothing)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub CodCliente_Leave(sender As Object, e As EventArgs) Handles CodCliente.Leave
        ' A code that finds no client is cleared and focus returns to the box; the name label
        ' keeps its previous text in that case.
        If Me.CodCliente.Text.Trim <> "" Then
            Dim dt As DataTable = EntidadComercial.GetCliente(Me.CodCliente.Text.Trim)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Me.CodCliente.Text = ""
                Me.CodCliente.Focus()
            Else
                Me.NombreCliente.Text = dt.Rows(0).Item("NOMBRE_ENTIDAD")
            End If
        Else
            Me.NombreCliente.Text = "TODOS LOS CLIENTES"
        End If
    End Sub

    Private Sub BtnCargar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadButton.Click
        ' The grid is disabled and the Vales table is cleared before Cargar runs, so rows from an
        ' earlier load do not remain. The grid is re-enabled and focused afterwards.
        Me.Grid.Enabled = False
        Me.ValesDataSet.Vales.Clear()
        Cargar()
        Me.Grid.Enabled = True
        Me.Grid.Focus()
    End Sub

    Private Sub BtnOcultarGastados_Click(sender As System.Object, e As System.EventArgs) Handles HideSpentButton.Click
        ' The two spent buttons swap visibility, so only one of them shows at a time; neither one
        ' reloads the grid.
        Me.HideSpentButton.Visible = False
        Me.ShowSpentButton.Visible = True
        MostrarGastados = False
    End Sub

    Private Sub BtnVerGastados_Click(sender As System.Object, e As System.EventArgs) Handles ShowSpentButton.Click
        Me.HideSpentButton.Visible = True
        Me.ShowSpentButton.Visible = False
        MostrarGastados = True
    End Sub

End Class
