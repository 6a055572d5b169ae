' Builds the order-entry screen and dispatches its function codes. The constructor sets up in a
' fixed order. It caches bhk from the owner and picks the line list control, then builds printer
' formats and layout zones. Next it fills a two-group function grid and a five-entry price-level
' list, and binds the list to bhj.bvo's line collection. It sets _loaded before attaching the
' Refreshed and Cancelled handlers. ProcessFunction serves both Accepted and KeyPressed: it reads
' the selected line row, hands the action to the session object with a FuncionesTpv code, and
' calls a refresh helper, in most cases only when something changed.
Partial Public Class OrderScreen2
    Inherits Screen
    ''' <summary>
    ''' _ticketPending blocks a second ticket emission; _combinedAmount is set back to 0 after each
    ''' Combined action.
    ''' </summary>
    Private _ticketPending As Boolean = False, _combinedAmount As Decimal = 0
    ''' <summary>
    ''' Footer strip at (0, 146, 132, 14), directly below Zon2, whose top 17 plus height 128 gives
    ''' 145.
    ''' </summary>
    Private _footerZone As LayoutInfo
    ''' <summary>
    ''' Last language id applied by the Language action; it starts empty, so a refresh happens only
    ''' when the looked-up id differs from the previous one.
    ''' </summary>
    Private _languageId As String = ""
    Private WithEvents _lines As RecordInputControl
    Private WithEvents _titleItem As SelectableItem
    Private WithEvents _amountItem As SelectableItem
    Private WithEvents _functionGrid As GridControl
    Private WithEvents _pageToggle As ToggleControl
    ''' <summary>
    ''' Price-level picker with fixed keys 1 to 5; the selected key is what the OrderPrice action
    ''' sends.
    ''' </summary>
    Private _priceLevels As OrderDocument
    Private _totalFormat As PrinterConfig
    Private _quantityFormat As PrinterConfig
    Private _loaded As Boolean
    ''' <summary>
    ''' bhx and bhy are attached only after every control is built and _loaded is set.
    ''' </summary>
    Public Sub New(b As Screen)
        MyBase.New(b)

        buv = "Comandas"

        ' DirectCast throws InvalidCastException if buu is not a PosForm; bhk is bhj.bvo cached
        ' here, so later bhj.bvo uses reach the same object while bvo is not reassigned.
        bhj = DirectCast(buu, PosForm)
        bhk = bhj.bvo

        ' When bhk's check for the current id passes, the list becomes a ReportData fed with a
        ' printer table and the Nivel_Impresion column. ReportData is stored in a
        ' RecordInputControl field, so it derives from it and the rest of the class treats both
        ' alike.
        If bhk.__n6c30e89e073fb72a9d3bc405.__n8ffb53b43ff82dcc0853ef60(CDec(bhk.__nbc48ba765c158cbec1b290c1)) Then
            Dim dtImpresoras As DataTable = bhk.__n6c30e89e073fb72a9d3bc405.__nc1f947181590251bdde34357(CDec(bhk.__nbc48ba765c158cbec1b290c1), False)
            _lines = New ReportData(but, "Nivel_Impresion", dtImpresoras)
        Else
            _lines = New RecordInputControl(but)
        End If

        _priceLevels = New OrderDocument(but)

        ' fmtOper and fmtCantidad differ only by swapping the two PrintMode values;
        ' _quantityFormat repeats fmtCantidad's arguments as its own instance kept in a field.
        Dim fmtOper As New PrinterConfig(PrinterConfig.PrintMode.bsa, PrinterConfig.PrintMode.bsd, PrinterConfig.ByteOffset.btj, False, True, False, False)
        Dim fmtCantidad As New PrinterConfig(PrinterConfig.PrintMode.bsd, PrinterConfig.PrintMode.bsa, PrinterConfig.ByteOffset.btj, False, True, False, False)
        _quantityFormat = New PrinterConfig(PrinterConfig.PrintMode.bsd, PrinterConfig.PrintMode.bsa, PrinterConfig.ByteOffset.btj, False, True, False, False)


        ' fmtPrecioDer is fmtOper with the fourth flag True; the two Cntr formats switch
        ' ByteOffset to bsg, and _totalFormat is fmtOper with the sixth flag True.
        Dim fmtPrecioDer As New PrinterConfig(PrinterConfig.PrintMode.bsa, PrinterConfig.PrintMode.bsd, PrinterConfig.ByteOffset.btj, True, True, False, False)
        Dim fmtPrecioCntr As New PrinterConfig(PrinterConfig.PrintMode.bsa, PrinterConfig.PrintMode.bsd, PrinterConfig.ByteOffset.bsg, True, True, False, False)
        Dim fmtTotCntr As New PrinterConfig(PrinterConfig.PrintMode.bsa, PrinterConfig.PrintMode.bsd, PrinterConfig.ByteOffset.bsg, False, True, False, False)
        _totalFormat = New PrinterConfig(PrinterConfig.PrintMode.bsa, PrinterConfig.PrintMode.bsd, PrinterConfig.ByteOffset.btj, False, True, True, False)

        ' Zon1 (left 0, width 80) and Zon5 (left 81, width 51) share the top row and together span
        ' the 132 width of Zon2, which holds the line list below them.
        Dim Zon1 As New LayoutInfo(but, 0, 0, 80, 15), Zon2 As New LayoutInfo(but, 0, 17, 132, 128), Zon5 As New LayoutInfo(but, 81, 0, 51, 15)
        _footerZone = New LayoutInfo(but, 0, 146, 132, 14)

        Dim Zon4 As New LayoutInfo(but, 135, 5, 25, 140)

        _titleItem = New SelectableItem(but, Zon1)
        _titleItem.alg(Me)
        _titleItem.Label = Traducs.Traducs.Traduc(3980)
        _titleItem.bss = fmtCantidad

        _amountItem = New SelectableItem(but, Zon5)
        ' A literal string, so it reads 0.00 regardless of the current culture's decimal
        ' separator.
        _amountItem.Label = "0.00"
        _amountItem.bss = fmtOper
        _amountItem.alg(Me)

        Dim Posi As New Point()
        ' The toggle sits one unit below Zon4: X = 135, Y = 5 + 140 + 1 = 146, the same top as the
        ' footer zone.
        Posi.X = Zon4._left
        Posi.Y = Zon4._top + Zon4._height + 1
        _pageToggle = New ToggleControl(but, Posi, String.Format("{0} {1}", Chr(24), Chr(25)))

        ' The 10 passed here equals the number of codes registered in group 2; group 1 registers
        ' 9.
        _functionGrid = New GridControl(but, 10, Zon4)
        ' ami is overloaded: this call gives the grid this screen and fmtPrecioDer, the (group,
        ' code, text) calls add one entry per code, the (group, array) calls list each group's
        ' codes, and ami(1) comes last.
        _functionGrid.ami(Me, fmtPrecioDer)

        _functionGrid.ami(1, HermesShared.FunctionCode.Menu, Traducs.Traducs.Traduc(11260))
        _functionGrid.ami(1, HermesShared.FunctionCode.Combined, Traducs.Traducs.Traduc(11268))
        _functionGrid.ami(1, HermesShared.FunctionCode.Invite, Traducs.Traducs.Traduc(11269))
        ' PAX, SUB and OPC are literal captions; every other entry takes its text from Traduc.
        _functionGrid.ami(1, HermesShared.FunctionCode.Diners, "PAX")
        _functionGrid.ami(1, HermesShared.FunctionCode.Kitchen, Traducs.Traducs.Traduc(11277))
        _functionGrid.ami(1, HermesShared.FunctionCode.Language, Traducs.Traducs.Traduc(11286))
        _functionGrid.ami(1, HermesShared.FunctionCode.SubTable, "SUB")
        _functionGrid.ami(1, HermesShared.FunctionCode.PrintTicket, Traducs.Traducs.Traduc(11327))
        _functionGrid.ami(1, HermesShared.FunctionCode.Options, "OPC")

        _functionGrid.ami(2, HermesShared.FunctionCode.LineDetail, Traducs.Traducs.Traduc(11323))
        ' Uses the same text id, 11286, as the Language entry in group 1.
        _functionGrid.ami(2, HermesShared.FunctionCode.LinePrintLevel, Traducs.Traducs.Traduc(11286))
        _functionGrid.ami(2, HermesShared.FunctionCode.TransferLine, Traducs.Traducs.Traduc(11280))
        _functionGrid.ami(2, HermesShared.FunctionCode.EditLineMenu, Traducs.Traducs.Traduc(11287))
        _functionGrid.ami(2, HermesShared.FunctionCode.EditLineTimeSlot, Traducs.Traducs.Traduc(11289))
        _functionGrid.ami(2, HermesShared.FunctionCode.LineSupplement, Traducs.Traducs.Traduc(11291))
        _functionGrid.ami(2, HermesShared.FunctionCode.LineComment, Traducs.Traducs.Traduc(6566))

        ' Invite and Kitchen appear in both groups with the same text; ProcessFunction handles
        ' each code the same way whichever group raised it, passing the selected line when there
        ' is one.
        _functionGrid.ami(2, HermesShared.FunctionCode.Invite, Traducs.Traducs.Traduc(11269))
        _functionGrid.ami(2, HermesShared.FunctionCode.Kitchen, Traducs.Traducs.Traduc(11277))
        _functionGrid.ami(2, HermesShared.FunctionCode.LinePrice, Traducs.Traducs.Traduc(11332))

        ' The arrays list each group's codes in an order that differs from registration:
        ' PrintTicket precedes SubTable in group 1, and group 2 puts LineComment second.
        _functionGrid.ami(1, New HermesShared.FunctionCode() {HermesShared.FunctionCode.Menu, HermesShared.FunctionCode.Combined, HermesShared.FunctionCode.Invite, HermesShared.FunctionCode.Diners, HermesShared.FunctionCode.Kitchen, HermesShared.FunctionCode.Language, HermesShared.FunctionCode.PrintTicket, HermesShared.FunctionCode.SubTable, HermesShared.FunctionCode.Options})
        _functionGrid.ami(2, New HermesShared.FunctionCode() {HermesShared.FunctionCode.LineDetail, HermesShared.FunctionCode.LineComment, HermesShared.FunctionCode.LinePrintLevel, HermesShared.FunctionCode.Kitchen, HermesShared.FunctionCode.TransferLine, HermesShared.FunctionCode.Invite, HermesShared.FunctionCode.LinePrice, HermesShared.FunctionCode.EditLineMenu, HermesShared.FunctionCode.EditLineTimeSlot, HermesShared.FunctionCode.LineSupplement})
        _functionGrid.ami(1)

        _priceLevels.aow(Me, "LP15", "")

        ' Each level uses its configured name or, when that is Nothing or empty, Traduc(1565) plus
        ' the number: an empty Nombre_Precio3 yields the translated text followed by " 3".
        If String.IsNullOrEmpty(bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio1) Then
            _priceLevels.aow(1, Traducs.Traducs.Traduc(1565) & " 1")
        Else
            _priceLevels.aow(1, bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio1)
        End If
        If String.IsNullOrEmpty(bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio2) Then
            _priceLevels.aow(2, Traducs.Traducs.Traduc(1565) & " 2")
        Else
            _priceLevels.aow(2, bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio2)
        End If
        If String.IsNullOrEmpty(bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio3) Then
            _priceLevels.aow(3, Traducs.Traducs.Traduc(1565) & " 3")
        Else
            _priceLevels.aow(3, bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio3)
        End If
        If String.IsNullOrEmpty(bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio4) Then
            _priceLevels.aow(4, Traducs.Traducs.Traduc(1565) & " 4")
        Else
            _priceLevels.aow(4, bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio4)
        End If
        If String.IsNullOrEmpty(bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio5) Then
            _priceLevels.aow(5, Traducs.Traducs.Traduc(1565) & " 5")
        Else
            _priceLevels.aow(5, bhj.bvo.__n6c30e89e073fb72a9d3bc405.__nbd382e595cf2cea09881fd52.Nombre_Precio5)
        End If

        ' Binds the list to bhj.bvo's line collection, the same collection whose Count PrintTicket
        ' checks, in zone Zon2 with the two bsg formats.
        _lines.aqe(Me, bhj.bvo.__n2189223f1b271e18f1892f58, 8, Zon2, fmtPrecioCntr, fmtTotCntr, "", "Submesa")

        _pageToggle.ann(Me)

        _languageId = ""

        ' The "#" custom format rounds to a whole number and yields an empty string for zero, so 0
        ' passes "" and 12.6 passes "13".
        _lines.aqe(bhk.__nab41e8bb345c3af5242e309b.ToString("#"))

        _loaded = True

        AddHandler Refreshed, AddressOf bhx
        AddHandler Cancelled, AddressOf bhy
    End Sub
    ''' <summary>
    ''' Raised by both Accepted and KeyPressed, and called again from Options with the chosen key;
    ''' the selected row is read afresh on each call, so the recursive call sees the current
    ''' selection.
    ''' </summary>
    Private Sub ProcessFunction(b As HermesShared.FunctionCode) Handles MyBase.Accepted, MyBase.KeyPressed
        Dim lineCmd As CapaDatos.DsComandas.Comandas_LineasRow = Nothing
        ' lineCmd stays Nothing when no line is selected: per-line cases exit on Nothing, while
        ' Kitchen and Invite pass it on as Nothing. DirectCast throws if the selected object is
        ' another row type.
        If _lines.btx Then
            lineCmd = DirectCast(_lines.cak(), CapaDatos.DsComandas.Comandas_LineasRow)
        End If
        Select Case b
            Case HermesShared.FunctionCode.Kitchen 'Cocina
                bhj.aqx("(COC) COCINA Pulsado")
                Dim frmm As New ServiceScreen(Me)
                frmm.bec(CapaUtil.ModTiposTpv.FuncionesTpv.edi, "", lineCmd)
                frmm.aws()
            Case HermesShared.FunctionCode.Combined 'Combinado
                bhj.aqx("(CMB) COMBINADO Pulsado")
                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.edj, "", Nothing)
                bid()

                _combinedAmount = 0
            ' OrderComment, TransferTable, OrderPrice and NoCharge are not registered in the
            ' function grid.
            Case HermesShared.FunctionCode.OrderComment
                bhj.aqx("(COM) Comentarios en comanda Pulsado")
                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.edk, "", Nothing)
            Case HermesShared.FunctionCode.Diners
                bhj.aqx("(PAX) COMANESALES Pulsado")

                ' Diner count before the call; bhw(True, False) runs only if the call changed it,
                ' so 4 before and 4 after exits, while 4 then 6 calls bhw.
                Dim ncol As Decimal = bhj.bvo.__n350706da190358fe2b4e980b.Comensales

                bhk.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.dwi, "", Nothing)

                If ncol = bhj.bvo.__n350706da190358fe2b4e980b.Comensales Then Exit Select

                bhw(True, False)
            Case HermesShared.FunctionCode.Invite 'Invitacion
                If _lines.btx Then
                    bhj.aqx($"(INV) INVITA LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                Else
                    bhj.aqx("(INV) INVITACIÓN COMANDA Pulsado")
                End If
                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.dwy, "", lineCmd)

                ' lineCmd is non-Nothing exactly when btx was True, so the refresh matches the log
                ' message: bic after a line invitation, bid after an order invitation.
                If lineCmd IsNot Nothing Then
                    bic()
                Else
                    bid()
                End If
            Case HermesShared.FunctionCode.Menu
                Dim lineaMov As OrderDocument = Nothing
                Dim menuDef As TouchEvent.MenuDefinition = Nothing

                ' Only ItemSel and amH results continue; with either, a lineaMov still Nothing
                ' after axk shows message 11354 instead of calling bhw.
                Dim Cierre As TouchEvent.TxCierreListBox = axk(bhj.bvp, bhj.bvr.bym, lineaMov, menuDef)
                If Cierre = TouchEvent.TxCierreListBox.ItemSel OrElse Cierre = TouchEvent.TxCierreListBox.amH Then
                    If lineaMov Is Nothing Then
                        awx(Traducs.Traducs.Traduc(11354))
                        Exit Select
                    End If
                    ' This three-argument bhw takes lineaMov.btj and the close result, unlike the
                    ' two-flag form used in other cases.
                    bhw(lineaMov.btj, Cierre, False)
                End If
            Case HermesShared.FunctionCode.TransferTable 'Traspaso de mesa
                bhj.aqx("(TSP) TRASPASO MESA Pulsado")
                Dim iMesDes As Decimal = 0
                Dim titulo As String = ""
                Dim ntype As Integer = 3
                ' With bhk's flag set the destination is asked as a sub-table (input type 2, fixed
                ' Spanish title), otherwise as a table (type 3, Traduc(11355)); a cancelled dialog
                ' or a value of 0 or less exits before anything is sent.
                If bhk.__n8b463ab8abfe5901ac35dc12 Then
                    titulo = "Submesa de destino"
                    ntype = 2
                Else
                    titulo = Traducs.Traducs.Traduc(11355)
                    ntype = 3
                End If
                If axh(iMesDes, ntype, titulo) <> TxDialogResult.nft OrElse iMesDes <= 0 Then Exit Select

                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.dwh, iMesDes.ToString, Nothing)
                ' awr runs only when bhj.bvo's status field reads 0 after the transfer;
                ' TransferLine makes the same test but refreshes the list on a non-zero value.
                If bhj.bvo.__n89a667eff9b39a7fd403787c <> 0 Then Exit Select

                awr()
            Case HermesShared.FunctionCode.PrintTicket 'Emitir ticket
                ' Checked before logging: a table number of 0 or less, or an empty line
                ' collection, shows message 11356 and does nothing else.
                If bhj.bvo.__n350706da190358fe2b4e980b.Mesa <= 0 OrElse bhj.bvo.__n2189223f1b271e18f1892f58.Count <= 0 Then
                    awx(Traducs.Traducs.Traduc(11356))
                    Exit Select
                End If
                bhj.aqx("(TIC) EMITIR TICKET Pulsado")
                ' Re-entry guard: set before the ServiceScreen opens and cleared only when it ends
                ' incomplete, so after a completed ticket awr runs and later presses on this
                ' screen exit here.
                If _ticketPending Then Exit Select
                _ticketPending = True

                Dim frmm As New ServiceScreen(Me)
                frmm.bec()
                frmm.aws()
                If frmm.IsComplete Then
                    awr()
                Else
                    _ticketPending = False
                    ' On an incomplete ticket, bib runs only under the same bhk flag that switches
                    ' transfers to sub-tables.
                    If bhk.__n8b463ab8abfe5901ac35dc12 Then
                        bib()
                    End If
                End If
            Case HermesShared.FunctionCode.OrderPrice 'Precio primer plano comanda 
                ' The eds permission check must pass; Options applies the same check to decide
                ' whether to offer entry 18.
                If bhk.__n1c5cc741b1d4bae398655ff4.__nd3bff2f46df9d97c71c9e1e2(CapaUtil.ModTiposTpv.FuncionesTpv.eds, False) = False Then Exit Select
                bhj.aqx("(PRC) PRECIO P1-5 COMANDA Pulsado")
                ' The title is Traduc(11366) followed by bhk's current value; the chosen key, 1 to
                ' 5, is sent as text to the same eds function LinePrice uses with a line.
                _priceLevels.aow(Traducs.Traducs.Traduc(11366) & bhk.__n657d24a08df8659a732851af.ToString)
                If axj(_priceLevels) <> TouchEvent.TxCierreListBox.ItemSel Then Exit Select
                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.eds, _priceLevels.bto.ToString, Nothing)
                bic()
            Case HermesShared.FunctionCode.Language
                ' The ear call runs with no line; the id is looked up only for a positive index,
                ' and bid runs only when it differs from _languageId, so picking the same language
                ' twice refreshes once.
                bhk.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.ear, "", Nothing)
                Dim IdAR As String = ""
                If bhk.__n4c8860cee4d496f6156e54bf > 0 Then IdAR = bhk.__ndc9da6a0f195d2ccb3b9f31b(bhk.__n4c8860cee4d496f6156e54bf)
                If _languageId = IdAR Then Exit Select
                _languageId = IdAR
                bid()
            Case HermesShared.FunctionCode.Options
                ' DirectCast throws if bhj is not a TerminalSession; keys 18, 7, 9 and 26 become
                ' FunctionCode values, so an entry only reaches a case if its key matches one.
                Dim lsn As New OrderDocument(DirectCast(bhj, TerminalSession).Terminal)
                lsn.aow("OPCC", Traducs.Traducs.Traduc(677), True, OrderEnums.ViewMode.bsb)

                If bhk.__n1c5cc741b1d4bae398655ff4.__nd3bff2f46df9d97c71c9e1e2(CapaUtil.ModTiposTpv.FuncionesTpv.eds, False) Then
                    lsn.aow(18, Traducs.Traducs.Traduc(11366) & bhk.__n657d24a08df8659a732851af.ToString)
                End If

                lsn.aow(7, Traducs.Traducs.Traduc(17540))
                lsn.aow(9, Traducs.Traducs.Traduc(17541))
                lsn.aow(26, Traducs.Traducs.Traduc(1038).ToUpper)
                If axj(lsn) <> TouchEvent.TxCierreListBox.ItemSel Then Exit Select
                ' The chosen key goes through Convert.ToInt32 into a recursive ProcessFunction; an
                ' integer that matches no case does nothing.
                ProcessFunction(CType(Convert.ToInt32(lsn.bto), HermesShared.FunctionCode))
            Case HermesShared.FunctionCode.SubTable
                bhk.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.egh, "", Nothing)
            Case HermesShared.FunctionCode.NoCharge
                bhk.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.ecj, "", Nothing)
                bic()
            Case HermesShared.FunctionCode.LineComment 'Comentario de linea
                ' Same edk function as OrderComment, but with the selected line instead of
                ' Nothing; no refresh follows.
                If lineCmd Is Nothing Then Exit Select
                bhj.aqx($"(COM) COMENTARIO DE LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.edk, "", lineCmd)
            Case HermesShared.FunctionCode.EditLineTimeSlot 'Editar Franja
                If lineCmd Is Nothing Then Exit Select
                ' Line total before edl; bic runs only if the call changed Total_Linea on this
                ' same row, so 12.50 before and after exits without a refresh.
                Dim prer As Decimal = lineCmd.Total_Linea
                bhj.aqx($"(F-F) EDITAR FF LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.edl, "", lineCmd)
                If lineCmd.Total_Linea = prer Then Exit Select
                bic()
            Case HermesShared.FunctionCode.EditLineMenu
                If lineCmd Is Nothing Then Exit Select
                bhj.aqx($"(MNU) EDITAR MENU LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                ' Same total-compare pattern as EditLineTimeSlot, using the TpvMenu function.
                Dim prer As Decimal = lineCmd.Total_Linea
                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.TpvMenu, "", lineCmd)
                If lineCmd.Total_Linea = prer Then Exit Select
                bic()
            Case HermesShared.FunctionCode.LinePrintLevel 'Nivel de impresion
                If lineCmd Is Nothing Then Exit Select
                bhj.aqx($"(NIV) NIVEL DE LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                Dim nn As Decimal = 0
                ' The level must be accepted, above 0 and different from the current
                ' Nivel_Impresion: a line at level 2 given 2 exits. Convert.ToInt32 rounds halves
                ' to even, so 3.5 is sent as "4".
                If axh(nn, 1, Traducs.Traducs.Traduc(11368)) <> TxDialogResult.nft OrElse nn <= 0 OrElse nn = lineCmd.Nivel_Impresion Then Exit Select

                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.ear, Convert.ToInt32(nn).ToString, lineCmd)

                ' aqe(True) followed by bie runs only here, after a level change.
                _lines.aqe(True)
                bie()
            Case HermesShared.FunctionCode.LineSupplement
                If lineCmd Is Nothing Then Exit Select
                bhj.aqx($"(SUP) SUPLEMENTO LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                ' SummaryScreen receives the line through bex; no refresh follows.
                Dim Csp As New SummaryScreen(Me)
                Csp.bex(lineCmd)
            Case HermesShared.FunctionCode.TransferLine
                If lineCmd Is Nothing Then Exit Select
                bhj.aqx($"(TSP) TRASPASO LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                Dim iMesDes As Decimal = 0
                Dim titulo As String = ""
                Dim ntype As Integer = 3
                If bhk.__n8b463ab8abfe5901ac35dc12 Then
                    titulo = "Submesa de destino"
                    ntype = 2
                Else
                    titulo = Traducs.Traducs.Traduc(11355)
                    ntype = 3
                End If
                If axh(iMesDes, ntype, titulo) <> TxDialogResult.nft OrElse iMesDes <= 0 Then Exit Select

                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.dwh, iMesDes.ToString, lineCmd)
                ' Status 0 leads to awr; any other value keeps the screen and refreshes it with
                ' aqn(True), bhw(False, False) and bie, in that order.
                If bhj.bvo.__n89a667eff9b39a7fd403787c = 0 Then
                    awr()
                Else
                    _lines.aqn(True)
                    bhw(False, False)
                    bie()
                End If
            Case HermesShared.FunctionCode.LinePrice
                If lineCmd Is Nothing Then Exit Select
                bhj.aqx($"(PRC) CAMBIO PRECIO LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                Dim Res As Decimal = 0
                ' Unlike transfers and levels, 0 is accepted as a price; only a cancelled dialog
                ' or a negative value exits, and the value goes as text to eds with the line
                ' before bic.
                If axh(Res, 6, Traducs.Traducs.Traduc(11375)) <> TxDialogResult.nft OrElse Res < 0 Then Exit Select

                bhj.bvo.__nda994ae702706699db344975(CapaUtil.ModTiposTpv.FuncionesTpv.eds, Res.ToString, lineCmd)

                bic()
            Case HermesShared.FunctionCode.LineDetail
                ' Detail opens only with a selected line; nothing is refreshed afterwards.
                If lineCmd IsNot Nothing Then
                    bhj.aqx($"(DET) DETALLE LINEA Pulsado => ARTICULO {lineCmd.PLU:0} LINEA {lineCmd.Linea:0}")
                    Dim frmm As New OrderScreen(Me, lineCmd)
                    frmm.aws()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Values 1 and 2 equal the group numbers passed as literals to _functionGrid.ami.
    ''' </summary>
    Private Enum CommandMode
        Primary = 1
        Secondary = 2
    End Enum
End Class
