' Arranges the footer buttons of a point-of-sale payment form and records each payment the
' operator enters. ArrangeFooterButtons picks a grid of three or four columns and one to three
' rows from the sale mode and settings, then shows only the buttons it places and resizes the
' footer panel and the form to fit. AddPayment reads the keypad amount and limits it to what
' remains unpaid. It then checks per-type rules, adds or accumulates an entry in _payments, and
' settles any overpayment as voucher change, card change or cash change. Both rely on shared form
' state: _documentTotal, _amountPaid, _cardAmount, the configured voucher and card rows, and the
' Calculator keypad.
Imports System.ComponentModel
Imports Infragistics.Win.UltraWinGrid
Imports CapaDatos.DsParametrosTpv

''' <summary>
''' Formulario de gestión de las "Formas de Pago de un Documento de TPV"
''' </summary>
''' <remarks></remarks>
Partial Public Class PaymentMethodsForm2
    ''' <summary>
    ''' Indica si estamos calculando el button click
    ''' </summary>
    Private _processingClick As Boolean
    ''' <summary>
    ''' Lista de formas de pago disponibles en el formulario
    ''' </summary>
    ''' <remarks></remarks>
    Private _paymentMethods As FormasDePagoDataTable
    ''' <summary>
    ''' Tabla que hemos de mostrar en el Grid - sólo para visualización
    ''' </summary>
    ''' <remarks></remarks>
    Private _gridTable As DataTable
    ''' <summary>
    ''' Forma de pago seleccionada
    ''' </summary>
    Private _selectedPaymentMethod As FormasDePagoRow
    Private _previousPaymentFlag As Boolean
    ''' <summary>
    ''' Importe total del documento
    ''' </summary>
    ''' <remarks></remarks>
    Private _documentTotal As Decimal
    ''' <summary>
    ''' Importe ya pagado
    ''' </summary>
    ''' <remarks></remarks>
    Private _amountPaid As Decimal
    ''' <summary>
    ''' Control para alertar que no se introduce ninguna medio de pago
    ''' </summary>
    ''' <remarks></remarks>
    Private _noPaymentEntered As Boolean
    ''' <summary>
    ''' Marcamos cuando haya FP no obligada
    ''' </summary>
    ''' <remarks></remarks>
    Private _hasOptionalPayment As Boolean
    ''' <summary>
    ''' igual solo si hemos pagado de más en efectivo
    ''' </summary>
    ''' <remarks></remarks>
    Private _cashOverpayment As Decimal
    ''' <summary>
    ''' Amount the customer handed over, stored by AddPayment only when change is shown: the
    ''' tendered total, or _cashOverpayment in the fully-paid branch.
    ''' </summary>
    Private _amountTendered As Decimal
    ''' <summary>
    ''' Change due as last computed by AddPayment, already converted when the payment row has the
    ''' currency conversion flag set.
    ''' </summary>
    Private _changeAmount As Decimal
    ''' <summary>
    ''' Indica que debemos cerrar el documento
    ''' </summary>
    ''' <remarks></remarks>
    Private _closeDocument As Boolean
    ''' <summary>
    ''' Fila inicial del grid - desde donde hay que comenzar a mostrar
    ''' </summary>
    ''' <remarks></remarks>
    Private _gridFirstRow As Integer
    ''' <summary>
    ''' Columna actual sobre la que trabajamos
    ''' </summary>
    ''' <remarks></remarks>
    Private _currentColumn As Integer
    ''' <summary>
    ''' Indicamos si actualizamos como FP Efectivo o FP Obligatoria cuando no forzado
    ''' </summary>
    ''' <remarks></remarks>
    Private _updateAsCash As Boolean
    ''' <summary>
    ''' Importe bono regalo
    ''' </summary>
    ''' <remarks></remarks>
    Private _giftVoucherAmount As Decimal
    ''' <summary>
    ''' Indicará cuanto se ha pagado con bono intercambiables
    ''' </summary>
    ''' <remarks></remarks>
    Private _exchangeVoucherAmount As Decimal
    ''' <summary>
    ''' Indicará cuanto se ha pagado con tarjeta
    ''' </summary>
    ''' <remarks></remarks>
    Private _cardAmount As Decimal
    ''' <summary>
    ''' Forma de pago por tarjeta de crédito
    ''' </summary>
    ''' <remarks></remarks>
    Private _creditCardMethod As FormasDePagoRow
    ''' <summary>
    ''' Forma de pago Cheque regalo
    ''' </summary>
    ''' <remarks></remarks>
    Private _giftChequeMethod As FormasDePagoRow
    ''' <summary>
    ''' Forma de pago Bono intercambiable
    ''' </summary>
    ''' <remarks></remarks>
    Private _exchangeVoucherMethod As FormasDePagoRow
    ''' <summary>
    ''' Usamos una variable extra para saber que rama esta procesando el aceptar(), ya que nosotros si iniciamos la carga del form (IniciarFormAccion())
    ''' con el aceptar() procesado lo tendremos bloqueado para que solo procese el botón pulsado.
    ''' </summary>
    ''' <remarks></remarks>
    Private _acceptInProgress As Boolean

    ''' <summary>
    ''' Layout works on a grid anchored to the designer positions of three buttons. The columns run
    ''' from ExitButton.Left to DeliveryNoteButton.Left, because Right minus Width is Left. The rows
    ''' run from ExitButton.Top to SendEmailButton.Top. For example, with Left values of 10 and 310,
    ''' columns4 is {10,110,210,310} and columns3 is {10,160,310}.
    ''' </summary>
    Private Sub ArrangeFooterButtons()
        Dim startX As Integer = ExitButton.Left
        Dim spanX As Integer = DeliveryNoteButton.Right - startX - DeliveryNoteButton.Width
        ' Four evenly spaced column positions. The middle ones are rounded by CInt because the
        ' span is divided by 3.
        Dim columns4 As Integer() = {startX, CInt(startX + spanX / 3), CInt(startX + 2 * spanX / 3), startX + spanX}
        startX = ExitButton.Left
        spanX = DeliveryNoteButton.Right - startX - DeliveryNoteButton.Width
        Dim columns3 As Integer() = {startX, CInt(startX + spanX / 2), startX + spanX}
        Dim startY As Integer = ExitButton.Top
        Dim spanY As Integer = SendEmailButton.Bottom - startY - SendEmailButton.Height
        ' Three row positions. An email/receive row can use rows(rowCount), so rowCount must stay
        ' at 2 or less here or the index overflows.
        Dim rows As Integer() = {startY, CInt(startY + spanY / 2), startY + spanY}
        ' Each grid point maps to the button placed there. A Nothing value reserves an empty cell,
        ' so its neighbours keep their columns. Two buttons on the same Point would make Add
        ' throw, so each branch uses distinct cells.
        Dim buttonPositions As New Dictionary(Of Point, CapaUtil.TellaNoBotonSinFoco)()
        Dim rowCount, columnCount As Integer
        ' When delivery notes are enabled, the layout depends on which of close, delivery note and
        ' invoiced delivery note the sale allows. Close-without-print only appears where the
        ' Cerrar_Sin_Imprimir setting is on.
        If FeatureFlags.DeliveryNotesEnabled() Then
            If SaleState.CanCloseDocument AndAlso SaleState.CanDeliveryNote AndAlso SaleState.CanInvoiceDeliveryNote Then
                If PosSettings.Parameters.Cerrar_Sin_Imprimir Then
                    buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                    buttonPositions.Add(New Point(columns3(1), rows(0)), CloseDocumentButton)
                    buttonPositions.Add(New Point(columns3(2), rows(0)), DeliveryNoteButton)
                    buttonPositions.Add(New Point(columns3(0), rows(1)), DeleteButton)
                    buttonPositions.Add(New Point(columns3(1), rows(1)), CloseWithoutPrintButton)
                    buttonPositions.Add(New Point(columns3(2), rows(1)), InvoiceDeliveryNoteButton)
                    rowCount = 2
                    columnCount = 3
                Else
                    buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                    buttonPositions.Add(New Point(columns3(1), rows(0)), CloseDocumentButton)
                    buttonPositions.Add(New Point(columns3(2), rows(0)), DeliveryNoteButton)
                    buttonPositions.Add(New Point(columns3(0), rows(1)), DeleteButton)
                    ' Empty middle cell keeps InvoiceDeliveryNoteButton in the right-hand column,
                    ' below DeliveryNoteButton.
                    buttonPositions.Add(New Point(columns3(1), rows(1)), Nothing)
                    buttonPositions.Add(New Point(columns3(2), rows(1)), InvoiceDeliveryNoteButton)
                    rowCount = 2
                    columnCount = 3
                End If
            ElseIf SaleState.CanCloseDocument AndAlso SaleState.CanDeliveryNote Then
                If PosSettings.Parameters.Cerrar_Sin_Imprimir Then
                    buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                    buttonPositions.Add(New Point(columns3(1), rows(0)), CloseDocumentButton)
                    buttonPositions.Add(New Point(columns3(2), rows(0)), DeliveryNoteButton)
                    buttonPositions.Add(New Point(columns3(0), rows(1)), DeleteButton)
                    buttonPositions.Add(New Point(columns3(1), rows(1)), CloseWithoutPrintButton)
                    rowCount = 2
                    columnCount = 3
                Else
                    buttonPositions.Add(New Point(columns4(0), rows(0)), ExitButton)
                    buttonPositions.Add(New Point(columns4(1), rows(0)), DeleteButton)
                    buttonPositions.Add(New Point(columns4(2), rows(0)), CloseDocumentButton)
                    buttonPositions.Add(New Point(columns4(3), rows(0)), DeliveryNoteButton)
                    rowCount = 1
                    columnCount = 4
                End If
            ElseIf SaleState.CanCloseDocument AndAlso SaleState.CanInvoiceDeliveryNote Then
                If PosSettings.Parameters.Cerrar_Sin_Imprimir Then
                    buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                    buttonPositions.Add(New Point(columns3(1), rows(0)), CloseDocumentButton)
                    buttonPositions.Add(New Point(columns3(2), rows(0)), InvoiceDeliveryNoteButton)
                    buttonPositions.Add(New Point(columns3(0), rows(1)), DeleteButton)
                    buttonPositions.Add(New Point(columns3(1), rows(1)), CloseWithoutPrintButton)
                    rowCount = 2
                    columnCount = 3
                Else
                    buttonPositions.Add(New Point(columns4(0), rows(0)), ExitButton)
                    buttonPositions.Add(New Point(columns4(1), rows(0)), DeleteButton)
                    buttonPositions.Add(New Point(columns4(2), rows(0)), CloseDocumentButton)
                    buttonPositions.Add(New Point(columns4(3), rows(0)), InvoiceDeliveryNoteButton)
                    rowCount = 1
                    columnCount = 4
                End If
            ElseIf SaleState.CanInvoiceDeliveryNote AndAlso SaleState.CanDeliveryNote Then
                buttonPositions.Add(New Point(columns4(0), rows(0)), ExitButton)
                buttonPositions.Add(New Point(columns4(1), rows(0)), DeleteButton)
                buttonPositions.Add(New Point(columns4(2), rows(0)), DeliveryNoteButton)
                buttonPositions.Add(New Point(columns4(3), rows(0)), InvoiceDeliveryNoteButton)
                rowCount = 1
            ElseIf SaleState.CanDeliveryNote Then
                buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                buttonPositions.Add(New Point(columns3(1), rows(0)), DeleteButton)
                buttonPositions.Add(New Point(columns3(2), rows(0)), DeliveryNoteButton)
                rowCount = 1
                columnCount = 3
            ElseIf SaleState.CanInvoiceDeliveryNote Then
                buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                buttonPositions.Add(New Point(columns3(1), rows(0)), DeleteButton)
                buttonPositions.Add(New Point(columns3(2), rows(0)), InvoiceDeliveryNoteButton)
                rowCount = 1
                columnCount = 3
            ElseIf SaleState.CanCloseDocument Then
                If PosSettings.Parameters.Cerrar_Sin_Imprimir Then
                    buttonPositions.Add(New Point(columns4(0), rows(0)), ExitButton)
                    buttonPositions.Add(New Point(columns4(1), rows(0)), DeleteButton)
                    buttonPositions.Add(New Point(columns4(2), rows(0)), CloseDocumentButton)
                    buttonPositions.Add(New Point(columns4(3), rows(0)), CloseWithoutPrintButton)
                    rowCount = 1
                    columnCount = 4
                Else
                    buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                    buttonPositions.Add(New Point(columns3(1), rows(0)), DeleteButton)
                    buttonPositions.Add(New Point(columns3(2), rows(0)), CloseDocumentButton)
                    rowCount = 1
                    columnCount = 3
                End If
            Else
                buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                buttonPositions.Add(New Point(columns3(1), rows(0)), DeleteButton)
                buttonPositions.Add(New Point(columns3(2), rows(0)), Nothing)
                rowCount = 1
                columnCount = 3
            End If
        ElseIf SaleState.IsTicketMode Then
            If PosSettings.Parameters.Ticket_Regalo_Tda Then
                buttonPositions.Add(New Point(columns4(0), rows(0)), ExitButton)
                buttonPositions.Add(New Point(columns4(1), rows(0)), DeleteButton)
                buttonPositions.Add(New Point(columns4(2), rows(0)), CloseDocumentButton)
                buttonPositions.Add(New Point(columns4(3), rows(0)), TicketGiftButton)
                rowCount = 1
                columnCount = 4
            Else
                buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
                buttonPositions.Add(New Point(columns3(1), rows(0)), DeleteButton)
                buttonPositions.Add(New Point(columns3(2), rows(0)), CloseDocumentButton)
                rowCount = 1
                columnCount = 3
            End If
        ElseIf SaleState.IsSimplifiedMode Then
            buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
            buttonPositions.Add(New Point(columns3(1), rows(0)), DeleteButton)
            buttonPositions.Add(New Point(columns3(2), rows(0)), CloseDocumentButton)
            rowCount = 1
            columnCount = 3
        ElseIf Not PosSettings.Parameters.Cerrar_Sin_Imprimir AndAlso Not PosSettings.Parameters.Ticket_Regalo_Tda Then
            buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
            buttonPositions.Add(New Point(columns3(1), rows(0)), DeleteButton)
            buttonPositions.Add(New Point(columns3(2), rows(0)), CloseDocumentButton)
            rowCount = 1
            columnCount = 3
        ElseIf Not PosSettings.Parameters.Ticket_Regalo_Tda Then
            buttonPositions.Add(New Point(columns4(0), rows(0)), ExitButton)
            buttonPositions.Add(New Point(columns4(1), rows(0)), DeleteButton)
            buttonPositions.Add(New Point(columns4(2), rows(0)), CloseDocumentButton)
            buttonPositions.Add(New Point(columns4(3), rows(0)), CloseWithoutPrintButton)
            rowCount = 1
            columnCount = 4
        ElseIf Not PosSettings.Parameters.Cerrar_Sin_Imprimir Then
            buttonPositions.Add(New Point(columns4(0), rows(0)), ExitButton)
            buttonPositions.Add(New Point(columns4(1), rows(0)), DeleteButton)
            buttonPositions.Add(New Point(columns4(2), rows(0)), CloseDocumentButton)
            buttonPositions.Add(New Point(columns4(3), rows(0)), TicketGiftButton)
            rowCount = 1
            columnCount = 4
        Else
            buttonPositions.Add(New Point(columns3(0), rows(0)), ExitButton)
            buttonPositions.Add(New Point(columns3(1), rows(0)), CloseDocumentButton)
            buttonPositions.Add(New Point(columns3(2), rows(0)), CloseWithoutPrintButton)
            buttonPositions.Add(New Point(columns3(0), rows(1)), DeleteButton)
            buttonPositions.Add(New Point(columns3(1), rows(1)), TicketGiftButton)
            rowCount = 2
            columnCount = 3
        End If
        ' Every managed button is hidden first, so any button that no branch placed stays
        ' invisible.
        DeliveryNoteButton.Visible = False
        DeleteButton.Visible = False
        CloseDocumentButton.Visible = False
        CloseWithoutPrintButton.Visible = False
        InvoiceDeliveryNoteButton.Visible = False
        ExitButton.Visible = False
        TicketGiftButton.Visible = False
        Dim previousHeight As Integer
        For Each position As KeyValuePair(Of Point, CapaUtil.TellaNoBotonSinFoco) In buttonPositions
            ' Skips the empty cells reserved with Nothing.
            If position.Value IsNot Nothing Then
                position.Value.Location = position.Key
                position.Value.Visible = True
            End If
        Next
        ' The email and receive buttons share one extra row at index rowCount, the first row below
        ' the buttons placed above. The email button takes the first column and the receive pair
        ' takes the next two.
        If PosSettings.Parameters.VisualizarOpcion_EnviosEmail OrElse EmailFeatures.Receiver.Enabled Then
            Dim column As Integer = 0
            If PosSettings.Parameters.VisualizarOpcion_EnviosEmail Then
                SendEmailButton.Location = New Point(columns3(column), rows(rowCount))
                ' Right-aligns the label with the right edge of a button-wide cell, assuming the
                ' email button is as wide as ExitButton.
                SendEmailLabel.Location = New Point(columns3(column) + ExitButton.Width - SendEmailLabel.Width, rows(rowCount))
                SendEmailButton.Visible = True
                SendEmailLabel.Visible = SaleState.SendByEmail
                column += 1
            Else
                SendEmailButton.Visible = False
            End If
            If EmailFeatures.Receiver.Enabled Then
                ' The receive buttons follow the column spacing of the grid chosen above, so they
                ' line up with the buttons in the rows over them.
                If columnCount = 3 Then
                    ReceiveButton.Location = New Point(columns3(column), rows(rowCount))
                    ReceiveIrButton.Location = New Point(columns3(column + 1), rows(rowCount))
                Else
                    ReceiveButton.Location = New Point(columns4(column), rows(rowCount))
                    ReceiveIrButton.Location = New Point(columns4(column + 1), rows(rowCount))
                End If
                ReceiveButton.Visible = True
                ReceiveIrButton.Visible = True
            Else
                ReceiveButton.Visible = False
                ReceiveIrButton.Visible = False
            End If
            ' Counts the extra row so the panel height below includes it.
            rowCount += 1
        End If
        previousHeight = PanelPie.Height
        ' The panel ends one button height below the top of the last used row, plus the same top
        ' margin startY. For example, with rows {10,60,110}, rowCount 2 and a button 40 high, the
        ' height is 60+10+40 = 110. The form then shrinks or grows by the same difference so the
        ' content above keeps its size.
        PanelPie.Height = rows(rowCount - 1) + startY + ExitButton.Height
        Me.Height = Me.Height - (previousHeight - PanelPie.Height)
    End Sub

    ''' <summary>
    ''' Returns False when the entry is refused, after showing a message and resetting the keypad,
    ''' or when the row is Nothing. It returns True when the payment was recorded or there was
    ''' nothing left to pay. It may add up to two entries to _payments: the payment itself and a
    ''' negative change entry in a voucher or card method.
    ''' </summary>
    Private Function AddPayment(ByVal paymentRow As FormasDePagoRow) As Boolean
        Dim context As PaymentContext = Nothing
        Dim excessAmount As Decimal
        ' The context bundles the chosen row and this form so its methods can serve as predicates
        ' for FindAll and Exists over _payments.
        context = New PaymentContext(context)
        context._owner = Me
        context._paymentRow = paymentRow
        If context._paymentRow Is Nothing Then
            Return False
        End If
        ' A document that is already fully paid accepts nothing more. The exception is when
        ' zero-total mode is enabled and the total is zero, where the amount logic below still
        ' runs.
        If Not ModeFlags.ZeroTotal.Enabled OrElse _documentTotal <> 0D Then
            If _amountPaid = _documentTotal Then
                Return True
            End If
        End If
        Dim amount As Decimal = Calculator.LabCal_Decimal()
        ' A method with Codigo 0 ignores the keypad and always takes the remaining amount.
        If context._paymentRow.Codigo = 0D Then
            amount = 0D
        End If
        ' A zero or empty keypad value means "pay whatever remains". On a negative total only an
        ' amount between the remainder and 0 is kept as typed.
        If amount = 0D Then
            amount = _documentTotal - _amountPaid
        ElseIf If(_documentTotal < 0D, amount < _documentTotal - _amountPaid OrElse amount > 0D, amount > _documentTotal - _amountPaid) Then
            excessAmount = amount
            amount = _documentTotal - _amountPaid
        End If
        ' Outside zero-total mode a zero remainder means there is nothing to record, which counts
        ' as success.
        If Not ModeFlags.ZeroTotal.Enabled AndAlso amount = 0D Then
            Return True
        ElseIf amount < 0D AndAlso _documentTotal > 0D Then
            CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(13771), MessageBoxIcon.Hand, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Calculator.PulsarC()
            Return False
        End If

        Dim tenderedTotal As Decimal
        Dim entry As PaymentEntry
        Dim showChange As Boolean
        ' Payment type 6 is checked against SaleState.CardBalance. _cardAmount sums all type-6
        ' amounts taken so far, so several type-6 entries together cannot exceed the balance.
        If context._paymentRow.Tipo_FP = 6D Then
            ' Type 6 can never be overpaid. A typed amount greater than the remainder is held in
            ' excessAmount and refused here.
            If excessAmount > _documentTotal - _amountPaid Then
                CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(4608), MessageBoxIcon.Hand, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Calculator.PulsarC()
                Return False
            End If
            If SaleState.CardBalance < amount + _cardAmount Then
                CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(4609), MessageBoxIcon.Hand, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Calculator.PulsarC()
                Return False
            End If
            _cardAmount += amount
        End If
        ' Types 3, 2, 8, 4, 5 and 9 may appear only once per document. The loop returns on the
        ' first existing entry of the same type, which makes it an existence check that shows a
        ' message specific to the type.
        If context._paymentRow.Tipo_FP = 3D OrElse context._paymentRow.Tipo_FP = 2D OrElse context._paymentRow.Tipo_FP = 8D OrElse context._paymentRow.Tipo_FP = 4D OrElse context._paymentRow.Tipo_FP = 5D OrElse context._paymentRow.Tipo_FP = 9D Then
            For Each existing As PaymentEntry In _payments.FindAll(AddressOf context.IsSameType)
                Dim message As String
                Select Case context._paymentRow.Tipo_FP
                    Case 3D
                        message = Traducs.Traducs.Traduc(4610)
                    Case 2D
                        message = Traducs.Traducs.Traduc(4612)
                    Case 8D
                        message = Traducs.Traducs.Traduc(4613)
                    Case 4D
                        message = Traducs.Traducs.Traduc(4614)
                    Case 5D
                        message = Traducs.Traducs.Traduc(4615)
                    Case 9D
                        message = Traducs.Traducs.Traduc(4616)
                    Case Else
                        message = Traducs.Traducs.Traduc(4617)
                End Select
                CapaUtil.zInterCU.MessageBoxOk(message, MessageBoxIcon.Hand, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Calculator.PulsarC()
                Return False
            Next
        End If
        ' When the method belongs to a configured payment group, no second entry from that group
        ' is accepted, whatever its type.
        If TextConverter.ToText(PosSettings.GetPaymentGroup(context._paymentRow.Codigo)) <> "" Then
            For Each existing As PaymentEntry In _payments.FindAll(AddressOf context.IsSameGroup)
                CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(22074), MessageBoxIcon.Hand, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Calculator.PulsarC()
                Return False
            Next
        End If
        ' The tendered total is the sum before this payment plus the typed excess. For example,
        ' with 30 paid and 100 typed against a remainder of 70, tenderedTotal is 130, which is 30
        ' over the total of 100. It is zero when nothing was paid yet and the amount was not
        ' clamped.
        tenderedTotal = _amountPaid + excessAmount
        entry = Nothing
        ' Accumulable methods add to their existing entries instead of creating one. _amountPaid
        ' is not changed here, because it is recomputed from _payments after RefreshPayments.
        If PosSettings.IsAccumulable(context._paymentRow) AndAlso _payments.Exists(AddressOf context.IsSameMethod) Then
            For Each entry In _payments.FindAll(AddressOf context.IsSameMethodToUpdate)
                entry.Amount += amount
            Next
        ElseIf Not SaleState.IsRefund OrElse _payments.Count <= 0 Then
            entry = New PaymentEntry() With {.PaymentMethod = context._paymentRow, .Amount = amount}
            _payments.Add(entry)
            If context._paymentRow.Codigo = 0D Then
                _noPaymentEntered = True
            End If
            _amountPaid += amount
        End If
        ' An overpaid type-5 payment can return its excess as a gift cheque. If the operator
        ' accepts, the entry keeps the full typed amount and a negative gift-cheque entry holds
        ' the difference. For example, typing 100 against a remainder of 70 gives entries of 100
        ' and -30. Either answer clears excessAmount, so no cash change is shown.
        If context._paymentRow.Tipo_FP = 5D AndAlso excessAmount <> 0D Then
            If _giftChequeMethod Is Nothing Then
                CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(4619), MessageBoxIcon.Hand, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Else
                ' Change is the typed excess minus the clamped amount, rounded by FPrecioParaTotal
                ' for display and for the entry.
                Dim giftChange As Decimal = CapaUtil.zDecimales.FPrecioParaTotal(excessAmount - amount)
                If CapaUtil.zInterCU.MessageBoxQuestion(String.Format(Traducs.Traducs.Traduc(4620) & " ({0:C}) " & Traducs.Traducs.Traduc(4621) & " ({1:C})." & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(4622) & " ({2:C})?", CapaUtil.zDecimales.FPrecioParaTotal(excessAmount), CapaUtil.zDecimales.FPrecioParaTotal(amount), giftChange), MessageBoxDefaultButton.Button1, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) <> DialogResult.Yes Then
                    SaleState.GiftChequeChange = False
                Else
                    entry.Amount = excessAmount
                    _payments.Add(New PaymentEntry() With {.PaymentMethod = _giftChequeMethod, .Amount = -giftChange})
                    SaleState.GiftChequeChange = True
                End If
                ' Marks that the question was asked, whatever the answer, and the refusal case
                ' above also sets GiftChequeChange to False.
                SaleState.GiftChequeAsked = True
                excessAmount = 0D
            End If
        End If
        ' Same flow for type 9 with the exchange-voucher method, except that no SaleState flags
        ' are set. When the matching voucher method is not configured, a message is shown,
        ' excessAmount stays set and the overpayment falls through to the change handling below.
        If context._paymentRow.Tipo_FP = 9D AndAlso excessAmount <> 0D Then
            If _exchangeVoucherMethod Is Nothing Then
                CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(4624), MessageBoxIcon.Hand, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Else
                Dim voucherChange As Decimal = CapaUtil.zDecimales.FPrecioParaTotal(excessAmount - amount)
                If CapaUtil.zInterCU.MessageBoxQuestion(String.Format(Traducs.Traducs.Traduc(4625) & " ({0:C}) " & Traducs.Traducs.Traduc(4621) & " ({1:C})." & vbCrLf & vbCrLf & Traducs.Traducs.Traduc(4626) & " ({2:C})?", CapaUtil.zDecimales.FPrecioParaTotal(excessAmount), CapaUtil.zDecimales.FPrecioParaTotal(amount), voucherChange), MessageBoxDefaultButton.Button1, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) = DialogResult.Yes Then
                    entry.Amount = excessAmount
                    _payments.Add(New PaymentEntry() With {.PaymentMethod = _exchangeVoucherMethod, .Amount = -voucherChange})
                End If
                excessAmount = 0D
            End If
        End If
        showChange = False
        ' An overpayment that is still open becomes either cash change or card change. Cash change
        ' applies to code 1, destination 1, refunds, no-change methods and rows with the currency
        ' flag. It also applies when any entry is a no-change one and ForceNoChange is set.
        ' Otherwise the operator may return the excess on the credit-card method.
        If excessAmount <> 0D Then
            Dim noChange As Boolean = context._paymentRow.FP_SinCambio
            If _payments.Exists(AddressOf PredicateCache._sharedInstance.IsNoChangeEntry) AndAlso PosSettings.ForceNoChange Then
                noChange = True
            End If
            If context._paymentRow.Codigo = 1D OrElse context._paymentRow.FormaPago_Destino = 1D OrElse SaleState.IsRefund OrElse noChange OrElse context._paymentRow.Activar_Divisa_Gibraltar Then
                showChange = True
            ElseIf _creditCardMethod IsNot Nothing AndAlso CapaUtil.zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(4627), CapaUtil.zClsTraducConfig.KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) = DialogResult.Yes Then
                ' Card-change path: the entry grows until the entries sum to the tendered total,
                ' and a negative card entry takes the excess. For example, with total 100, 30 paid
                ' and 100 typed, the sum is 100 and tendered is 130, so the entry grows by 30 and
                ' the card entry is -30.
                Dim paymentsSum As Decimal = _payments.Sum(New Func(Of PaymentEntry, Decimal)(AddressOf PredicateCache._sharedInstance.AmountOf))
                entry.Amount += tenderedTotal - paymentsSum
                Dim cardChange As Decimal = -(tenderedTotal - _documentTotal)
                _payments.Add(New PaymentEntry() With {.PaymentMethod = _creditCardMethod, .Amount = cardChange})
            Else
                showChange = True
            End If
        End If
        ' The keypad reset runs before the change text is written to LabCal below, so the keypad
        ' ends up showing the change text.
        Calculator.PulsarC()
        RefreshPayments()
        ' Recomputes the paid amount from all entries with the AmountForTotal selector. This also
        ' covers accumulated entries and the negative change entries added above.
        Me._amountPaid = _payments.Sum(New Func(Of PaymentEntry, Decimal)(AddressOf PredicateCache._sharedInstance.AmountForTotal))
        PaymentsTotalAmountLabel.Value = _amountPaid
        If showChange Then
            ' Change is shown only when something was tendered. It is normally tendered minus
            ' total, so in the earlier example 130 - 100 gives 30.
            If tenderedTotal > 0D Then
                _amountTendered = tenderedTotal
                ' Currency conversion requires a positive rate, which also prevents dividing by
                ' zero. The total is converted with UnaLibra_x_Euros_Gibraltar and rounded to 2
                ' places, and the remainder is multiplied by the inverse rate rounded to 4 places.
                ' For example, with a rate of 1.2, total 10 and tendered 20: 20 - 12.00 = 8, and 8
                ' × 0.8333 = 6.6664.
                If context._paymentRow.Activar_Divisa_Gibraltar And context._paymentRow.UnaLibra_x_Euros_Gibraltar > 0D Then
                    Dim poundRate As Decimal = 1D / context._paymentRow.UnaLibra_x_Euros_Gibraltar
                    poundRate = CapaUtil.zDecimales.RoundRenverel(poundRate, 4, MidpointRounding.AwayFromZero)
                    Dim totalInPounds As Decimal = CapaUtil.zDecimales.RoundRenverel(_documentTotal * context._paymentRow.UnaLibra_x_Euros_Gibraltar, 2, MidpointRounding.AwayFromZero)
                    tenderedTotal = tenderedTotal - totalInPounds
                    tenderedTotal = tenderedTotal * poundRate
                Else
                    tenderedTotal = tenderedTotal - _documentTotal
                End If
                _changeAmount = tenderedTotal
                Calculator.LabCal = String.Format(Traducs.Traducs.Traduc(4628) & " {0:C}", CapaUtil.zDecimales.bDecPrecioParaTotal(tenderedTotal))
            End If
        ElseIf tenderedTotal = 0D Then
            If context._paymentRow.Codigo = 1D OrElse context._paymentRow.FormaPago_Destino = 1D OrElse context._paymentRow.Activar_Divisa_Gibraltar Then
                If _amountPaid = _documentTotal AndAlso _cashOverpayment > 0D Then
                    _amountTendered = _cashOverpayment
                    If _cashOverpayment > _documentTotal Then
                        If context._paymentRow.Activar_Divisa_Gibraltar And context._paymentRow.UnaLibra_x_Euros_Gibraltar > 0D Then
                            Dim poundRate As Decimal = 1D / context._paymentRow.UnaLibra_x_Euros_Gibraltar
                            poundRate = CapaUtil.zDecimales.RoundRenverel(poundRate, 4, MidpointRounding.AwayFromZero)
                            Dim totalInPounds As Decimal = CapaUtil.zDecimales.RoundRenverel(_documentTotal * context._paymentRow.UnaLibra_x_Euros_Gibraltar, 2, MidpointRounding.AwayFromZero)
                            ' In the currency case _cashOverpayment itself is reduced by the
                            ' converted total, so a later call starts from the reduced value.
                            _cashOverpayment = _cashOverpayment - totalInPounds
                            tenderedTotal = _cashOverpayment * poundRate
                        Else
                            tenderedTotal = _cashOverpayment - _documentTotal
                        End If
                        _changeAmount = tenderedTotal
                        Calculator.LabCal = Traducs.Traducs.Traduc(4628) & CapaUtil.zDecimales.bDecPrecioParaTotal(tenderedTotal) & Traducs.Traducs.Traduc(4629)
                    End If
                End If
            End If
        End If
        Return True
    End Function

    Partial Friend NotInheritable Class PaymentContext
        ''' <summary>
        ''' Set by AddPayment before any predicate runs. The matching methods compare _payments
        ''' entries against _paymentRow.
        ''' </summary>
        Public _paymentRow As FormasDePagoRow
        Public _owner As PaymentMethodsForm2
    End Class

    <Serializable()>
    Partial Friend NotInheritable Class PredicateCache
        ''' <summary>
        ''' Shared instance whose methods serve as predicate and selector delegates over _payments:
        ''' IsNoChangeEntry, AmountOf and AmountForTotal.
        ''' </summary>
        Public Shared ReadOnly _sharedInstance As PredicateCache
    End Class
End Class
