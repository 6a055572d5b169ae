' Reads a prepaid card from a keyboard-style reader inside a modal dialog and decides whether it
' can pay an amount. Mostrar_Leer_Tarjeta_Prepago_Y_Saldo resets the per-call state and shows the
' form. Keystrokes collect in Entered until Enter or the ExpectedLength-th character arrives.
' ProcessCard then decodes the text through CardReader and checks the stored card's state, expiry
' and warnings. It either shows a timed message and keeps waiting, or stores the result in
' SelectedCard and closes the form. When a read time is given, a timer closes the dialog with no
' card, and the caller gets SelectedCard back after ShowDialog returns.
Imports CapaDatos
Imports CapaDatos.cTarjetasPrepago
Imports CapaDatos.cTarjetasPrepagoMvtos
Imports CapaRecursos
Imports CapaRecursos.MdiTPV
Imports CapaUtil

Imports Traducciones.Traduc
Imports CapaDatos.cParametros
Imports System.Data.SqlClient
Imports Comun
Imports CapaDatos.cBandas
Imports System.Drawing.Text
Imports ControlFiscal
Imports CapaDatos.dsModosDePago

Partial Public Class PrepaidCardPaymentForm

    ''' <summary>
    ''' Length of a full card read; once this many characters have arrived the read completes
    ''' without Enter.
    ''' </summary>
    Private Const ExpectedLength As Integer = 28
    Private Started As Boolean
    Private Busy As Boolean
    ''' <summary>
    ''' Characters received since the last complete read; emptied before each ProcessCard call.
    ''' </summary>
    Private Entered As String
    Private LastRead As String
    Private Terminal As VendingTerminal
    ''' <summary>
    ''' Result of the dialog; it stays Nothing unless ProcessCard accepts a card.
    ''' </summary>
    Private SelectedCard As CapaDatos.DsTarjetasPrepago.TarjetasPrepagoRow
    Private AmountDue As Decimal
    Private Attempts As Integer

    Public ReadOnly Property IsReady As Boolean
    Private CurrentMode As PaymentTypeCode.Mode
    ''' <summary>
    ''' Decodes the read text into payment type, card kind and number; LocalCode is set on each call
    ''' before any read.
    ''' </summary>
    Private ReadOnly CardReader As New PrepaidCardTrack

    ''' <summary>
    ''' Asks for the customer's prepaid card to pay Importe; the card is read as the reader types
    ''' it (ExpectedLength characters, or up to Enter) and checked. Returns the card, or Nothing
    ''' when it was refused, its balance is short or the time ran out.
    ''' </summary>
    Public Function Mostrar_Leer_Tarjeta_Prepago_Y_Saldo(ByVal TerminalVenta As VendingTerminal, ByVal TiempoLectura As TimeSpan, ByVal CodigoLocal As String,
                                                         ByVal Cobro As PaymentTypeCode.ConPagosEnTarjetas, ByVal Importe As Decimal) As CapaDatos.DsTarjetasPrepago.TarjetasPrepagoRow
        Terminal = TerminalVenta
        AmountDue = Importe
        CurrentMode = PaymentTypeCode.Mode.Sale
        CardReader.LocalCode = CodigoLocal
        ' Reset on each call so a card or partial read from an earlier showing of the same form
        ' cannot carry into this one.
        SelectedCard = Nothing
        Entered = ""
        ' KeyPreview lets the form's KeyPress see reader input even when a child control has
        ' focus.
        KeyPreview = True
        If PollTimer Is Nothing Then PollTimer = New Timer
        ' A zero or negative read time leaves the timer stopped, so the dialog waits until a card
        ' is accepted.
        If TiempoLectura.TotalMilliseconds > 0 Then
            PollTimer.Interval = CInt(TiempoLectura.TotalMilliseconds)
            PollTimer.Start()
        End If
        ' Blocks until ProcessCard or the timer closes the form.
        ShowDialog()
        ' Stops the timer so it cannot fire after the dialog has closed.
        PollTimer.Stop()
        Return SelectedCard
    End Function

    Private Sub PollTimer_Tick(sender As Object, e As EventArgs) Handles PollTimer.Tick
        ' A timeout leaves SelectedCard as it was reset at the start, so the caller gets Nothing.
        PollTimer.Stop()
        Close()
    End Sub

    Private Sub PrepaidCardPaymentForm_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' The ExpectedLength-th character completes a read. With 27 characters buffered, 27 + 1 >=
        ' 28, so the 28th is appended and the 28-character text is processed. Enter ends a shorter
        ' read and is not added to the text.
        If e.KeyChar = ControlChars.Cr OrElse Entered.Length + 1 >= ExpectedLength Then
            If e.KeyChar <> ControlChars.Cr Then Entered &= e.KeyChar
            LastRead = Entered
            Entered = ""
            ProcessCard(LastRead)
        Else
            Entered &= e.KeyChar
        End If
        ' Marks every key handled so reader characters never reach controls on the form.
        e.Handled = True
    End Sub

    Private Sub ProcessCard(ByVal CardText As String)
        ' An Enter with nothing buffered arrives here as an empty string and is ignored.
        If CardText = "" Then Return
        Dim Balance As Decimal
        Dim ErrorText As String
        Dim Card As CapaDatos.DsTarjetasPrepago.TarjetasPrepagoRow
        Dim Message As String
        Dim Expired As Boolean = False
        Dim ExpiredOn As DateTime = Nothing
        Dim ExpiryDate As DateTime
        Dim WarningText As String
        Dim CardCreated As Boolean = False
        ' Each refusal below shows a timed message and returns without closing, so the dialog
        ' keeps waiting for another card or for the timer.
        If Not CardReader.Decode(CardText) Then
            Using Msg As New TimedMessageForm(Terminal.Idioma, 30)
                Msg.BackColor = BackColor
                Msg.Text = MessageResources.GetText(46D)
                Msg.ShowDialog()
                Application.DoEvents()
            End Using
        ElseIf CardReader.PaymentType <> PaymentTypeCode.Code.PrepaidCard Then
            Using Msg As New TimedMessageForm(Terminal.Idioma, 30)
                Msg.BackColor = BackColor
                Msg.Text = MessageResources.GetText(47D)
                Msg.ShowDialog()
                Application.DoEvents()
            End Using
        Else
            ErrorText = ""
            Card = PrepaidCardMaintenance.GetCard(CardReader.CardKind, New Decimal(CardReader.Number))
            If Card IsNot Nothing Then
                ' Estado 1 and 2 each refuse the card with their own message; other values
                ' continue.
                Select Case Card.Estado
                    Case 1
                        ErrorText = MessageResources.GetText(48D)
                    Case 2
                        ErrorText = MessageResources.GetText(49D)
                End Select
                If ErrorText <> "" Then
                    Using Msg As New TimedMessageForm(Terminal.Idioma, 30)
                        Msg.BackColor = BackColor
                        Msg.Text = ErrorText
                        Msg.ShowDialog()
                        Application.DoEvents()
                    End Using
                    Return
                End If
                If Card.Tipo = 2 Then
                    ' The SQL minimum date counts as no expiry date, so such a card is not treated
                    ' as expired here.
                    If Card.Fecha_CaducidadTarjetaAnonima < Terminal.WorkDate AndAlso Card.Fecha_CaducidadTarjetaAnonima <> CapaUtil.zSQL.FechaMinima() Then
                        Expired = True
                        ExpiredOn = Card.Fecha_CaducidadTarjetaAnonima
                    End If
                End If
                If Card.Tipo = 1 Then
                    ' ExpiryDate is kept for the warning text formatted below.
                    ExpiryDate = CardExpiryService.GetExpiryDate(Card.Numero)
                    If ExpiryDate < Terminal.WorkDate AndAlso ExpiryDate <> CapaUtil.zSQL.FechaMinima() Then
                        Expired = True
                        ExpiredOn = ExpiryDate
                    End If
                End If
                If Expired Then
                    Using Msg As New TimedMessageForm(Terminal.Idioma, 30)
                        Msg.BackColor = BackColor
                        Msg.Text = MessageResources.GetText(50D) & " " & ExpiredOn.ToShortDateString()
                        Msg.ShowDialog()
                        Application.DoEvents()
                    End Using
                    Return
                End If
                If Card.Tipo = 1 Then
                    WarningText = ""
                    ' A warning also refuses the card; WarningText receives a format string whose
                    ' {0} takes the expiry date.
                    If CardExpiryService.HasWarning(Card.Numero, WarningText) Then
                        Using Msg As New TimedMessageForm(Terminal.Idioma, 30)
                            Msg.BackColor = BackColor
                            Msg.Text = String.Format(WarningText, ExpiryDate.ToShortDateString())
                            Msg.ShowDialog()
                            Application.DoEvents()
                        End Using
                        Return
                    End If
                End If
                Balance = Card.Saldo
            Else
                Balance = 0
                ' An unknown card is created only outside sale mode and only for the TC kind, with
                ' zero balance and totals. In sale mode a failed lookup always ends in the
                ' not-found message.
                If CurrentMode <> PaymentTypeCode.Mode.Sale AndAlso CardReader.CardKind = CapaDatosProcesos.CardPaymentService.CardTransactionState.TC Then
                    Dim Maintenance As New PrepaidCardMaintenance(False)
                    Maintenance.Nuevo(New Object() {1, CardReader.Number})
                    Maintenance.CurrentRow.Estado = 0
                    Maintenance.CurrentRow.Fecha_CaducidadTarjetaAnonima = CapaUtil.zSQL.FechaMinima()
                    Maintenance.CurrentRow.Saldo = 0
                    Maintenance.CurrentRow.Total_Cargas = 0
                    Maintenance.CurrentRow.Total_Ventas = 0
                    ' If saving fails, CardCreated stays False and the not-found message is shown.
                    If Maintenance.Grabar(False, True, True, True) Then
                        Card = Maintenance.CurrentRow
                        CardCreated = True
                    End If
                End If
                If Not CardCreated Then
                    Using Msg As New TimedMessageForm(Terminal.Idioma, 30)
                        Msg.BackColor = BackColor
                        Msg.Text = MessageResources.GetText(51D)
                        Msg.ShowDialog()
                        Application.DoEvents()
                    End Using
                    Return
                End If
            End If
            Message = MessageResources.GetText(52D)
            ' Only sale mode checks the balance, and an equal balance passes. For example, a
            ' balance of 5.00 against 7.50 due shows the balance and closes with no card.
            If CurrentMode = PaymentTypeCode.Mode.Sale AndAlso Balance < AmountDue Then
                Using Msg As New TimedMessageForm(Terminal.Idioma, 30)
                    Msg.BackColor = BackColor
                    Msg.Text = Message & vbCrLf & String.Format(MessageResources.GetText(43D) & ": {0:C}", Balance)
                    Msg.ShowDialog()
                    Application.DoEvents()
                End Using
                ' Clearing Card makes the dialog close and return Nothing rather than wait for
                ' another card.
                Card = Nothing
            End If
            SelectedCard = Card
            Close()
        End If
    End Sub

End Class
