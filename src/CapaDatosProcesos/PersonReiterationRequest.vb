' Validates one sales document and builds a summary of it. ValidateDocument first resolves the
' header's terminal, sale type, shift and two employees through the LookupContext dictionaries,
' and stops with a Warning at the first key that is missing. It then collects the header tax bases
' and the payments, merges the lines by PLU, and reconciles the line sums with the header sums,
' allowing at most one AdjustLines pass. Next it accumulates invitation, staff, return and
' annulment amounts. Everything is returned in a ValidationResult. DocumentScheduler pairs one
' builder with a list of contexts and a timer shared by all instances.
Partial Public Class SalesDocumentBuilder

    Protected _session As SalesSession

    Private _message As String
    Public ReadOnly Property Message As String
        Get
            Return _message
        End Get
    End Property

    ''' <summary>
    ''' Lines and payments are matched to the header by its Serie and Numero, and annulments by
    ''' terminal code, then series and document number. The result is Error for a missing header or
    ''' for totals that still differ after adjustment, Warning for an unknown lookup key or a
    ''' rejected payment, and Ok with every field filled otherwise.
    ''' </summary>
    Private Function ValidateDocument(contexto As LookupContext, cabecera As CapaDatos.DsDocumentos.Documentos_CabeceraRow, lineas As CapaDatos.DsDocumentos.Documentos_LineasDataTable, pagos As CapaDatos.DsDocumentos.Documentos_PagosDataTable, anulaciones As CapaDatos.DsAnulaciones.AnulacionesDataTable) As ValidationResult

        Dim AnIvaIn As Decimal
        Dim AnSinIva As Decimal

        Dim InvSinIva As Decimal
        Dim InvConIva As Decimal

        Dim PsSinIva As Decimal
        Dim PsConIva As Decimal

        Dim AnDevsSinIva As Decimal
        Dim AnDevsConIva As Decimal

        Dim SumaDocBases As Decimal
        Dim SumaDocTotales As Decimal

        Dim SumaLinsBases As Decimal
        Dim SumaLinsTotales As Decimal

        Dim AliasTerminal As String
        Dim CodigoTpv As String = ""
        Dim DescripcionTpv As String

        Dim CodigoTurno As String
        Dim CodigoEmpleadoCierre As String = ""
        Dim DescripcionTurno As String

        Dim CodigoTipoVenta As String = ""
        Dim DescripcionTipoVenta As String

        Dim AnFormasPago As New List(Of PaymentLine)

        Dim AnBasesImponibles As New List(Of TaxBase)

        Dim DfLineas As Dictionary(Of Decimal, ArticleTotals) = Nothing

        Dim AnTerminal As CapaDatos.DsAnulaciones.AnulacionesRow

        Dim Resultado As ValidationResult

        Dim Hi As DateTime
        Dim Hc As DateTime

        Dim AliasTurno As String = ""

        Dim AliasEmpleadoApertura As String = ""

        Dim Ndocumento As String = ""
        Dim CodigoMesaD As Decimal

        Dim SerieTpvD As String = ""
        Dim Camarero As String = ""
        Dim AliasEmpleadoCierre As String = ""
        Dim AliasCamareroC As String = ""
        Dim DescripcionCamarero As String = ""
        Dim DescripcionCajero As String = ""
        ' Stays 1 unless the header reports a positive number of diners.
        Dim NumeroComensales As Int16 = 1

        'Inicializamos las variables cabecer
        DescripcionTpv = ""
        DescripcionTurno = ""
        DescripcionTipoVenta = ""
        DescripcionCamarero = ""
        AliasEmpleadoCierre = ""

        If cabecera IsNot Nothing Then

            Ndocumento = cabecera.Numero_Documento
            SerieTpvD = cabecera.Serie
            CodigoMesaD = cabecera.Numero

            ' The dictionary keys are strings, so the header code must match a key's text exactly
            ' after ToString.
            AliasTerminal = cabecera.Terminal.ToString
            DescripcionTpv = ""

            ' The terminal's name goes into AliasEmpleadoCierre, which later becomes
            ' _terminalName. Its sale type code goes into DescripcionTpv, which is then the key
            ' for the sale type lookup, so the sale type comes from the terminal and not from the
            ' header.
            If contexto._terminals.ContainsKey(AliasTerminal) Then

                With contexto._terminals.Item(AliasTerminal)

                    CodigoTpv = .TerminalCode
                    AliasEmpleadoCierre = .TerminalName
                    DescripcionTpv = .SaleTypeCode

                End With

            Else

                ' Resultado is a structure, so this early return carries only code and message;
                ' every other field, including _documentNumber, keeps its default.
                Resultado._code = ResultCode.Warning
                Resultado._message = String.Format("{0}: EL TERMINAL [{1}] NO EXISTE", Ndocumento, AliasTerminal)

                Return Resultado

            End If

            If contexto._saleTypes.ContainsKey(DescripcionTpv) Then

                CodigoTipoVenta = DescripcionTpv
                DescripcionTipoVenta = contexto._saleTypes.Item(DescripcionTpv)

            Else

                Resultado._code = ResultCode.Warning
                Resultado._message = String.Format("{0}: EL TIPO DE VENTA [{1}] NO EXISTE", Ndocumento, DescripcionTpv)

                Return Resultado

            End If

            AliasTurno = cabecera.Turno.ToString

            DescripcionTurno = ""

            If contexto._shifts.ContainsKey(AliasTurno) Then

                CodigoTurno = AliasTurno
                DescripcionTurno = contexto._shifts.Item(AliasTurno)

            Else

                Resultado._code = ResultCode.Warning
                Resultado._message = String.Format("{0}: EL TURNO [{1}] NO EXISTE", Ndocumento, AliasTurno)

                Return Resultado

            End If

            ' The opening employee is reported as the waiter, and the closing employee below as
            ' the cashier; both are looked up in the same _employees dictionary.
            AliasEmpleadoApertura = cabecera.Empleado_Apertura.ToString

            If contexto._employees.ContainsKey(AliasEmpleadoApertura) Then

                Camarero = AliasEmpleadoApertura
                DescripcionCamarero = contexto._employees.Item(AliasEmpleadoApertura)

            Else

                Resultado._code = ResultCode.Warning
                Resultado._message = String.Format("{0}: EL CAMARERO [{1}] NO EXISTE", Ndocumento, AliasEmpleadoApertura)

                Return Resultado

            End If

            AliasCamareroC = cabecera.Empleado_Cierre.ToString

            If contexto._employees.ContainsKey(AliasCamareroC) Then

                CodigoEmpleadoCierre = AliasCamareroC

                DescripcionCajero = contexto._employees.Item(AliasCamareroC)

            Else

                Resultado._code = ResultCode.Warning
                Resultado._message = String.Format("{0}: EL CAJERO [{1}] NO EXISTE", Ndocumento, AliasCamareroC)

                Return Resultado

            End If

            With cabecera

                ' Only header slots with a non-zero base become TaxBase entries, so a slot with
                ' zero base is dropped even if it carries tax.
                If .Base1 <> 0D Then AnBasesImponibles.Add(New TaxBase(.Base1, .IVA1, .Importe_IVA1))
                If .Base2 <> 0D Then AnBasesImponibles.Add(New TaxBase(.Base2, .IVA2, .Importe_IVA2))
                If .Base3 <> 0D Then AnBasesImponibles.Add(New TaxBase(.Base3, .IVA3, .Importe_IVA3))
                If .Base4 <> 0D Then AnBasesImponibles.Add(New TaxBase(.Base4, .IVA4, .Importe_IVA4))
                If .Base5 <> 0D Then AnBasesImponibles.Add(New TaxBase(.Base5, .IVA5, .Importe_IVA5))

                ' The sums are rounded once after the loop, not per slot; for example 10.004 +
                ' 5.004 = 15.008 rounds to 15.01, whereas rounding each slot first would give
                ' 15.00.
                For Each bi As TaxBase In AnBasesImponibles

                    SumaDocBases += bi._baseAmount
                    SumaDocTotales += bi._taxAmount

                Next

                SumaDocBases = CapaUtil.zDecimales.RoundRenverel(SumaDocBases, 2, MidpointRounding.AwayFromZero)
                SumaDocTotales = CapaUtil.zDecimales.RoundRenverel(SumaDocTotales, 2, MidpointRounding.AwayFromZero)

                For Each p As CapaDatos.DsDocumentos.Documentos_PagosRow In pagos.Select(String.Format("Serie='{0}' AND Numero={1}", .Serie, .Numero))

                    ' The first payment that AddPayment rejects ends validation with a Warning;
                    ' payments added before it stay in AnFormasPago but are not returned.
                    If Not AddPayment(contexto, AnFormasPago, p.Forma_Pago, p.Importe_Pago) Then

                        Resultado._code = ResultCode.Warning
                        Resultado._message = String.Format("{0}: FORMA DE PAGO {1} ERRÓNEA", Ndocumento, p.Forma_Pago)

                        Return Resultado

                    End If

                Next

                ' Lines sharing a PLU merge into one entry; for example, two lines of PLU 12 with
                ' 2 and 3 units give one entry with 5 units and the summed base and total.
                DfLineas = New Dictionary(Of Decimal, ArticleTotals)

                For Each l As CapaDatos.DsDocumentos.Documentos_LineasRow In lineas.Select(String.Format("Serie='{0}' AND Numero={1}", .Serie, .Numero))

                    Dim Art As ArticleTotals = Nothing

                    If Not DfLineas.ContainsKey(l.PLU) Then

                        Art = New ArticleTotals

                        With Art

                            ._code = l.PLU.ToString
                            ._description = l.Descripcion

                            ._units = 0D
                            ._total = 0D
                            ._baseValue = 0D

                            ' Description and tax rate come from the first line seen for a PLU;
                            ' later lines with that PLU do not change them.
                            ._taxRate = l.IVA

                        End With

                        DfLineas.Add(l.PLU, Art)

                    Else

                        Art = DfLineas.Item(l.PLU)

                    End If

                    ' ArticleTotals is a class, so these additions update the entry stored in
                    ' DfLineas directly.
                    Art._units += l.Unidades
                    Art._baseValue += l.Base
                    Art._total += l.Total_Real_Linea

                Next

                For Each Art As ArticleTotals In DfLineas.Values

                    ' Each merged article is rounded to two decimals before the line sums are
                    ' taken, so the comparison uses the same precision as the header sums.
                    Art._total = CapaUtil.zDecimales.RoundRenverel(Art._total, 2, MidpointRounding.AwayFromZero)
                    Art._baseValue = CapaUtil.zDecimales.RoundRenverel(Art._baseValue, 2, MidpointRounding.AwayFromZero)

                Next

                ' The comparison below depends on SumLines writing both line sums from the rounded
                ' articles.
                SumLines(SumaLinsTotales, SumaLinsBases, DfLineas)

                ' Equality is exact on decimals, so even a one-cent difference in base or tax
                ' sends the articles to AdjustLines once, guided by the header tax bases. The sums
                ' are then taken again.
                If SumaDocTotales <> SumaLinsTotales OrElse SumaDocBases <> SumaLinsBases Then

                    AdjustLines(AnBasesImponibles, DfLineas)
                    SumLines(SumaLinsTotales, SumaLinsBases, DfLineas)

                End If

                ' There is no second adjustment; a difference that remains is an Error rather than
                ' a Warning, and the result carries no figures.
                If SumaDocTotales <> SumaLinsTotales OrElse SumaDocBases <> SumaLinsBases Then

                    Resultado._code = ResultCode.Error
                    Resultado._message = String.Format("{0}: EL TOTAL DEL DOCUMENTO Y EL TOTAL DE LOS ARTÍCULOS NO COINCIDE", Ndocumento)

                    Return Resultado

                End If

                'Invitaciones , Personales etc
                For Each l As CapaDatos.DsDocumentos.Documentos_LineasRow In lineas.Select(String.Format("Serie='{0}' AND Numero={1}", .Serie, .Numero))

                    ' Invitations use the theoretical price, not the line total. A price of 10.00
                    ' at IVA 10 adds 9.09 and 10.00 when IVA is included, or 10.00 and 11.00 when
                    ' it is not.
                    If l.Invitacion Then 'Invitaciones
                        If l.IVA_Incluido Then
                            ' This ratio is not rounded per line; rounding happens once after the
                            ' loop.
                            InvSinIva += CType(l.Precio_Teorico_Venta * 100 / (100 + l.IVA), Decimal)
                            InvConIva += l.Precio_Teorico_Venta
                        Else
                            InvSinIva += l.Precio_Teorico_Venta
                            InvConIva += CType(l.Precio_Teorico_Venta * (100 + l.IVA) / 100, Decimal)

                        End If

                    ElseIf l.Personal Then 'Lin Personales

                        ' Staff lines use the line's real base and total, not the theoretical
                        ' price that invitations use.
                        PsSinIva += l.Base
                        PsConIva += l.Total_Real_Linea

                    Else  'devoluciones (negativas y no personal)
                        If l.Total_Real_Linea < 0 Then
                            ' Subtracting a negative amount stores returns as positive figures; a
                            ' line of -5.00 adds 5.00 to AnDevsConIva.
                            AnDevsSinIva -= l.Base
                            AnDevsConIva -= l.Total_Real_Linea
                        End If

                    End If

                Next

                ' The filter compares Terminal with the unquoted CodigoTpv. Series and document
                ' number are then checked in code, so only annulments of this document on this
                ' terminal are summed.
                For Each AnTerminal In anulaciones.Select("Terminal=" & CodigoTpv)

                    If AnTerminal.SerieTpv = SerieTpvD And AnTerminal.NumeroDoc = CodigoMesaD Then

                        ' With 100.00 at 21%: when IVA is included, AnIvaIn gets 82.64 and
                        ' AnSinIva gets 100.00. When it is not included, AnIvaIn gets 100.00 and
                        ' AnSinIva gets 121.00.
                        If AnTerminal.Iva_Incluido Then

                            AnIvaIn += AnTerminal.Total_Linea * 100 / (100 + AnTerminal.Porcentaje_Iva)
                            AnSinIva += AnTerminal.Total_Linea

                        Else

                            AnIvaIn += AnTerminal.Total_Linea
                            AnSinIva += AnTerminal.Total_Linea * (100 + AnTerminal.Porcentaje_Iva) / 100

                        End If

                    End If

                Next

                ' All accumulated figures are rounded once to two decimals, half away from zero.
                ' For example, three lines of 1.00 at 21% with IVA included give 3 × 0.826446 =
                ' 2.479 → 2.48, while rounding each line would give 2.49.
                AnIvaIn = CapaUtil.zDecimales.RoundRenverel(AnIvaIn, 2, MidpointRounding.AwayFromZero)
                AnSinIva = CapaUtil.zDecimales.RoundRenverel(AnSinIva, 2, MidpointRounding.AwayFromZero)

                InvSinIva = CapaUtil.zDecimales.RoundRenverel(InvSinIva, 2, MidpointRounding.AwayFromZero)
                InvConIva = CapaUtil.zDecimales.RoundRenverel(InvConIva, 2, MidpointRounding.AwayFromZero)

                PsSinIva = CapaUtil.zDecimales.RoundRenverel(PsSinIva, 2, MidpointRounding.AwayFromZero)
                PsConIva = CapaUtil.zDecimales.RoundRenverel(PsConIva, 2, MidpointRounding.AwayFromZero)

                AnDevsSinIva = CapaUtil.zDecimales.RoundRenverel(AnDevsSinIva, 2, MidpointRounding.AwayFromZero)
                AnDevsConIva = CapaUtil.zDecimales.RoundRenverel(AnDevsConIva, 2, MidpointRounding.AwayFromZero)

                ' A zero or negative diner count keeps the default of 1. Convert.ToInt16 throws
                ' OverflowException for a value above 32767.
                If .Comensales > 0 Then NumeroComensales = Convert.ToInt16(.Comensales)

                Hi = .Hora_Apertura
                Hc = .Hora_Cierre

            End With

        Else

            Resultado._code = ResultCode.Error
            Resultado._message = "DOCUMENTO VACÍO"

            Return Resultado

        End If

        ' AnIvaIn, the net annulled amount, becomes _anulledBase, and AnSinIva, the gross one,
        ' becomes _anulledTotal. _taxAmount holds the summed header tax amounts that the lines
        ' were reconciled against.
        Resultado = New ValidationResult With {._code = ResultCode.Ok, ._message = "", ._documentNumber = Ndocumento, ._shiftCode = AliasTurno, ._shiftName = DescripcionTurno, ._cashierCode = CodigoEmpleadoCierre, ._cashierName = DescripcionCajero, ._waiterCode = Camarero, ._waiterName = DescripcionCamarero, ._terminalCode = CodigoTpv, ._terminalName = AliasEmpleadoCierre, ._saleTypeCode = CodigoTipoVenta, ._saleTypeName = DescripcionTipoVenta, ._diners = NumeroComensales, ._baseAmount = SumaDocBases, ._taxAmount = SumaDocTotales, ._taxBases = AnBasesImponibles, ._articles = DfLineas, ._payments = AnFormasPago, ._openedAt = Hi, ._closedAt = Hc, ._anulledBase = AnIvaIn, ._anulledTotal = AnSinIva, ._invitationBase = InvSinIva, ._invitationTotal = InvConIva, ._staffBase = PsSinIva, ._staffTotal = PsConIva, ._voidBase = AnDevsSinIva, ._voidTotal = AnDevsConIva}

        Return Resultado

    End Function

    ''' <summary>
    ''' Entry type of the payment list that AddPayment fills and that the result returns as
    ''' _payments; only code, name and kind are reachable from outside.
    ''' </summary>
    Public Class PaymentLine

        Private _paymentCode As String
        Public Property PaymentCode As String
            Get
                Return _paymentCode
            End Get
            Set(value As String)
                _paymentCode = value
            End Set
        End Property

        Private _paymentName As String
        Public Property PaymentName As String
            Get
                Return _paymentName
            End Get
            Set(value As String)
                _paymentName = value
            End Set
        End Property

        Private _reference As String

        Public _kind As TaxType

        Private _amount As Decimal

    End Class

    ''' <summary>
    ''' Catalogue entry in LookupContext._articles, keyed by PLU; ValidateDocument does not read it.
    ''' </summary>
    Public Class ArticleInfo

        Private _code As String
        Public Property Code As String
            Get
                Return _code
            End Get
            Set(value As String)
                _code = value
            End Set
        End Property

        Private _description As String
        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = value
            End Set
        End Property

        Public _taxType As TaxType

    End Class

    ''' <summary>
    ''' Value in LookupContext._terminals. Its SaleTypeCode must also be a key of _saleTypes, or
    ''' validation stops with a Warning.
    ''' </summary>
    Public Class TerminalInfo

        Private _terminalCode As String
        Public Property TerminalCode As String
            Get
                Return _terminalCode
            End Get
            Set(value As String)
                _terminalCode = value
            End Set
        End Property

        Private _terminalName As String
        Public Property TerminalName As String
            Get
                Return _terminalName
            End Get
            Set(value As String)
                _terminalName = value
            End Set
        End Property

        Private _saleTypeCode As String
        Public Property SaleTypeCode As String
            Get
                Return _saleTypeCode
            End Get
            Set(value As String)
                _saleTypeCode = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Lookup tables for validation. The shift, sale type, employee and terminal keys must equal
    ''' the ToString text of the header's codes.
    ''' </summary>
    Public Class LookupContext

        Public _sequence As Int32
        Public _startDate As DateTime
        Public _companyName As String
        Public _companyCode As String
        Public _storeCode As String
        Public _storeName As String
        Public _currency As String
        Public _reportDate As Date

        Public _shifts As Dictionary(Of String, String)
        Public _saleTypes As Dictionary(Of String, String)
        Public _employees As Dictionary(Of String, String)
        Public _terminals As Dictionary(Of String, TerminalInfo)
        Public _articles As Dictionary(Of Decimal, ArticleInfo)

    End Class

    ''' <summary>
    ''' Ok means the result is fully filled. Warning marks an unknown lookup key or a rejected
    ''' payment, and Error marks a missing header or unreconciled totals.
    ''' </summary>
    Public Enum ResultCode As Int32

        Ok = 0
        Warning = 1
        [Error] = 2

    End Enum

    ''' <summary>
    ''' Returned by value. When _code is not Ok, only _code and _message are set.
    ''' </summary>
    Public Structure ValidationResult

        Public _documentNumber As String
        Public _code As ResultCode
        Public _message As String

        Public _shiftCode As String
        Public _shiftName As String

        Public _cashierCode As String
        Public _cashierName As String

        Public _waiterCode As String
        Public _waiterName As String

        Public _terminalCode As String
        Public _terminalName As String

        Public _saleTypeCode As String
        Public _saleTypeName As String

        Public _diners As Int16

        Public _taxAmount As Decimal
        Public _baseAmount As Decimal

        Public _taxBases As List(Of TaxBase)

        Public _articles As Dictionary(Of Decimal, ArticleTotals)

        Public _payments As List(Of PaymentLine)

        Public _openedAt As DateTime
        Public _closedAt As DateTime

        Public _anulledTotal As Decimal
        Public _anulledBase As Decimal

        Public _voidTotal As Decimal
        Public _voidBase As Decimal
        Public _invitationTotal As Decimal

        Public _invitationBase As Decimal
        Public _staffTotal As Decimal
        Public _staffBase As Decimal

    End Structure

    Partial Public Structure TaxBase

        ''' <summary>
        ''' _baseAmount and _taxAmount of the kept slots are summed into the header totals;
        ''' _totalAmount is not read by ValidateDocument.
        ''' </summary>
        Public _baseAmount As Decimal
        Public _taxAmount As Decimal
        Public _taxRate As Decimal
        Public _totalAmount As Decimal

    End Structure

    ''' <summary>
    ''' One entry per PLU; after the PLU merge, _total and _baseValue are rounded to two decimals
    ''' and may then be changed by AdjustLines.
    ''' </summary>
    Public Class ArticleTotals

        Public _code As String
        Public _description As String
        Public _units As Decimal
        Public _total As Decimal
        Public _baseValue As Decimal
        Public _taxRate As Decimal

    End Class

    Public Enum TaxType As Int16

        Standard = 1
        Reduced = 2
        SuperReduced = 3
        Exempt = 4

    End Enum

    Public Enum ListKind As Int16

        First = 1
        Second = 2
        Third = 3
        Fourth = 4

    End Enum

End Class

''' <summary>
''' Holds one builder and its lookup contexts. The timer, interval and next run time are Shared, so
''' all instances use the same schedule.
''' </summary>
Public Class DocumentScheduler

    Private _builder As SalesDocumentBuilder
    Private _contexts As List(Of SalesDocumentBuilder.LookupContext)

    Private Shared WithEvents SchedulerTimer As Timers.Timer
    Private Shared _interval As TimeSpan
    Private Shared _nextRun As DateTime

End Class
