' Registers the form's single controls and grid columns with the zClsFoco instance the caller
' passes in. Each one is tagged with a CapaUtil.zModTipos.TipoRes value, plus a third and fourth
' argument that are Nothing unless a call says otherwise. Single controls go through Add one by
' one, grouped by the settings they belong to. Each of the nine grids is passed to AddGrid with
' GridEditable and then to AddGridR once per column; every grid names the same fourteen columns,
' in differing order and with differing TipoRes values. The method keeps no state of its own:
' apart from one local zClsRestriccion, everything it sets up lives only in foco, in the order of
' the calls.
Partial Class PaymentGatewayConfigForm
    Inherits CapaUtil.zFormBase

    ''' <summary>
    ''' foco must not be Nothing: the very first statement calls foco.Add, so a Nothing argument
    ''' raises NullReferenceException before any control is registered. Controls are read from the
    ''' form's members at call time, so one not yet created by the designer code would reach foco as
    ''' Nothing rather than fail here. Nothing is returned; the caller sees the result only through
    ''' foco.
    ''' </summary>
    Private Sub RegisterFocusControls(ByVal foco As CapaUtil.zClsFoco)


        ' Most single controls, these two included, pass SiempreValidar with Nothing for both
        ' trailing arguments; the comments below point out only the calls that break that pattern.
        foco.Add(Terminal, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(ActivarLog, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        foco.Add(PagoDirecto, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(NoImprimirTicket, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' The ticket header is registered as five rows of three controls each, always in the order
        ' Lin, Exp, Cen, so rows 1 to 5 take fifteen calls; a sixth row would take three more in
        ' the same order.
        foco.Add(CabeceraTicketLin1, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketExp1, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketCen1, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketLin2, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketExp2, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketCen2, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketLin3, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketExp3, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketCen3, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketLin4, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketExp4, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketCen4, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketLin5, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketExp5, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CabeceraTicketCen5, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' In this group of four, only the two combos pass a third argument; the two controls
        ' before them pass Nothing like the rest.
        foco.Add(EnableCheck, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(TerminalText, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        ' Both combos pass the integer 1 as the third argument. Across the single controls, only
        ' four calls pass a number there: these two, the port field with 1714 and
        ' TicketPrintOption with 0.
        foco.Add(TerminalModeCombo, CapaUtil.zModTipos.TipoRes.SiempreValidar, 1, Nothing)
        foco.Add(PaymentTypeCombo, CapaUtil.zModTipos.TipoRes.SiempreValidar, 1, Nothing)

        ' From this advanced-options check down to the certificate field every call uses
        ' SiempreValidar, and the only non-Nothing third arguments in that run are the two empty
        ' strings and the port number.
        foco.Add(ChkPaytef_OpcAvanzadas, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Servidor, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Puerto, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(TCOD, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(TiempoEspera, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        ' The Tpvpc group is an Activo check followed by three fields, in that order; the same
        ' check-then-fields shape repeats in the groups at the end of the method.
        foco.Add(ActivoTpvpc, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Tpvpc_Comercio, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Tpvpc_Terminal, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Tpvpc_Clave, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        ' This Activo check heads the IP, port and certificate fields that follow it.
        foco.Add(ActivoCyteviaPay, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(CyteviaPayIP, CapaUtil.zModTipos.TipoRes.SiempreValidar, "", Nothing)
        ' CyteviaPayPort is passed 1714, and the IP and certificate next to it are passed empty
        ' strings. These are the only single controls here given string or port values.
        foco.Add(CyteviaPayPort, CapaUtil.zModTipos.TipoRes.SiempreValidar, 1714, Nothing)
        foco.Add(CyteviaPayCertificado, CapaUtil.zModTipos.TipoRes.SiempreValidar, "", Nothing)
        ' No fields are registered right after this Activo check; a Comercio control sharing its
        ' name suffix is registered on its own at the very end of the method.
        foco.Add(ActivoGooglePay, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' These three fields are the only controls in the whole method registered with
        ' TipoRes.Ninguna. The fourth field of the same group, the port one right after them, uses
        ' SiempreValidar instead, so the group is not uniform.
        foco.Add(ClearOneClienteTellaNoEditorNumerico, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(ClearOneTiendaTellaNoEditorNumerico, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(ClearOneTpvTellaNoEditorNumerico, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        foco.Add(ClearOnePuertoTellaNoEditorNumerico, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' Two more Activo checks, registered singly with no fields following them.
        foco.Add(ActivoPagoMovil, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(ActivoORX, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' A lone control between the Activo checks and the first grid; seven grids follow before
        ' the next single control is registered.
        foco.Add(PaytefHTTP_NO_TarjetaEnDevolucion, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' Every grid here is set up the same way: AddGrid with GridEditable and Nothing, then one
        ' AddGridR per column. Column names are plain strings, so a misspelled or renamed column
        ' is not caught by the compiler and has to be kept in step by hand across all nine grids.
        foco.AddGrid(CyteviaPayGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        ' Terminal and Linea are ColumnaNoEditable with Nothing in every grid, as are Apikey,
        ' SecretKey and ExpandedConfigJSON; none of those five differs between grids.
        foco.AddGridR(CyteviaPayGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' Tipo, Servidor and Descripcion take SiempreValidar here and in the next five grids.
        ' Servidor keeps SiempreValidar in all nine, while Tipo changes in the last three grids
        ' and Descripcion only in the last one.
        foco.AddGridR(CyteviaPayGrid, "Tipo", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        ' Activo gets True as its third argument in all nine grids, whatever its position in the
        ' column list; no other column gets the same non-Nothing argument everywhere.
        foco.AddGridR(CyteviaPayGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)
        foco.AddGridR(CyteviaPayGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' Login and Password are ColumnaNoEditable in every grid except the last.
        foco.AddGridR(CyteviaPayGrid, "Login", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "Password", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(CyteviaPayGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

        ' This grid repeats the first grid's fourteen calls in the same order; the one change is
        ' TipoImpresion, which becomes ColumnaNoEditable.
        foco.AddGrid(ApplePayGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(ApplePayGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "Tipo", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)
        foco.AddGridR(ApplePayGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "Login", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "Password", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ApplePayGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

        ' Compared with the grid above, Activo moves to the end of the list and both receipt
        ' print-type columns become SiempreValidar; every other call keeps the same TipoRes.
        foco.AddGrid(PaytefGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(PaytefGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "Tipo", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "Login", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "Password", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(PaytefGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)

        ' The fourteen calls for this grid match the grid above call for call, in the same order
        ' with the same arguments; only the grid member passed differs.
        foco.AddGrid(TpvAndroidGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Tipo", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Login", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Password", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TpvAndroidGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)

        ' Built once and passed to one column only, Descripcion of the grid registered next. Its
        ' constructor gets the same SiempreValidar that the AddGridR call passes, and the With
        ' block sets IdentificadorAccion to "EntrarId" and ColumnaBotonAccion to True before the
        ' object is passed on. Being a local, it is reachable from no other call, so giving
        ' another column the same setup means passing this object there too or building a new one.
        Dim rstrDescripcion As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.SiempreValidar) With {
            .IdentificadorAccion = "EntrarId",
            .ColumnaBotonAccion = True
        }

        ' Leaving aside the restriction on Descripcion, this grid matches the second grid column
        ' for column, in the same order, with the same TipoRes values and True for Activo.
        foco.AddGrid(ProductsGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(ProductsGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "Tipo", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        ' This is the only AddGridR call in the method whose fourth argument is not Nothing.
        foco.AddGridR(ProductsGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, rstrDescripcion)
        foco.AddGridR(ProductsGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)
        foco.AddGridR(ProductsGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "Login", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "Password", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(ProductsGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

        ' This grid repeats the third grid call for call, so three grids now share one identical
        ' setup.
        foco.AddGrid(RefundsGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(RefundsGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "Tipo", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "Login", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "Password", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(RefundsGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)

        ' From this grid on, Tipo is ColumnaNoEditable and gets a
        ' PaymentGatewayManager.TipoPasarela member as its third argument, a different member in
        ' each of the three grids that do so; Activo also moves up to sit right after Servidor.
        foco.AddGrid(TransactionsGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(TransactionsGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "Tipo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable,
                     PaymentGatewayManager.TipoPasarela.PayComet_PayJarVPos, Nothing)
        foco.AddGridR(TransactionsGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)
        foco.AddGridR(TransactionsGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "Login", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "Password", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(TransactionsGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

        ' The only single control passed False as its third argument; the three text boxes
        ' registered right after it pass Nothing.
        foco.Add(DojoEnabledCheckBox, CapaUtil.zModTipos.TipoRes.SiempreValidar, False, Nothing)
        foco.Add(Dojo_AccountName_LoginTextBox, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(PrintNoteTextBox, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(DojoPACIdTerminalTextBox, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' This 0 is the last non-Nothing third argument among the single controls; every single
        ' control registered after it passes Nothing for both trailing arguments.
        foco.Add(TicketPrintOption, CapaUtil.zModTipos.TipoRes.SiempreValidar, 0, Nothing)

        ' This grid lists Apikey, SecretKey, Login and Password before TipoImpresion, an order no
        ' other grid uses; the receipt columns still follow TipoImpresion and ExpandedConfigJSON
        ' stays last.
        foco.AddGrid(AndroidOnlyGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' As in the grid above, Tipo is ColumnaNoEditable and gets a TipoPasarela member where the
        ' first six grids pass Nothing.
        foco.AddGridR(AndroidOnlyGrid, "Tipo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable,
                     PaymentGatewayManager.TipoPasarela.ClearOne, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "Login", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "Password", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' AndroidOnlyGrid is the only grid that makes TipoImpresion and both receipt print types
        ' Requerido together. CyteviaPayGrid requires only TipoImpresion. PaytefGrid,
        ' TpvAndroidGrid, RefundsGrid and DebugLogGrid require only the two receipt types.
        ' ApplePayGrid, ProductsGrid and TransactionsGrid make all three read-only.
        foco.AddGridR(AndroidOnlyGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(AndroidOnlyGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

        ' The last grid is the only one whose Descripcion is ColumnaNoEditable, and that column
        ' gets a fixed string as its third argument.
        foco.AddGrid(DebugLogGrid, CapaUtil.zModTipos.TipoRes.GridEditable, Nothing)
        foco.AddGridR(DebugLogGrid, "Terminal", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "Linea", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "Tipo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable,
                     PaymentGatewayManager.TipoPasarela.Prosegur, Nothing)
        foco.AddGridR(DebugLogGrid, "Servidor", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "Activo", CapaUtil.zModTipos.TipoRes.SiempreValidar, True, Nothing)
        ' This is the only string passed to AddGridR in the whole method; the other columns' third
        ' arguments are Nothing, True or a TipoPasarela member.
        foco.AddGridR(DebugLogGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, "Prosegur Pay", Nothing)

        foco.AddGridR(DebugLogGrid, "TipoImpresion", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "Apikey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "SecretKey", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)
        ' Login and Password become SiempreValidar in this grid alone, while Apikey and SecretKey
        ' just above stay ColumnaNoEditable as they are everywhere.
        foco.AddGridR(DebugLogGrid, "Login", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "Password", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "ReciboEstablecimientoTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "ReciboClienteTipoImp", CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.AddGridR(DebugLogGrid, "ExpandedConfigJSON", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, Nothing)

        ' The groups that end the method each start with an Activo check followed by its fields:
        ' four controls here, four in the next group, then three, then two.
        foco.Add(ActivoPAYTEF_Web, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(UsuarioPAYTEF_Web, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(PasswordPAYTEF_Web, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(TCOD_PAYTEF_Web, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' Same four-control shape as the group above, with comercio, terminal and clave fields
        ' after the check.
        foco.Add(ActivoREDSYS_Web, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(ComercioREDSYS_Web, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(TerminalREDSYS_Web, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(ClaveREDSYS_Web, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        foco.Add(ActivoEcopaynetWeb, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(UsuarioEcopaynetWeb, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(PasswordEcopaynetWeb, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' The smallest group: an Activo check and a single key field.
        foco.Add(ActivoMultiSafePayWeb, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(ApiKeyMultiSafePayWeb, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)

        ' These two close the method and, unlike the groups just above them, follow no Activo
        ' check of their own; each shares its name suffix with a control registered much earlier,
        ' so related settings are split across the method.
        foco.Add(Comercio_GooglePay, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
        foco.Add(Comercio_ApplePay, CapaUtil.zModTipos.TipoRes.SiempreValidar, Nothing, Nothing)
    End Sub

End Class
