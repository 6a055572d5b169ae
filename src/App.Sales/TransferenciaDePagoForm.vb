' Records a payment against the current document's total, using the keypad amount and a chosen
' payment method. AnadirPago checks the amount and blocks a second payment of a single-use type or
' of the same payment group. It then either adds to an existing accumulable entry or appends a new
' one to Pagos. Finally it either shows change on the keypad or books the excess as a negative
' FormaPagoCambio entry. TotalPagos and SaldoUtilizado carry over between calls, while Entregado
' and ImporteCambio are set each time change is shown.
Partial Public Class TransferenciaDePagoForm
    Private FPago As CapaDatos.DsParametrosTpv.FormasDePagoRow
    Private PasarPorCaja As Boolean
    Private Formas_de_Pago_Tabla As CapaDatos.DsParametrosTpv.FormasDePagoDataTable
    Private Ticket As Integer
    Private Objeto As Integer
    Private TotalPagos As Decimal
    Private Entregado As Decimal
    Private ImporteCambio As Decimal
    Private DtPagosNew As DataTable
    Private DtPagosOld As DataTable
    Private SaldoUtilizado As Decimal
    Private FormaPagoCambio As CapaDatos.DsParametrosTpv.FormasDePagoRow
    Private OpcionesActivas As Boolean()

    Private Function AnadirPago(ByVal FormaPago As CapaDatos.DsParametrosTpv.FormasDePagoRow) As Boolean
        Dim ImporteTecleado As Decimal
        Dim ImportePago As Decimal

        If FormaPago Is Nothing Then Return False
        ' A fully paid document returns success without touching the keypad or Pagos.
        If Me.TotalPagos = Documento.Total Then Return True

        ImportePago = Calculadora.LabCal_Decimal()
        ' An empty keypad pays the rest; an overpayment is capped at the rest and the typed amount
        ' is kept for change. Example: total 50, paid 20, typed 100 gives ImportePago 30 and
        ' ImporteTecleado 100. On a negative total only an amount between the rest and 0 is kept
        ' as typed: total -50, typed -20 gives ImportePago -20.
        If ImportePago = 0 Then
            ImportePago = Documento.Total - Me.TotalPagos
        ElseIf If(Documento.Total < 0, ImportePago < Documento.Total - Me.TotalPagos OrElse ImportePago > 0, ImportePago > Documento.Total - Me.TotalPagos) Then
            ImporteTecleado = ImportePago
            ImportePago = Documento.Total - Me.TotalPagos
        End If

        If Me.TotalPagos = Documento.Total Then Return True
        ' After the substitution above, ImportePago is zero only when nothing remains to pay, so
        ' this also counts as success.
        If ImportePago = 0 Then Return True
        ' A negative amount is rejected on a positive total, and the keypad is cleared so the user
        ' can retype.
        If ImportePago < 0 AndAlso Documento.Total > 0 Then
            CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(13771), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
            Calculadora.PulsarC()
            Return False
        End If

        Select Case FormaPago.Tipo_FP
            ' Type 6 draws on Documento.SaldoDisponible, so overpaying with it is refused. The
            ' amount plus the balance already used by earlier calls must fit the available
            ' balance. Example: with 40 available and 15 used, paying 30 needs 45 and is rejected.
            Case 6
                If ImporteTecleado > Documento.Total - Me.TotalPagos Then
                    CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(4608), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Calculadora.PulsarC()
                    Return False
                End If
                If Documento.SaldoDisponible < ImportePago + Me.SaldoUtilizado Then
                    CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(4609), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Calculadora.PulsarC()
                    Return False
                End If
                Me.SaldoUtilizado += ImportePago
        End Select

        ' Each of these types may appear only once. The first existing entry of the same type
        ' shows that type's message and returns False.
        Select Case FormaPago.Tipo_FP
            Case 3, 2, 8, 9, 4, 5
                For Each Fila As PaymentEntry In Pagos.FindAll(Function(i As PaymentEntry) i.ExtendedModeFlags.Tipo_FP = FormaPago.Tipo_FP)
                    Dim Mens As String
                    Select Case FormaPago.Tipo_FP
                        Case 3
                            Mens = Traducs.Traducs.Traduc(4610)
                        Case 2
                            Mens = Traducs.Traducs.Traduc(4612)
                        Case 8
                            Mens = Traducs.Traducs.Traduc(4613)
                        Case 4
                            Mens = Traducs.Traducs.Traduc(4614)
                        Case 5
                            Mens = Traducs.Traducs.Traduc(4615)
                        Case 9
                            Mens = Traducs.Traducs.Traduc(4616)
                        Case Else
                            Mens = Traducs.Traducs.Traduc(4617)
                    End Select
                    CapaUtil.zInterCU.MessageBoxOk(Mens, MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                    Calculadora.PulsarC()
                    Return False
                Next
        End Select

        ' When the method belongs to a non-empty payment group, any earlier payment in that group
        ' blocks this one.
        If GruposPago.ObtenerGrupo(Configuracion.BuscarFormaPago(FormaPago.Codigo)) <> String.Empty Then
            For Each Fila As PaymentEntry In Pagos.FindAll(Function(i As PaymentEntry) i.ExtendedModeFlags.Grupo_FP = GruposPago.ObtenerGrupo(Configuracion.BuscarFormaPago(FormaPago.Codigo)))
                CapaUtil.zInterCU.MessageBoxOk(Traducs.Traducs.Traduc(22074), MessageBoxIcon.Error, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False)
                Calculadora.PulsarC()
                Return False
            Next
        End If

        ' ImporteTecleado is nonzero only when the typed amount was capped. Example: paid 20,
        ' typed 100 on a total of 50 gives TotalEntregado 120.
        Dim TotalEntregado As Decimal = Me.TotalPagos + ImporteTecleado
        Dim PagoActual As PaymentEntry = Nothing
        ' An accumulable method that is already present is added onto the existing entry.
        ' TotalPagos is rebuilt from Pagos further down.
        If Configuracion.EsAcumulable(FormaPago) AndAlso Me.Pagos.FindAll(Function(x As PaymentEntry) x.ExtendedModeFlags.Tipo_FP = FormaPago.Tipo_FP).Count > 0 Then
            For Each PagoActual In Pagos.FindAll(Function(i As PaymentEntry) i.ExtendedModeFlags.Tipo_FP = FormaPago.Tipo_FP)
                PagoActual.Importe += ImportePago
            Next
        Else
            PagoActual = New PaymentEntry() With {.ExtendedModeFlags = FormaPago, .Importe = ImportePago}
            Pagos.Add(PagoActual)
            Me.TotalPagos += ImportePago
        End If

        Dim ElFPSinCambio As Boolean
        Dim Cambio As Boolean = False
        ' Change is considered only when the typed amount exceeded what remained.
        If ImporteTecleado <> 0 Then
            ElFPSinCambio = FormaPago.FP_SinCambio
            ' When AplicarSinCambio is set, any payment already flagged FP_SinCambio makes this
            ' one behave as no-change too.
            If Pagos.FindAll(Function(i) i.ExtendedModeFlags.FP_SinCambio = True).Count > 0 AndAlso Configuracion.AplicarSinCambio Then
                ElFPSinCambio = True
            End If
            ' Code 1, destination 1 or a no-change method leads to showing change instead of
            ' booking it.
            If FormaPago.Codigo = 1 OrElse FormaPago.FormaPago_Destino = 1 OrElse ElFPSinCambio = True Then
                Cambio = True
            ElseIf Me.FormaPagoCambio IsNot Nothing AndAlso CapaUtil.zInterCU.MessageBoxRENVEREL(Traducs.Traducs.Traduc(4627), CapaUtil.zClsTraducConfig.KdiAtencion, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1, CapaUtil.zMsgBox.EstiloBasico.Medio, 0, False) = Windows.Forms.DialogResult.Yes Then
                Dim SumaPagos As Decimal = 0
                For Each FilaCalculo As PaymentEntry In Pagos
                    SumaPagos += FilaCalculo.Importe
                Next
                ' Raises the current entry to the full typed amount. Example: entries of 20 and 30
                ' sum to 50, and TotalEntregado 120 adds 70, so the current entry becomes 100.
                PagoActual.Importe += TotalEntregado - SumaPagos
                ' The change entry is negative (-70 in the example), so Pagos still sums to the
                ' document total.
                Dim Cam As Decimal = (TotalEntregado - Documento.Total) * -1
                Pagos.Add(New PaymentEntry() With {.ExtendedModeFlags = FormaPagoCambio, .Importe = Cam})
            Else
                ' Declining the prompt falls back to showing change on the keypad.
                Cambio = True
            End If
        End If
        Calculadora.PulsarC()
        ActualizarTotales()

        ' Rebuilt from scratch because the accumulated amounts and any change entry were not added
        ' to TotalPagos above.
        Me.TotalPagos = 0
        For Each Fila As PaymentEntry In Pagos
            Me.TotalPagos += Fila.Importe
        Next

        ' In the example, Entregado is 120 and ImporteCambio is 70. The change text is placed
        ' between two translated labels on the keypad display.
        If Cambio = True AndAlso TotalEntregado > 0 Then
            Me.Entregado = TotalEntregado
            TotalEntregado -= Documento.Total
            Me.ImporteCambio = TotalEntregado
            Calculadora.LabCal = Traducs.Traducs.Traduc(4628) & CapaUtil.zDecimales.bDecPrecioParaTotal(TotalEntregado) & Traducs.Traducs.Traduc(4629)
        End If

        Return True
    End Function
End Class
