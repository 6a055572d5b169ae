' Shows a modal dialog that lets the user edit up to six decimal counters passed in by reference.
' EditCounters first resets the dialog state. It then uses the mode to choose which label, editor
' and button rows stay visible, which captions they get, and how many digits each editor accepts.
' All editors are registered as numeric with the focus helper and then filled from the caller's
' values. After the dialog closes, the counters are written back only if the confirm button set
' the cancel flag to False.
Imports Traducs.Traducs

Partial Public Class CounterModificationForm
    Inherits CapaUtil.FormBaseVisualConPie

    Private WithEvents mvcFoco As CapaUtil.zClsFoco
    ''' <summary>
    ''' Cancel result that EditCounters reads after the dialog closes; only the confirm handler
    ''' clears it.
    ''' </summary>
    Private nm_Cancelar As Boolean
    Private modecontadores As Integer
    ''' <summary>
    ''' Digit limit applied to all six editors. It starts at 8; modes 2, 3 and 4 lower it to 6,
    ''' while modes 1, 5, 6 and any other value keep 8.
    ''' </summary>
    Private lontamcontaadores As Integer

    ''' <summary>
    ''' Each counter is an in/out value: it is shown in its editor and, on confirm, replaced by the
    ''' edited text. On cancel all six keep their values and Cancelar returns True. A mode outside 1
    ''' to 6 leaves every row visible.
    ''' </summary>
    Public Sub EditCounters(ByVal mode As Integer, ByRef Barra As Decimal, ByRef Mesas As Decimal, ByRef Fras As Decimal, ByRef Alb As Decimal, ByRef FrasAlb As Decimal, ByRef Rectificativas As Decimal, ByRef Cancelar As Boolean)
        modecontadores = mode
        lontamcontaadores = 8
        ' Must run before the mvcFoco.Add calls below, because it creates the focus helper they
        ' use.
        Me.Carga_Pant_MOD_NumSerieCont()

        ' With the numbering flag on, mode 1 shows all six rows with their designer captions; with
        ' it off, only the first row stays, with a new caption.
        If mode = 1 Then
            If Not FeatureFlags.zgf_ModTPV_NumOrd() Then
                TableTicketEditor.Visible = False
                SetNumber2Button.Visible = False
                TablesTicketNumberLabel.Visible = False
                InvoicesEditor.Visible = False
                SetNumber3Button.Visible = False
                TableInvoiceNumberLabel.Visible = False
                DeliveryNoteEditor.Visible = False
                SetNumber4Button.Visible = False
                DeliveryNoteNumberLabel.Visible = False
                DeliveryNoteInvoiceEditor.Visible = False
                SetNumber5Button.Visible = False
                DeliveryNoteInvoiceLabel.Visible = False
                CorrectiveInvoiceEditor.Visible = False
                SetNumber6Button.Visible = False
                Label2.Visible = False

                TicketNumberLabel.Text = Traduc(1593)
            End If
        End If

        ' Mode 2 keeps the first three rows, gives them new captions and hides the last three.
        If mode = 2 Then
            Me.TicketNumberLabel.Text = Traduc(431)
            Me.TablesTicketNumberLabel.Text = Traduc(17)
            Me.TableInvoiceNumberLabel.Text = Traduc(244).ToUpper()

            DeliveryNoteEditor.Visible = False
            SetNumber4Button.Visible = False
            DeliveryNoteNumberLabel.Visible = False
            DeliveryNoteInvoiceEditor.Visible = False
            SetNumber5Button.Visible = False
            DeliveryNoteInvoiceLabel.Visible = False
            CorrectiveInvoiceEditor.Visible = False
            SetNumber6Button.Visible = False
            Label2.Visible = False


            lontamcontaadores = 6
        End If

        ' Mode 3 keeps up to the first five rows. The fifth depends on delivery-note invoicing,
        ' and the other two flags can hide the first two rows or just the first. If both flags are
        ' on, the second check only repeats hides already done.
        If mode = 3 Then
            Me.TicketNumberLabel.Text = Traduc(3585)
            Me.TablesTicketNumberLabel.Text = Traduc(3586)
            Me.TableInvoiceNumberLabel.Text = Traduc(3587)
            Me.DeliveryNoteNumberLabel.Text = Traduc(3588)
            If FeatureFlags.DeliveryNoteInvoicingEnabled() Then
                Me.DeliveryNoteInvoiceLabel.Text = Traduc(471)
            Else
                DeliveryNoteInvoiceEditor.Visible = False
                SetNumber5Button.Visible = False
                DeliveryNoteInvoiceLabel.Visible = False
            End If
            CorrectiveInvoiceEditor.Visible = False
            SetNumber6Button.Visible = False
            Label2.Visible = False
            If FeatureFlags.DatNumOrd() Then
                TicketNumberLabel.Visible = False
                TablesTicketNumberLabel.Visible = False
                BarTicketEditor.Visible = False
                SetNumber1Button.Visible = False
                TableTicketEditor.Visible = False
                SetNumber2Button.Visible = False
            End If

            If FeatureFlags.DatVtaCompact() Then
                TicketNumberLabel.Visible = False
                BarTicketEditor.Visible = False
                SetNumber1Button.Visible = False
            End If

            lontamcontaadores = 6
        End If


        ' Modes 4 and 6 keep only the first row, while mode 5 keeps the first two.
        If mode = 4 Then
            TableTicketEditor.Visible = False
            SetNumber2Button.Visible = False
            TablesTicketNumberLabel.Visible = False
            InvoicesEditor.Visible = False
            SetNumber3Button.Visible = False
            TableInvoiceNumberLabel.Visible = False
            DeliveryNoteEditor.Visible = False
            SetNumber4Button.Visible = False
            DeliveryNoteNumberLabel.Visible = False
            DeliveryNoteInvoiceEditor.Visible = False
            SetNumber5Button.Visible = False
            DeliveryNoteInvoiceLabel.Visible = False
            CorrectiveInvoiceEditor.Visible = False
            SetNumber6Button.Visible = False
            Label2.Visible = False
            Me.TicketNumberLabel.Text = Traduc(3589)

            lontamcontaadores = 6
        End If


        If mode = 5 Then
            TableInvoiceNumberLabel.Visible = False
            InvoicesEditor.Visible = False
            SetNumber3Button.Visible = False
            DeliveryNoteNumberLabel.Visible = False
            DeliveryNoteEditor.Visible = False
            SetNumber4Button.Visible = False
            DeliveryNoteInvoiceLabel.Visible = False
            DeliveryNoteInvoiceEditor.Visible = False
            SetNumber5Button.Visible = False
            Label2.Visible = False
            CorrectiveInvoiceEditor.Visible = False
            SetNumber6Button.Visible = False
        End If

        If mode = 6 Then
            TablesTicketNumberLabel.Visible = False
            TableTicketEditor.Visible = False
            SetNumber2Button.Visible = False
            TableInvoiceNumberLabel.Visible = False
            InvoicesEditor.Visible = False
            SetNumber3Button.Visible = False
            DeliveryNoteNumberLabel.Visible = False
            DeliveryNoteEditor.Visible = False
            SetNumber4Button.Visible = False
            DeliveryNoteInvoiceLabel.Visible = False
            DeliveryNoteInvoiceEditor.Visible = False
            SetNumber5Button.Visible = False
            Label2.Visible = False
            CorrectiveInvoiceEditor.Visible = False
            SetNumber6Button.Visible = False
            ' Mode 6 leaves the length at its default of 8, so the general MaxLength step below
            ' assigns this same value again.
            Me.BarTicketEditor.MaxLength = 8
        End If


        'gestión de restricciones para los textbox
        mvcFoco.Add(Me.BarTicketEditor, CapaUtil.zModTipos.TipoRes.Numerico, Nothing, Nothing)
        mvcFoco.Add(Me.TableTicketEditor, CapaUtil.zModTipos.TipoRes.Numerico, Nothing, Nothing)
        mvcFoco.Add(Me.InvoicesEditor, CapaUtil.zModTipos.TipoRes.Numerico, Nothing, Nothing)
        mvcFoco.Add(Me.DeliveryNoteEditor, CapaUtil.zModTipos.TipoRes.Numerico, Nothing, Nothing)
        mvcFoco.Add(Me.DeliveryNoteInvoiceEditor, CapaUtil.zModTipos.TipoRes.Numerico, Nothing, Nothing)
        mvcFoco.Add(Me.CorrectiveInvoiceEditor, CapaUtil.zModTipos.TipoRes.Numerico, Nothing, Nothing)
        mvcFoco.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        mvcFoco.AsignarModoEdicion(CapaUtil.zModTipos.TipoModoMto.Edicion, True)


        ' Hidden editors get the same limit and still take part in loading and write-back, so a
        ' hidden counter is returned with the value it was loaded with.
        Me.BarTicketEditor.MaxLength = lontamcontaadores
        Me.TableTicketEditor.MaxLength = lontamcontaadores
        Me.InvoicesEditor.MaxLength = lontamcontaadores
        Me.DeliveryNoteEditor.MaxLength = lontamcontaadores
        Me.DeliveryNoteInvoiceEditor.MaxLength = lontamcontaadores
        Me.CorrectiveInvoiceEditor.MaxLength = lontamcontaadores


        ' Filled after the focus helper is set up, so the numeric restriction is already in place
        ' before the dialog appears.
        Me.BarTicketEditor.Text = Barra.ToString()
        Me.TableTicketEditor.Text = Mesas.ToString()
        Me.InvoicesEditor.Text = Fras.ToString()
        Me.DeliveryNoteEditor.Text = Alb.ToString()
        Me.DeliveryNoteInvoiceEditor.Text = FrasAlb.ToString()
        Me.CorrectiveInvoiceEditor.Text = Rectificativas.ToString()
        ' Blocks until a button handler or the window's own close ends the dialog.
        Me.ShowDialog()
        Cancelar = nm_Cancelar
        ' For example, with mode 4 and confirm, only BarTicketEditor could be edited; the other
        ' five counters are converted back from the text they were loaded with.
        If Not Cancelar = True Then
            Barra = CDec(Me.BarTicketEditor.Text)
            Mesas = CDec(Me.TableTicketEditor.Text)
            Fras = CDec(Me.InvoicesEditor.Text)
            Alb = CDec(Me.DeliveryNoteEditor.Text)
            FrasAlb = CDec(Me.DeliveryNoteInvoiceEditor.Text)
            Rectificativas = CDec(Me.CorrectiveInvoiceEditor.Text)
        End If
    End Sub

    ''' <summary>
    ''' Prepares the screen: the focus list the editors are registered in, and the dialog counted as
    ''' cancelled until it is confirmed (closing it any other way keeps the caller's counters).
    ''' </summary>
    Private Sub Carga_Pant_MOD_NumSerieCont()
        mvcFoco = New CapaUtil.zClsFoco
        nm_Cancelar = True
    End Sub

    ''' <summary>
    ''' Clears the cancel flag before closing so that EditCounters copies the edited values back.
    ''' </summary>
    Private Sub ConfirmButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        nm_Cancelar = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sets the flag explicitly, with the same result as closing the window any other way.
    ''' </summary>
    Private Sub CancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        nm_Cancelar = True
        Me.Close()
    End Sub

End Class
