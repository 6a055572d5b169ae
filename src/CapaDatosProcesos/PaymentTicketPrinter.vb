' Prints a card payment receipt through zClsImpresionGeneral, one separate document per copy: pass
' 1 is the merchant copy and pass 2 the customer copy. For each pass, PrintTicket writes up to
' five configured header lines and an expanded title. It then writes label/value lines whose
' values line up after the widest translated label, and the amount in expanded type. It finishes
' with one of three footers and, unless only the customer copy is wanted, a copy caption. Labels
' come from Traducs by number and values from PaymentData. PrintTicket is Shared and uses none of
' the instance fields or events. Dispose only sets a flag.
Imports CapaUtil
Imports CapaDatos.DsImpresoras
Imports CapaDatos.DsConfigPasarelaPago

Partial Public Class PaymentTicketPrinter
    Implements IDisposable

    Private _paymentData As PaymentGatewayManager.PaymentData
    Public Const Port As Integer = 8999
    Private _log As ILog
    Private _paymentConfig As Config_VisaPaylinkRow
    Private _printerRow As ImpresorasRow
    Private _isConnected As Boolean
    Private _disposed As Boolean

    Public Event Started As TicketStartedHandler
    Public Event StatusChanged As TicketStatusHandler
    Public Event MessageReceived As TicketMessageHandler

    Public Property IsPrinting As Boolean

    ''' <summary>
    ''' Imprime el justificante del pago con tarjeta (copia del comercio y copia del cliente)
    ''' </summary>
    ''' <param name="onlyMerchantCopy">Only the merchant copy (pass 1) is printed.</param>
    Public Shared Sub PrintTicket(ByVal printerRow As ImpresorasRow, ByVal config As Config_VisaPaylinkRow, ByVal data As PaymentGatewayManager.PaymentData, Optional ByVal onlyCustomerCopy As Boolean = False, Optional ByVal onlyMerchantCopy As Boolean = False)
        Dim centered As Boolean
        Dim expanded As Boolean

        ' With no printer row or no gateway config, the method returns without printing and
        ' without raising an error.
        If printerRow IsNot Nothing AndAlso config IsNot Nothing Then
            ' The fixed Spanish keys are used only to look labels up below. The printed text is
            ' the translated value, or the literal for AID and AppLabel.
            Dim labels As New Dictionary(Of String, String)
            labels("Comercio") = Traducs.Traducs.Traduc(2343)
            labels("Terminal") = Traducs.Traducs.Traduc(450)
            labels("Entidad") = Traducs.Traducs.Traduc(17668)
            labels("Tarjeta") = Traducs.Traducs.Traduc(1764)
            labels("Secuencia") = Traducs.Traducs.Traduc(17669)
            labels("Fecha") = Traducs.Traducs.Traduc(24)
            labels("Operacion") = Traducs.Traducs.Traduc(16136)
            labels("Autorizacion") = Traducs.Traducs.Traduc(17670)
            labels("AID") = "AID"
            labels("AppLabel") = "AppLabel"
            labels("Tipo") = Traducs.Traducs.Traduc(747)

            ' The label column width is the longest translated label plus one space. If the
            ' longest label has 12 characters, width is 13, so every value starts in column 14.
            Dim width As Integer = 0
            For Each value As String In labels.Values
                width = Math.Max(width, value.Length)
            Next
            width += 1

            ' firstCopy is True on pass 1 and False on pass 2. It selects the signature footer and
            ' the copy caption further down.
            Dim firstCopy As Boolean = True
            Dim firstPass As Integer = 1
            If onlyCustomerCopy Then
                firstPass = 2
            End If

            Dim lastPass As Integer = If(onlyMerchantCopy, 1, 2)
            For copy As Integer = firstPass To lastPass
                If copy = 2 Then
                    firstCopy = False
                End If

                ' A new printer object is created on each pass, so each copy starts and ends as
                ' its own document.
                Dim printer As New zClsImpresionGeneral(printerRow)
                printer.IniciarDocumento()
                Dim line As String = ""

                ' Each of the five header lines brings its own text, centred flag and expanded
                ' flag from config. Each case sets both flags, so no value carries over from the
                ' previous line.
                For headerLine As Integer = 1 To 5
                    line = ""
                    Select Case headerLine
                        Case 1
                            line = config.CabeceraTicketLin1.Trim()
                            centered = config.CabeceraTicketCen1
                            expanded = config.CabeceraTicketExp1
                        Case 2
                            line = config.CabeceraTicketLin2.Trim()
                            centered = config.CabeceraTicketCen2
                            expanded = config.CabeceraTicketExp2
                        Case 3
                            line = config.CabeceraTicketLin3.Trim()
                            centered = config.CabeceraTicketCen3
                            expanded = config.CabeceraTicketExp3
                        Case 4
                            line = config.CabeceraTicketLin4.Trim()
                            centered = config.CabeceraTicketCen4
                            expanded = config.CabeceraTicketExp4
                        Case 5
                            line = config.CabeceraTicketLin5.Trim()
                            centered = config.CabeceraTicketCen5
                            expanded = config.CabeceraTicketExp5
                    End Select

                    ' Blank header lines are skipped. The expanded flag is passed both to
                    ' CadenaParaJustificantes, for layout, and to the printer mode around the
                    ' write, so the layout and the print mode agree.
                    If line.Trim() <> "" Then
                        line = printer.CadenaParaJustificantes(line, expanded, centered)
                        If expanded Then
                            printer.ActivarExpandida()
                        End If
                        printer.EscribirTexto(line)
                        If expanded Then
                            printer.DesactivarExpandida()
                        End If
                    End If
                Next

                printer.EscribirTexto("")

                ' Extra1 overrides the title. When it is blank, the text for the operation is used
                ' instead.
                Dim title As String = data.Extra1
                If title.Trim() = "" Then
                    title = PaymentGatewayManager.GetOperationText(data.Operation, True)
                End If
                line = printer.CadenaParaJustificantes(title)
                printer.ActivarExpandida()
                printer.EscribirTexto(line)
                printer.DesactivarExpandida()
                printer.EscribirTexto("")

                ' Each label is paired with a PaymentData member of a different name. Terminal
                ' shows Phone, Entidad shows Email, Tarjeta shows ProviderReference, Secuencia
                ' shows Address, Operacion shows CustomerName, Autorizacion shows Ticket and AID
                ' shows ShopName. Changing a label means changing the matching field here.
                line = labels("Comercio").PadRight(width) & data.MerchantId
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                ' ShopCode goes on a second line, indented by width spaces, so it sits under the
                ' Comercio value.
                line = New String(" "c, width) & data.ShopCode
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                line = labels("Terminal").PadRight(width) & data.Phone
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                line = labels("Entidad").PadRight(width) & data.Email
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                line = labels("Tarjeta").PadRight(width) & data.ProviderReference
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                line = labels("Secuencia").PadRight(width) & data.Address
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                ' The date and time use the current culture's short formats.
                line = labels("Fecha").PadRight(width) & data.OperationDate.ToShortDateString() & " " & data.OperationDate.ToShortTimeString()
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                line = labels("Operacion").PadRight(width) & data.CustomerName
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                line = labels("Autorizacion").PadRight(width) & data.Ticket
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                line = labels("AID").PadRight(width) & data.ShopName
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                line = labels("AppLabel").PadRight(width) & data.CardLabel
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)

                ' In Visual Basic, comparing Nothing with "" gives True, so a null Extra2 also
                ' falls back. The fallback joins Language, Signature and EntryMode with single
                ' spaces; values "A", "B" and "C" give "A B C".
                Dim cardType As String = data.Extra2
                If cardType = "" Then
                    cardType = String.Format("{0} {1} {2}", data.Language, data.Signature, data.EntryMode)
                End If
                line = labels("Tipo").PadRight(width) & cardType
                line = printer.CadenaParaJustificantes(line)
                printer.EscribirTexto(line)
                printer.EscribirTexto("")

                ' Translation 17671 is a format string whose {0} receives the amount as formatted
                ' by zDecimales.bDecPrecioParaTotal. The line is laid out as expanded and not
                ' centred, then printed in expanded mode.
                line = String.Format(Traducs.Traducs.Traduc(17671), zDecimales.bDecPrecioParaTotal(data.Amount))
                line = printer.CadenaParaJustificantes(line, True, False)
                printer.ActivarExpandida()
                printer.EscribirTexto(line)
                printer.DesactivarExpandida()
                printer.EscribirTexto("")

                ' There are three mutually exclusive footers. If Notes is set, it is printed alone.
                ' Otherwise, if IsPrinted is set, blank lines are printed, with a caption and an
                ' underscore rule on the customer copy only. Otherwise two translated lines are
                ' printed.
                If data.Notes <> "" Then
                    line = printer.CadenaParaJustificantes(data.Notes, False, True)
                    printer.EscribirTexto(line)
                ElseIf data.IsPrinted Then
                    ' Only the customer copy (pass 2) gets the caption and the rule; both copies
                    ' get the two blank lines.
                    If Not firstCopy Then
                        line = Traducs.Traducs.Traduc(10263)
                        line = printer.CadenaParaJustificantes(line)
                        printer.EscribirTexto(line)
                    End If
                    printer.EscribirTexto("")
                    printer.EscribirTexto("")
                    If Not firstCopy Then
                        ' width is reused for the rule: 8 columns narrower than the printer,
                        ' unless the printer has 8 or fewer columns. A 42-column printer gives 34
                        ' underscores; an 8-column printer gives 8. This happens only on pass 2,
                        ' after that pass's label lines, so the label column is unaffected.
                        width = CInt(IIf(printer.AnchoCaracteres > 8, printer.AnchoCaracteres - 8, printer.AnchoCaracteres))
                        line = New String("_"c, width)
                        line = printer.CadenaParaJustificantes(line, False, True)
                        printer.EscribirTexto(line)
                    End If
                Else
                    line = printer.CadenaParaJustificantes(Traducs.Traducs.Traduc(10266), False, True)
                    printer.EscribirTexto(line)
                    line = printer.CadenaParaJustificantes(Traducs.Traducs.Traduc(10267), False, True)
                    printer.EscribirTexto(line)
                    printer.EscribirTexto("")
                End If

                ' With onlyCustomerCopy, no caption is printed. Otherwise pass 1 prints text 10264
                ' and pass 2 prints text 10265.
                If Not onlyCustomerCopy Then
                    If firstCopy Then
                        line = Traducs.Traducs.Traduc(10264)
                    Else
                        line = Traducs.Traducs.Traduc(10265)
                    End If
                    line = printer.CadenaParaJustificantes(line, False, True)
                    printer.EscribirTexto(line)
                End If

                printer.IniciarDocumento()
                printer.FinalizarDocumento(6)
            Next
        End If
    End Sub

    Public Delegate Sub TicketStartedHandler()
    Public Delegate Sub TicketStatusHandler(ByVal connected As Boolean)
    Public Delegate Sub TicketMessageHandler(ByVal message As String)


    ''' <summary>
    ''' Only records that Dispose ran; no resource is released here.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        _disposed = True
    End Sub
End Class
