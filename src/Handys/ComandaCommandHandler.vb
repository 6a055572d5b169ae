' Translates commands from a handheld order-taking client into actions on the open order held by
' Client.TPV, and answers each one. SendCommand runs the action, may move the client to another
' state object through Client.SetState, and replies through SendResponse with a positional array
' of flags and, often, a positional array of strings. SerializeCommand answers read-only queries
' instead: it returns a stream holding pipe-delimited text, a table, or a length-prefixed protobuf
' message, or Nothing for commands it does not handle. PendingPLU carries a PLU prefix from one
' PLU command to the next while a text keyboard is open.
Imports System.IO
Imports System.Text
Imports CapaDatos
Imports CapaDatosProcesos
Imports CapaUtil
Imports Newtonsoft.Json
Imports ProtoBuf
Imports Traducs.Traducs

Partial Public Class ComandaCommandHandler
    Inherits CommandTransport

#Region "Funciones generales"

    ''' <summary>
    ''' Runs one client command against the current order and always ends in a reply, a reset or a
    ''' state change. The guard comes first: while the order header row is Detached (not yet in its
    ''' table), only the return-to-home and accept commands reach the Select. Any other command is
    ''' diverted by the guard. The payment command shows a message and replies with one flag.
    ''' Everything else switches the client to the home screen without sending a response.
    ''' </summary>
    Protected Overrides Sub SendCommand(ByVal CMD As enumComandos, ByVal Param As String)
        ' Both exempt commands are tested so that leaving or accepting still works on an order
        ' whose header has not been added yet.
        If CMD <> enumComandos.CmdVolverAEstadoInicialCambioEstado AndAlso Client.TPV.CurrentOrder.Cabecera.RowState = DataRowState.Detached AndAlso CMD <> enumComandos.CmdComandaAceptarCambioEstado Then
            ' Exceptions raised while diverting are swallowed, so a failure here leaves the client
            ' without a reply.
            Try
                If CMD = enumComandos.CmdComandaPagoCambioEstado Then
                    ShowMessage(MessageBoxButtons.OK, Traduc(22659))

                    ' The single flag is True when no table is open.
                    SendResponse(New Boolean() {Client.TPV.TableNumber = 0})
                Else
                    Client.SetState(New HomeScreenAction(Client))
                End If
            Catch exx As Exception
            End Try
        Else
            Select Case CMD
                ' Leaves the order and returns to the home screen. Pending payments are cancelled
                ' only when a table is open and part of the order is already paid, so a half-paid
                ' table is not left with uncommitted payment lines.
                Case enumComandos.CmdVolverAEstadoInicialCambioEstado
                    If Client.TPV IsNot Nothing Then
                        If Client.TPV.TableNumber > 0 AndAlso Client.TPV.CurrentOrder.PaidAmount > 0 Then
                            Client.TPV.CancelPendingPayments()
                        End If

                        ' Salir runs only for an open table. TableNumber 0 means there is no table
                        ' to exit.
                        If Client.TPV.TableNumber > 0 Then Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.Salir, "", Nothing, False, False)
                    End If

                    ' The home state and the empty reply are sent even when TPV is Nothing.
                    Client.SetState(New HomeScreenAction(Client))
                    SendResponse()

                Case enumComandos.CmdComandaAceptarCambioEstado
                    ' Exits the table before switching to AcceptedOrderState, so the next state
                    ' starts with no table open.
                    If Client.TPV.TableNumber > 0 Then Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.Salir, "", Nothing, False, False)

                    Client.SetState(New AcceptedOrderState(Client))
                    SendResponse()

                Case enumComandos.CmdComandaPagoCambioEstado
                    ' Control passes to a new payment handler. Later payment commands from this
                    ' client are handled by that state instead of this class.
                    Dim cePago As New PaymentCommandHandler(Client)
                    Client.SetState(cePago)

                    SendResponse()
                ' Adds a product by PLU. The plain form reads "prefix*number": the last segment is
                ' the PLU number and the segment before it, with "*" put back, is the prefix. For
                ' example, "3*1234" gives number "1234" and prefix "3*", and "1234" gives number
                ' "1234" and an empty prefix. With "2*3*1234" the leading "2*" is dropped. The
                ' direct form leaves the splitting to SplitDirectPLU.
                Case enumComandos.CmdComandaPulsarPLU, enumComandos.CmdComandaPulsarPLUDirecto
                    Dim sPLU As String = ""
                    Dim sNumeroPLU As String = ""
                    If CMD = enumComandos.CmdComandaPulsarPLUDirecto Then
                        Client.TPV.SplitDirectPLU(Param, sNumeroPLU, sPLU)
                    Else
                        Dim arrStr() As String = Param.Split("*")
                        sNumeroPLU = arrStr(arrStr.Length - 1)
                        If arrStr.Length > 1 Then sPLU = arrStr(arrStr.Length - 2) & "*"
                    End If

                    ' The keyboard states are captured before PressPLU so they can be compared
                    ' with the states afterwards. While a description or sub-table keyboard is
                    ' already open, the prefix stored by the earlier press replaces the one just
                    ' parsed.
                    Dim bTecladoDescripcion As Boolean = Client.TPV.DescriptionKeyboard > 0
                    If bTecladoDescripcion Then sPLU = PendingPLU
                    Dim bTecladoMesaSub As Boolean = Client.TPV.SubTableKeyboard > 0
                    If bTecladoMesaSub Then sPLU = PendingPLU

                    Dim bEntroEnComandaEnlazada As Boolean = Client.TPV.InLinkedOrder

                    ' PressPLU may open or close keyboards and set the awaiting states that are
                    ' read below.
                    Client.TPV.PressPLU(sNumeroPLU, sPLU)

                    ' Eleven flags that the client reads by position. Index 0 is combo, 3 menu, 4
                    ' kit, 5 quantity, 6 modifier, 7 portion, 9 linked order and 10 invitation.
                    ' Index 2 means input is awaited. Indexes 1 and 8 are True only when the
                    ' description or sub-table keyboard was open before this press and is closed
                    ' after it.
                    Dim bEsperado(10) As Boolean
                    bEsperado(0) = Client.TPV.AwaitingCombo
                    bEsperado(1) = bTecladoDescripcion AndAlso Client.TPV.DescriptionKeyboard = 0
                    bEsperado(2) = Client.IsAwaitingInput()
                    bEsperado(3) = Client.AwaitingMenu
                    bEsperado(4) = Client.AwaitingKit
                    bEsperado(5) = Client.AwaitingQuantity
                    bEsperado(6) = Client.AwaitingModifier
                    bEsperado(7) = Client.TPV.AwaitingPortion
                    bEsperado(8) = bTecladoMesaSub AndAlso Client.TPV.SubTableKeyboard = 0
                    bEsperado(9) = Client.TPV.InLinkedOrder
                    bEsperado(10) = Client.TPV.AwaitingInvitation

                    ' When input is awaited, the typed PLU number is treated as a quantity. For
                    ' example, "3" parses to 3, and the result of ApplyQuantity replaces flag 5.
                    ' Zero or text that does not parse leaves flag 5 as PressPLU set it.
                    If bEsperado(2) Then
                        Dim nCantidad As Decimal
                        nCantidad = 0
                        If Decimal.TryParse(sNumeroPLU, nCantidad) Then
                            If nCantidad > 0 Then bEsperado(5) = Client.ApplyQuantity(nCantidad)
                        End If
                    End If

                    ' String layout for the reply: 0 is the order total, 1 is the keyboard text
                    ' with its prefix, and 2 is the pending level. The level defaults to "0".
                    Dim Param_(2) As String
                    Param_(0) = GetTotalText()
                    Param_(1) = ""
                    Param_(2) = "0"

                    ' When a combo is awaited and the description keyboard is now open, the
                    ' keyboard text is returned. If the keyboard opened on this press, the pending
                    ' level is reported and the prefix is saved in PendingPLU for the following
                    ' presses.
                    If bEsperado(0) Then
                        If Client.TPV.DescriptionKeyboard > 0 Then
                            If Not bTecladoDescripcion Then
                                Param_(2) = Client.PendingLevel.ToString("0")
                                PendingPLU = sPLU
                            End If

                            Param_(1) = PendingPLU & Client.TPV.DescriptionText
                        End If
                    End If
                    ' The same text handling, keyed on flag 7 and the sub-table keyboard, returns
                    ' the sub-table text behind the saved prefix.
                    If bEsperado(7) Then
                        If Client.TPV.SubTableKeyboard > 0 Then
                            If Not bTecladoMesaSub Then PendingPLU = sPLU

                            Param_(1) = PendingPLU & Client.TPV.SubTableText
                        End If
                    End If

                    ' As soon as either keyboard has closed, the saved prefix is dropped, so the
                    ' next PLU press uses its own prefix.
                    If bEsperado(1) Or bEsperado(8) Then PendingPLU = ""


                    SendResponse(bEsperado, Param_)

                Case enumComandos.CmdComandaComensales
                    Dim MyDt As DataTable = Client.TPV.OrderLines

                    Dim Filas() As DataRow = MyDt.Select()

                    ' Runs the covers function and replies with no flags and the refreshed total.
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvCubiertos, "", Nothing, False, False)
                    Dim Param_(0) As String

                    Param_(0) = GetTotalText()

                    SendResponse(New Boolean() {}, Param_)

                Case enumComandos.CmdComandaOpcionesPago
                    ' A negative total including tip cannot be paid. The reply has three flags,
                    ' with the first (cancelled) True, instead of the usual four.
                    If Client.TPV.CurrentOrder.Cabecera.Total_Con_Propina < 0 Then
                        ShowMessage(MessageBoxButtons.OK, Traduc(22660))

                        Dim aBoolean() As Boolean = {True, False, False}
                        SendResponse(aBoolean)
                        Exit Sub
                    End If

                    Dim biMenu As New CapaDatosProcesos.DsCoDesc.DtCoDescDataTable
                    Dim bNoBorrar As Boolean
                    Dim nOpcion As Decimal

                    ' bNoBorrar is True when invoice splitting is allowed and payment is direct,
                    ' or when nothing is pending and the order carries coupons.
                    bNoBorrar = Client.TPV.Permissions.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvDividirFactura, False) AndAlso Client.DirectPayment

                    If Client.TPV.PendingAmount = 0 AndAlso Client.TPV.CurrentOrder.TieneCupones Then bNoBorrar = True

                    ' The option menu is skipped in these cases: split (2) is chosen automatically
                    ' if permitted, otherwise -1 (cancel).
                    If bNoBorrar OrElse Client.IsDirectSale Then
                        If Client.TPV.Permissions.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvDividirFactura, False) Then
                            nOpcion = 2
                        Else
                            nOpcion = -1
                        End If
                    Else
                        ' Menu codes are 1 for payment, 2 for split and 4 for separate. Options 2
                        ' and 4 appear only when the matching function is permitted. The title
                        ' shows the pending amount, and a result outside 1, 2 and 4 matches no
                        ' case below.
                        biMenu.AddDtCoDescRow(1, Traduc(11566))

                        If Client.TPV.Permissions.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvDividirFactura, False) Then
                            biMenu.AddDtCoDescRow(2, Traduc(387).ToUpper)
                        End If
                        If Client.TPV.Permissions.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvSepararFactura, False) Then
                            biMenu.AddDtCoDescRow(4, Traduc(2872))
                        End If

                        Dim sImporteTotal As String = zDecimales.bDecPrecioParaTotal(Client.TPV.PendingAmount)

                        nOpcion = ShowOptionsMenu(biMenu, Traduc(1384) & ": " & sImporteTotal, True)
                    End If
                    Select Case nOpcion
                        Case 1
                            Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvCobros, "", Nothing, False, False)
                        Case 2
                            ' A failed split preparation turns the choice into -1, so the client
                            ' treats it as cancelled. A pending amount of zero after splitting
                            ' also sets bNoBorrar.
                            If Client.TPV.PrepareDivision() = False Then
                                nOpcion = -1
                            Else
                                Client.TPV.ApplyDivision()
                                Client.TPV.RecalculateTotals()
                            End If

                            If Client.TPV.PendingAmount = 0 Then bNoBorrar = True
                        Case 4
                            Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvSepararFactura, "", Nothing, False, False)
                    End Select

                    ' Four flags: cancelled, not split, SkipCashEntry and bNoBorrar. For example,
                    ' choosing 1 with no coupons gives {False, True, SkipCashEntry, False}.
                    Dim aBooleanas() As Boolean = {nOpcion = -1, nOpcion <> 2, Client.SkipCashEntry, bNoBorrar}
                    SendResponse(aBooleanas)
                Case enumComandos.CmdComandaCierreDocumento
                    Dim dtFP = Client.TPV.PaymentMethods
                    ' The document is closed straight away only when there is exactly one payment
                    ' method, payment is direct, or nothing is pending. The first row of
                    ' PaymentMethods is taken as the chosen method. Otherwise only the closing
                    ' reply below is sent.
                    If dtFP.Select.Length = 1 OrElse Client.DirectPayment OrElse Client.TPV.PendingAmount = 0 Then
                        Dim rqFormaDePagoElegida = CType(dtFP.Select()(0), DsParametrosTpv.FormasDePagoRow)

                        Dim nCodigoFormaPago = rqFormaDePagoElegida.Codigo
                        ' A Tipo_FP of 1 is what selects the cash-amount prompt.
                        Dim bEsEfectivo As Boolean = rqFormaDePagoElegida.Tipo_FP = 1
                        Dim nCredito As Decimal = Client.TPV.PendingAmount
                        Dim nCreditoYPropina As Decimal = nCredito

                        ' For cash, the amount handed over is requested. A cancelled prompt keeps
                        ' the pending amount. Otherwise the larger of the typed and pending
                        ' amounts is used. For example, with 12.50 pending, typing 10 gives 12.50
                        ' and typing 20 gives 20.
                        If bEsEfectivo AndAlso Client.AskCashAmount Then

                            Dim bCancelado As Boolean
                            Dim nImporte As Decimal = RequestAmount(5, 2, True,
                                                        String.Format("{0} ({1} €)", Traduc(11246), zDecimales.bDecPrecioParaTotal(nCredito)),
                                                        "0",
                                                        bCancelado)
                            If bCancelado = False Then
                                nCreditoYPropina = Math.Max(nImporte, nCredito)
                            End If

                        Else
                            nCreditoYPropina = nCredito
                        End If

                        ' Only a non-negative amount is sent to the payment distributor.
                        If nCreditoYPropina >= 0 Then
                            ' The listener is bound to this handler so that dialogs raised while
                            ' payments are calculated reach this client.
                            Dim Evento As IPosDialogs = New PaymentValidationListener(Me)

                            Dim LngEvento As PaymentDistributor = Client.TPV.CreatePaymentValidator(Evento)

                            Dim Resultados As List(Of PaymentLine) = LngEvento.CalculatePayments(nCodigoFormaPago, nCreditoYPropina)

                            ' Only the first result line is inspected. A non-empty Code is shown
                            ' to the user as a message.
                            If Resultados.Count > 0 Then
                                If Resultados.Item(0).Code.Length > 0 Then ShowMessage(MessageBoxButtons.OK, Resultados.Item(0).Code)

                                ' An unpaid result rolls back pending payments and replies with
                                ' three False flags and an empty string. Returning early skips the
                                ' closing reply.
                                If Resultados.Item(0).IsPaid = False Then
                                    Client.TPV.CancelPendingPayments()
                                    Dim bEsperado(2) As Boolean
                                    Dim Param_(0) As String
                                    Param_(0) = ""
                                    SendResponse(bEsperado, Param_)

                                    Exit Sub
                                Else
                                    ' Other payments are registered on the order. A failure only
                                    ' shows a message and still falls through to the closing
                                    ' reply.
                                    If LngEvento.HasOtherPayments() Then
                                        If Client.TPV.RegisterPayment(LngEvento) = False Then ShowMessage(MessageBoxButtons.OK, Traduc(22661))
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' Closing reply. The flags are: table now closed, table label changed, and
                    ' SkipCashEntry. The string carries the new label only when it changed.
                    Dim Respuesta(0) As String
                    Dim Esperado(2) As Boolean

                    Respuesta(0) = ""

                    Esperado(0) = Client.TPV.TableNumber = 0
                    Esperado(1) = Client.TableLabelChanged()
                    Esperado(2) = Client.SkipCashEntry

                    If Esperado(1) Then
                        Respuesta(0) = GetTableLabel()
                    End If

                    SendResponse(Esperado, Respuesta)
                Case enumComandos.CmdComandaCombinado
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvCombinado, "", Nothing, False, False)
                    ' The prefix is cleared so a PLU pressed after the combo starts without one.
                    ' The reply carries no strings.
                    PendingPLU = ""

                    Dim bEsperados(0) As Boolean

                    bEsperados(0) = Client.TPV.AwaitingCombo
                    SendResponse(bEsperados, Nothing)
                Case enumComandos.CmdComandaPorcionFastFood
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvFracciones, "", Nothing, False, False)
                    ' As with combo, the saved prefix is cleared and the reply reports only
                    ' whether a portion is awaited.
                    PendingPLU = ""

                    Dim bEsperados(0) As Boolean

                    bEsperados(0) = Client.TPV.AwaitingPortion
                    SendResponse(bEsperados, Nothing)
                Case enumComandos.CmdComandaInvita
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvInvitacion, "", Nothing, False, False)

                    Dim Esperado(0) As Boolean
                    ' Reports whether the invitation is still waiting for further input.
                    Esperado(0) = Client.TPV.AwaitingInvitation
                    SendResponse(Esperado, Nothing)
                Case enumComandos.CmdComandaLineaCocina ' loquesea|1234
                    ' GetLine resolves Param to the order line row that is sent to the kitchen.
                    Dim qLinea = GetLine(Param)
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvMarcharCocina, "", qLinea, False, False)
                    SendResponse()
                Case enumComandos.CmdComandaAvisoCocina
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvComentarios, "", Nothing, False, False)
                    SendResponse()
                Case enumComandos.CmdComandaTraspaso
                    ' Param is passed through as the transfer target. Flag 0 is True when no table
                    ' remains open afterwards, and flag 1 reports a changed label, which is then
                    ' sent as the string.
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvTraspasoMesa, Param, Nothing, False, False)

                    Dim Param_(0) As String
                    Dim Esperado(1) As Boolean

                    Param_(0) = ""

                    Esperado(0) = Client.TPV.TableNumber = 0
                    Esperado(1) = Client.TableLabelChanged()

                    If Esperado(1) Then
                        Param_(0) = GetTableLabel()
                    End If

                    SendResponse(Esperado, Param_)
                Case enumComandos.CmdComandaPrecio
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvPrecio, "", Nothing, False, False)
                    Dim Param_(0) As String
                    Param_(0) = GetTotalText()
                    SendResponse(New Boolean() {}, Param_)
                Case enumComandos.CmdComandaNivel
                    Dim Param_(0) As String
                    Dim Esperado(0) As Boolean
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvNivelPlatos, "", Nothing, False, False)
                    ' A level without a description is shown as "Nivel" followed by its number,
                    ' and the flag is True for any level other than 0.
                    Param_(0) = Client.TPV.GetLevelDescription(Client.TPV.CurrentLevel)
                    If String.IsNullOrEmpty(Param_(0)) Then
                        Param_(0) = "Nivel " & Client.TPV.CurrentLevel.ToString
                    End If
                    Esperado(0) = Client.TPV.CurrentLevel <> 0
                    SendResponse(Esperado, Param_)
                Case enumComandos.CmdComandaSeparacionCambioEstado

                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvSepararFactura, "", Nothing, False, False)
                    Dim Esperado(0) As Boolean
                    ' Reports whether separation is active after the function ran.
                    Esperado(0) = Client.SeparationActive
                    SendResponse(Esperado)
                Case enumComandos.CmdComandaSubMesa
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvSubmesas, "", Nothing, False, False)
                    Dim Esperado(1) As Boolean
                    Dim Param_(1) As String

                    Esperado(0) = Client.TableLabelChanged()
                    ' The label is always sent, even when flag 0 says it did not change, together
                    ' with the refreshed total.
                    Param_(0) = GetTableLabel()
                    Param_(1) = GetTotalText()
                    SendResponse(Esperado, Param_)
                Case enumComandos.CmdComandaCliente
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvCliente, "", Nothing, False, False)
                    Dim Param_(0) As String
                    Param_(0) = GetTotalText()
                    SendResponse(New Boolean() {}, Param_)
                Case enumComandos.CmdComandaPropina
                    ' Param goes straight to the tip function, and the reply carries the refreshed
                    ' total.
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvPropina, Param, Nothing, False, False)
                    Dim Param_(0) As String
                    Param_(0) = GetTotalText()

                    SendResponse(New Boolean() {}, Param_)
                Case enumComandos.CmdComandaAsignarCodigoFide
                    ' Param is split at the first "|" only. For example, "x|ABC" yields "ABC" as
                    ' the identifier. A value without "|", or an identifier longer than 64
                    ' characters, is answered with an error text, and each path replies with one
                    ' False flag.
                    Dim aParams = Param.Split({"|"c}, 2)
                    If aParams.Length <> 2 Then
                        SendResponse(New Boolean(0) {}, New String(0) {"Identificador incorrecto"})
                    ElseIf aParams(1).Length > 64 Then
                        SendResponse(New Boolean(0) {}, New String(0) {"Identificador incorrecto"})
                    Else
                        Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvFidelizacionExterna, aParams(1), Nothing, False, False)

                        SendResponse(New Boolean(0) {False}, New String(0) {"fidelizacion Leida"})
                    End If

                Case enumComandos.CmdComandaVentaDirectaSalirCambioEstado
                    ' A quick sale is closed with its own exit, and any other order with Salir.
                    ' When no table is left open afterwards, the client moves to
                    ' AcceptedOrderState, and the reply flag says whether that happened.
                    If Client.TPV.IsQuickSale Then
                        Client.TPV.ExitQuickSale()
                    Else
                        Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.Salir, "", Nothing, False, False)
                    End If

                    ' vendiendo rapido sin comanda
                    Dim bpRetorno As Boolean = Client.TPV.TableNumber = 0
                    If bpRetorno Then Client.SetState(New AcceptedOrderState(Client))

                    SendResponse(New Boolean() {bpRetorno})
                Case enumComandos.CmdComandaYLineasConsumicion ' loquesea||1235
                    ' The value is split at the first "|": the part before it names the line and
                    ' the trimmed remainder is the consumption identifier. For example, "7|Q1"
                    ' assigns "Q1" to the line as an order consumption. "7|" has an empty
                    ' identifier and runs the consumption function instead.
                    Dim aParams = Param.Split({"|"c}, 2)

                    Dim sNunLinea = aParams(0)

                    Dim sIdentificadorConsumicion As String = If(aParams.Length > 1, aParams(1).Trim, "")
                    Dim bEsConPedidoEnConsumicion = sIdentificadorConsumicion.Length > 0

                    ' A value without "|" or an identifier over 64 characters shows a message and
                    ' replies with the linked-order flag alone, without touching the line.
                    If aParams.Length <> 2 Then
                        ShowMessage(MessageBoxButtons.OK, "Identificador incorrecto")

                        SendResponse(New Boolean() {Client.TPV.InLinkedOrder})
                        Exit Sub
                    ElseIf sIdentificadorConsumicion.Length > 64 Then
                        ShowMessage(MessageBoxButtons.OK, "Identificador demasiado largo")

                        SendResponse(New Boolean() {Client.TPV.InLinkedOrder})
                        Exit Sub
                    End If


                    Dim qLinea = GetLine(sNunLinea)

                    If bEsConPedidoEnConsumicion Then
                        Client.TPV.AssignConsumption(sIdentificadorConsumicion, qLinea, ConsumptionAssignment.enumTipoAsignacionConsumicion.Pedido)

                        SendResponse(New Boolean() {Client.TPV.InLinkedOrder}, {""})
                    Else
                        Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvConsumicion, "", qLinea, False, False)

                        SendResponse(New Boolean() {Client.TPV.InLinkedOrder}, {""})
                    End If

                Case enumComandos.CmdComandaLineaCambiarUnidades
                    ' Param is "units|line", units first. The units go to the units function for
                    ' the resolved line.
                    Dim aParams = Param.Split("|")

                    Dim qLinea = GetLine(aParams(1))

                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvUnidades, aParams(0), qLinea, False, False)

                    Dim Param_(2) As String
                    Dim Esperado(0) As Boolean

                    ' The strings are the total, the line id echoed back, and the new units with
                    ' two decimals (2 becomes "2.00" with a dot separator). The flag asks
                    ' IsKitchenLineModified only for lines with a non-empty Imp_Aux and is False
                    ' otherwise.
                    Param_(0) = GetTotalText()
                    Param_(1) = aParams(1)
                    Param_(2) = String.Format("{0:0.00}", qLinea.Unidades)
                    Esperado(0) = False
                    If qLinea.Imp_Aux.Length > 0 Then
                        Esperado(0) = Client.TPV.IsKitchenLineModified(qLinea.Linea)
                    End If
                    SendResponse(Esperado, Param_)
                Case enumComandos.CmdComandaLineaIncrementarUnidades
                    ' Same reply shape as the units change, but Param is just the line, and the
                    ' line id in the reply is Param itself.
                    Dim qLinea = GetLine(Param)

                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvUnidadesIncrementar, "", qLinea, False, False)

                    Dim Param_(2) As String
                    Dim Esperado(0) As Boolean

                    Param_(0) = GetTotalText()
                    Param_(1) = Param
                    Param_(2) = String.Format("{0:0.00}", qLinea.Unidades)
                    Esperado(0) = False
                    If qLinea.Imp_Aux.Length > 0 Then
                        Esperado(0) = Client.TPV.IsKitchenLineModified(qLinea.Linea)
                    End If
                    SendResponse(Esperado, Param_)
                Case enumComandos.CmdComandaLineaDecrementarUnidades
                    ' Mirrors the increment case with the decrement function.
                    Dim qLinea = GetLine(Param)

                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvUnidadesDecrementar, "", qLinea, False, False)

                    Dim Param_(2) As String
                    Dim Esperado(0) As Boolean

                    Param_(0) = GetTotalText()
                    Param_(1) = Param
                    Param_(2) = String.Format("{0:0.00}", qLinea.Unidades)
                    Esperado(0) = False
                    If qLinea.Imp_Aux.Length > 0 Then
                        Esperado(0) = Client.TPV.IsKitchenLineModified(qLinea.Linea)
                    End If
                    SendResponse(Esperado, Param_)
                Case enumComandos.CmdComandaLineaInvita
                    ' Invites a single line and replies with the refreshed total.
                    Dim qLinea = GetLine(Param)

                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvInvitacion, "", qLinea, False, False)

                    Dim Param_(0) As String

                    Param_(0) = GetTotalText()
                    SendResponse(New Boolean() {}, Param_)
                Case enumComandos.CmdComandaLineaPrecio ' loquesea|nivel
                    ' Param is "line|value". The value goes to the price function for that line.
                    Dim aParams = Param.Split("|")

                    Dim qLinea = GetLine(aParams(0))

                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvPrecio, aParams(1), qLinea, False, False)

                    Dim Param_(0) As String

                    Param_(0) = GetTotalText()
                    SendResponse(New Boolean() {}, Param_)
                Case enumComandos.CmdComandaLineaBorrar
                    Dim qLinea = GetLine(Param)
                    ' The flag is True when cancelling removed the row, that is, when it ended up
                    ' Detached or Deleted. The strings are the total and the line id.
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvAnularLinea, "", qLinea, False, False)
                    Dim Esperado(0) As Boolean
                    Esperado(0) = qLinea.RowState = DataRowState.Detached Or qLinea.RowState = DataRowState.Deleted
                    Dim Param_(1) As String

                    Param_(0) = GetTotalText()
                    Param_(1) = Param
                    SendResponse(Esperado, Param_)
                Case enumComandos.CmdComandaLineaTraspaso
                    ' Param is "line|target". The line count is taken before the transfer so it
                    ' can be compared with the count after it.
                    Dim aParams = Param.Split("|")

                    Dim qLinea = GetLine(aParams(0))
                    Dim T As Integer = Client.TPV.OrderLines.Select().Length
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvTraspasoMesa, aParams(1), qLinea, False, False)
                    Dim Param_(2) As String
                    Dim Esperado(2) As Boolean
                    Param_(0) = ""
                    Param_(1) = aParams(0)
                    Param_(2) = ""
                    ' bNoVarioLinea holds TableLabelChanged despite its name, and the new label
                    ' goes into string 2 when it is True.
                    Dim bNoVarioLinea As Boolean = Client.TableLabelChanged()
                    If bNoVarioLinea Then Param_(2) = GetTableLabel()

                    Dim bNoSalio As Boolean = Client.TPV.TableNumber = 0

                    Dim bVarioLinea As Boolean = True
                    ' While a table is still open, the total is sent, and flag 0 is True when the
                    ' line count changed or the label changed. For example, 5 lines before and 4
                    ' after gives True. When the table closed, flag 0 stays True.
                    If bNoSalio = False Then
                        Param_(0) = GetTotalText()

                        Dim rows() As DataRow = Client.TPV.OrderLines.Select()

                        bVarioLinea = Not (T = rows.Length) Or bNoVarioLinea
                    End If

                    Esperado(0) = bVarioLinea
                    Esperado(1) = bNoSalio
                    Esperado(2) = bNoVarioLinea
                    SendResponse(Esperado, Param_)
                Case enumComandos.CmdComandaLineaNivel ' loquesea|nivel
                    Dim aParams = Param.Split("|")

                    Dim qLinea = GetLine(aParams(0))

                    ' The level from Param goes to the line. The reply echoes both Param parts and
                    ' a True flag.
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvNivelPlatos, aParams(1), qLinea, False, False)

                    Dim Esperado(0) As Boolean
                    Esperado(0) = True
                    SendResponse(Esperado, aParams)
                Case enumComandos.CmdComandaLineaEditaCambioEstado
                    Dim qL = GetLine(Param)
                    Dim F As ModTiposTpv.FuncionesTpv
                    Dim Esperado(2) As Boolean
                    ' Chooses the edit function from the line's breakdown type. Flag 0 marks a
                    ' menu, flag 2 a pack, and any other type uses the generic breakdown function
                    ' with both flags False.
                    Select Case CType(qL.Tipo_Desglose, ModTiposTpv.TiposDesgloseComandas)
                        Case ModTiposTpv.TiposDesgloseComandas.Menu
                            F = ModTiposTpv.FuncionesTpv.TpvMenu

                            Esperado(0) = True
                            Esperado(2) = False
                        Case ModTiposTpv.TiposDesgloseComandas.Pack
                            F = ModTiposTpv.FuncionesTpv.TpvPack

                            Esperado(0) = False
                            Esperado(2) = True
                        Case Else
                            F = ModTiposTpv.FuncionesTpv.TpvDesglose
                            Esperado(0) = False
                            Esperado(2) = False
                    End Select

                    Client.TPV.ExecuteFunction(F, "", qL, False, False)

                    ' Flag 1 is True only when the line comes from neither a separation nor a
                    ' division and the order header's ComandaFacturada_Weblink is False.
                    Esperado(1) = Not (qL.VieneDeLaSeparacion Or qL.VieneDeLaDivision Or Client.TPV.CurrentOrder.Cabecera.ComandaFacturada_Weblink)
                    SendResponse(Esperado)
                Case enumComandos.CmdComandaLineaComentariosCambioEstado
                    Dim ql = GetLine(Param)
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvComentarios, "", ql, False, False)
                    Dim Param_(0) As Boolean

                    ' Reports whether comment input is still awaited after the comments function
                    ' ran.
                    Param_(0) = Client.IsAwaitingInput()

                    SendResponse(Param_)
                Case enumComandos.CmdComandaLineaSuplementoCambioEstado
                    Dim qLinea = GetLine(Param)
                    Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.TpvSuplementos, "", qLinea, False, False)

                    Dim Param_(0) As Boolean
                    ' Reports whether a supplement is still awaited.
                    Param_(0) = Client.IsAwaitingSupplement()

                    SendResponse(Param_)
                Case Else
                    ' Unhandled commands exit any open table, return to the home screen and send a
                    ' reset instead of a response.
                    If Client.TPV.TableNumber > 0 Then Client.TPV.ExecuteFunction(ModTiposTpv.FuncionesTpv.Salir, "", Nothing, False, False)


                    Client.SetState(New HomeScreenAction(Client))
                    SendReset()

            End Select
        End If
    End Sub

#End Region

#Region "Comunicacion"

    ''' <summary>
    ''' Answers query commands with a stream ready to read from position 0. Commands it does not
    ''' handle return Nothing.
    ''' </summary>
    Protected Overrides Function SerializeCommand(ByVal CMD As enumComandos, ByVal Param As String) As MemoryStream
        Select Case CMD
            ' Text header with 16 pipe-separated fields, read by position: label, total, then
            ' "1"/"0" flags. The flags are invitation, cancel line, table transfer, price change,
            ' price function, supplements, separate, line discount, a constant "1", tip, order
            ' detail, any consumption line, coupons and direct sale. New fields must be appended
            ' at the end.
            Case enumComandos.CmdComandaConsultaCabecera

                Dim qPermisos = Client.TPV.Permissions

                ' True when at least one order line has its Consumicion column set.
                Dim bHayConsumicionesEnAlgunaLinea As Boolean = Client.TPV.OrderLines.Select("Consumicion = True").Length <> 0

                Dim S As New StringBuilder

                S.AppendFormat(GetTableLabel())
                S.AppendFormat("|{0}", GetTotalText())
                S.AppendFormat("|{0}", If(qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvInvitacion, False), "1", "0"))
                S.AppendFormat("|{0}", If(qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvAnularLinea, False), "1", "0"))
                S.AppendFormat("|{0}", If(qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvTraspasoMesa, False), "1", "0"))
                S.AppendFormat("|{0}", If(qPermisos.HasPermission(WaiterTableMap.Seat.ModificarPrecio), "1", "0"))
                S.AppendFormat("|{0}", If(qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvPrecio, False), "1", "0"))
                S.AppendFormat("|{0}", If(Client.TPV.ShowSupplements, "1", "0"))
                S.AppendFormat("|{0}", If(qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvSepararFactura, False), "1", "0"))
                S.AppendFormat("|{0}", If(Client.TPV.ShowLineDiscount, "1", "0")) ' 9
                S.AppendFormat("|{0}", "1") ' <- crearComandaPasabocas
                S.AppendFormat("|{0}", If(qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvPropina, False), "1", "0"))
                S.AppendFormat("|{0}", If(Client.TPV.CurrentSession.ShowOrderDetail(Client.TPV.CurrentOrder.Cabecera.Salon_Barra, True), "1", "0"))
                S.AppendFormat("|{0}", If(bHayConsumicionesEnAlgunaLinea, "1", "0"))
                S.AppendFormat("|{0}", If(Client.TPV.CurrentOrder.TieneCupones, "1", "0")) 'hay cupones Asignados? 

                ' si ya estoy en venta directa, no mostramos opciones de control de mesa
                S.AppendFormat("|{0}", If(Client.IsDirectSale, "1", "0"))

                Return MyBase.ResponseWriter.FromText(S)
            ' Protobuf version of the header. Permissions are sent as a list of granted values
            ' instead of positional flags, so a permission that is not granted is simply absent.
            Case enumComandos.CmdComandaConsultaCabeceraProto
                Dim qPermisos = Client.TPV.Permissions

                Dim bHayConsumicionesEnAlgunaLinea As Boolean = Client.TPV.OrderLines.Select("Consumicion = True").Length <> 0

                Dim CmCa As New ProtoComandaInfoCabecera With {
                    .NumeroMesaYSubmesa = GetTableLabel(),
                    .TotalComanda = GetTotalText(),
                    .HayCuponesAsignados = Client.TPV.CurrentOrder.TieneCupones,
                    .EsVentaDirecta = Client.IsDirectSale}

                If qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvInvitacion, False) Then CmCa.PermisosEnComanda.Add(PermisosComanda.INVITACION)
                If qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvAnularLinea, False) Then CmCa.PermisosEnComanda.Add(PermisosComanda.ANULAR_LINEA)
                If qPermisos.HasPermission(WaiterTableMap.Seat.ModificarPrecio) Then CmCa.PermisosEnComanda.Add(PermisosComanda.MODIFICAR_PRECIO_LINEA)
                If qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvPrecio, False) Then CmCa.PermisosEnComanda.Add(PermisosComanda.P1P5)
                If Client.TPV.ShowSupplements Then CmCa.PermisosEnComanda.Add(PermisosComanda.VISUALIZAR_SUPLEMENTOS)
                If Client.TPV.ShowLineDiscount Then CmCa.PermisosEnComanda.Add(PermisosComanda.VISUALIZAR_DESCUENTO_LINEA)
                ' CLIENTE is always granted.
                CmCa.PermisosEnComanda.Add(PermisosComanda.CLIENTE)

                If qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvPropina, False) Then CmCa.PermisosEnComanda.Add(PermisosComanda.PROPINA)
                If Client.TPV.CurrentSession.ShowOrderDetail(Client.TPV.CurrentOrder.Cabecera.Salon_Barra, True) Then CmCa.PermisosEnComanda.Add(PermisosComanda.DETALLE_COMANDA)

                If bHayConsumicionesEnAlgunaLinea Then CmCa.PermisosEnComanda.Add(PermisosComanda.FIDELIZACION_EXTERNA)

                ' Direct sale adds none of the table-control permissions. Otherwise separation and
                ' transfer depend on permissions, and kitchen, parking, sub-tables and
                ' kitchen-state view are always added.
                If (Client.IsDirectSale) Then
                Else
                    If qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvSepararFactura, False) Then CmCa.PermisosEnComanda.Add(PermisosComanda.SEPARAR_COMANDA)
                    If qPermisos.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvTraspasoMesa, False) Then CmCa.PermisosEnComanda.Add(PermisosComanda.TRASPASO_MESA)
                    CmCa.PermisosEnComanda.Add(PermisosComanda.COCINA)
                    CmCa.PermisosEnComanda.Add(PermisosComanda.APARCAR_MESA)
                    CmCa.PermisosEnComanda.Add(PermisosComanda.SUBMESAS)
                    CmCa.PermisosEnComanda.Add(PermisosComanda.VER_ESTADO_COCINA)
                End If

                ' With entry control enabled, the terminal setting decides between the QR and
                ' plain consumption permission. Only one of the two is ever added.
                If AppConfiguration.HayControlEntradas() Then
                    If Client.TPV.CurrentSession.TerminalSettings.Activar_Control_Consumiciones Then
                        CmCa.PermisosEnComanda.Add(PermisosComanda.CONSUMICIONES_QR)
                    Else
                        CmCa.PermisosEnComanda.Add(PermisosComanda.CONSUMICIONES)
                    End If

                End If


                Dim mstIses As New MemoryStream

                Try
                    ' The message is written with a Base128 length prefix and the stream is
                    ' rewound. Any exception, including a thread abort, returns Nothing instead of
                    ' a partial stream.
                    Serializer.SerializeWithLengthPrefix(mstIses, CmCa, ProtoBuf.PrefixStyle.Base128)

                    mstIses.Position = 0
                Catch EXx As Threading.ThreadAbortException
                    Return Nothing
                Catch ex As Exception
                    Return Nothing
                End Try

                Return mstIses
            Case enumComandos.CmdComandaLineaConsultaDetalle
                ' Line detail text with seven fields. An invited line repeats the translated
                ' invitation text in all four price fields. Otherwise the fields are price,
                ' supplement, discount amount and line total. Print level and the receipt and slip
                ' flags ("1"/"0") follow.
                Dim qLT = GetLine(Param)

                Dim Caden As New StringBuilder

                If qLT.Invitacion Then
                    Caden.AppendFormat("{0}|{0}|{0}|{0}", Traduc(6061))
                Else
                    Caden.AppendFormat("{0}|{1}|{2}|{3}",
                             zDecimales.bDecPrecio(qLT.Precio),
                             zDecimales.bDecPrecioParaTotal(qLT.Suplemento),
                             zDecimales.bDecPrecioParaTotal(qLT.Dto1_Importe),
                             zDecimales.bDecPrecioParaTotal(qLT.Total_Linea))
                End If

                Caden.AppendFormat("|{0}|{1}|{2}", qLT.Nivel_Impresion.ToString("0"), IIf(qLT.Comprobante_Emitido, "1", "0"), IIf(qLT.Listada_Slip, "1", "0"))

                Return MyBase.ResponseWriter.FromText(Caden)
            Case enumComandos.CmdComandaConsultaComandaXML
                Dim xFiltro As String = ""
                ' Inside a sub-table only its lines are listed. Outside one, an empty filter
                ' selects every line, and MostrarTodasLasSubmesas is set when the order has
                ' sub-tables.
                If Client.TPV.InSubTable Then xFiltro = String.Format("Submesa = {0}", Client.TPV.CurrentSubTable)

                Dim xMostrarTodasLaSubmesas = Client.TPV.InSubTable = False AndAlso Client.TPV.HasSubTables

                ' Param "1" limits the list to lines that still concern the kitchen. Any other
                ' value lists every line.
                Dim bSoloEnviadosACocina As Boolean = Param.Length > 0 AndAlso Param = "1"

                Dim xProtoProto = New ProtoComanda With {
                 .MesaYSubmesa = GetTableLabel(),
                 .Total = GetTotalText(),
                 .MostrarTodasLasSubmesas = xMostrarTodasLaSubmesas,
                 .PaxPendientesDeAsignar = Client.PendingDiners}

                For Each qLinea As DsComandas.Comandas_LineasRow In Client.TPV.OrderLines.Select(xFiltro)
                    Dim A As ProtoComanda.LineaComanda.enumModificadorCocina

                    ' Kitchen state defaults to SinCocina. It changes only for lines with a
                    ' non-empty Imp_Aux: Modificado when the kitchen line was modified, otherwise
                    ' Enviado when the units printed to the kitchen equal the line units. For
                    ' example, 3 units with 2 printed stays SinCocina.
                    A = ProtoComanda.LineaComanda.enumModificadorCocina.SinCocina
                    If qLinea.Imp_Aux.Length > 0 Then
                        If Client.TPV.IsKitchenLineModified(qLinea.Linea) Then
                            A = ProtoComanda.LineaComanda.enumModificadorCocina.Modificado
                        ElseIf qLinea.Uds_Impre_Cocina = qLinea.Unidades Then
                            A = ProtoComanda.LineaComanda.enumModificadorCocina.Enviado
                        End If
                    End If

                    Dim bPuedoEnviar = False

                    ' In the filtered mode a line is kept when it is Modificado or its row has
                    ' changes. This means a sent line with an Unchanged row is left out.
                    If bSoloEnviadosACocina = False Then
                        bPuedoEnviar = True

                    ElseIf A = ProtoComanda.LineaComanda.enumModificadorCocina.Modificado Then
                        bPuedoEnviar = True

                    ElseIf qLinea.RowState <> DataRowState.Unchanged Then
                        bPuedoEnviar = True

                    End If


                    If bPuedoEnviar Then
                        Dim T As ProtoComanda.LineaComanda.enumTipoDesglose

                        T = ProtoComanda.LineaComanda.enumTipoDesglose.SinDesglose

                        ' The breakdown type is read only when Codigo_Desglose is positive. If
                        ' Tipo_Desglose fails to convert, the line keeps SinDesglose.
                        If qLinea.Codigo_Desglose > 0 Then
                            Try
                                T = Convert.ToInt32(qLinea.Tipo_Desglose)
                            Catch ex As Exception

                            End Try
                        End If
                        Dim Linea = New ProtoComanda.LineaComanda With {
                            .Id = qLinea.Linea,
                            .Unidades = String.Format("{0:0.00}", qLinea.Unidades),
                            .Descripcion = qLinea.Descripcion,
                            .Nivel = qLinea.Nivel_Impresion,
                            .CodigoPLU = qLinea.PLU.ToString("0"),
                            .TipoDesglose = T,
                            .TipoEnvioCocina = A,
                            .MostrarSubmesa = xMostrarTodasLaSubmesas,
                            .ConsumicionAsignada = qLinea.Consumicion,
                            .Submesa = qLinea.Submesa}

                        xProtoProto.Lineas.Add(Linea)
                    End If

                Next


                Dim mstIses As New MemoryStream

                Try
                    ' As with the header, the message is written with a length prefix and the
                    ' stream is rewound, and any exception returns Nothing.
                    Serializer.SerializeWithLengthPrefix(mstIses, xProtoProto, ProtoBuf.PrefixStyle.Base128)

                    mstIses.Position = 0
                Catch EXx As Threading.ThreadAbortException
                    Return Nothing
                Catch ex As Exception
                    Return Nothing
                End Try

                Return mstIses

            Case enumComandos.CmdComandaConsultaNivelesXML

                Dim qDtSBLretorno = New Handys.DsAndroid.sublineas_comandaDataTable

                ' Levels for the current room, sorted by Nivel. Each becomes a row holding the
                ' level, "1", its description and 0.
                Dim rqNiveles() = Client.TPV.CurrentSession.GetLevels(Client.TPV.RoomCode, False).Select("", "Nivel")
                For Each qNivel In rqNiveles
                    qDtSBLretorno.Addsublineas_comandaRow(qNivel("Nivel"), "1", qNivel("Descripcion").ToString, 0)
                Next

                Return MyBase.ResponseWriter.FromTable(qDtSBLretorno)
            Case enumComandos.CmdComandaConsultaDocumentoImpresion
                ' Printing is answered entirely by the client.
                Return Client.GetPrintDocument()
            Case enumComandos.CmdComandaDetalleConsulta

                ' The current order's kitchen-monitor state is wrapped in a protobuf message.
                Dim VekDtComandas = Client.TPV.ObtenerEstadoComandaActualMonitoresCocina()

                Dim PtCod = New ProtoComandaDetalle(VekDtComandas)

                Dim mstIses As New MemoryStream

                Try
                    ' Same length-prefixed write and rewind, with Nothing returned on any
                    ' exception.
                    Serializer.SerializeWithLengthPrefix(mstIses, PtCod, ProtoBuf.PrefixStyle.Base128)

                    mstIses.Position = 0
                Catch EXx As Threading.ThreadAbortException
                    Return Nothing
                Catch ex As Exception
                    Return Nothing
                End Try

                Return mstIses

        End Select
        ' Reached only by commands that no case above handles.
        Return Nothing
    End Function

#End Region

End Class
