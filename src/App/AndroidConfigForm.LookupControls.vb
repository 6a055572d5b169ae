' Binds the form's lookup controls to database tables, lays out three grids, and registers each
' input control and grid column with a focus object, passing a value and a restriction for each.
' InitializeControls gives each search button a linked control, a table and a column list. It
' gives each associated label the same linked control, plus the table, key column and display
' column it reads. It then hides every column of each grid, shows and captions a few, and adds a
' Descripcion column where a grid lacks one. RegisterControlRestrictions receives a zClsFoco from
' its caller and feeds it the form's controls, building zClsRestriccion objects that several
' registrations share.
Imports Traducs.Traducs
Imports CapaUtil
Imports Infragistics.Win.UltraWinGrid

Partial Public Class AndroidConfigForm
    Inherits CapaUtil.zFormBase

#Region "Cambios frecuentes"

    ''' <summary>
    ''' A search button and an associated label that point at the same Cfg01_ControlEnlace form one
    ''' lookup pair. For the waiter and salon fields, the button and label suffixes do not follow
    ''' the field numbers. For example, Camarero_Obligatorio2 pairs SearchButton9 with
    ''' AssociatedLabel8, so match pairs by linked control when editing.
    ''' </summary>
    Private Sub InitializeControls()

        ' The search lists rows of Config_Android with columns Terminal and Descripcion. The
        ' Descripcion label below looks up the Terminal value in the Terminales table by Codigo,
        ' so the two tables are set independently.
        TerminalBuscar.Cfg01_ControlEnlace = Terminal
        TerminalBuscar.Cfg02_TablaSQL = "Config_Android"
        TerminalBuscar.Cfg03_ColumnasSQL = "Terminal,Descripcion"

        Descripcion.Cfg01_ControlEnlace = Terminal
        Descripcion.cfg02_TablaLectura = "Terminales"
        Descripcion.cfg03_ColumnaLectura = "Codigo"
        Descripcion.cfg04_ColumnaMostrar = "Descripcion"

        ' Nine waiter fields, Camarero_Obligatorio1 to 9, each get a search over Camareros
        ' returning Codigo and Nombre. Only the button and the linked control change between
        ' blocks.
        SearchButton1.Cfg01_ControlEnlace = Camarero_Obligatorio1
        SearchButton1.Cfg02_TablaSQL = "Camareros"
        SearchButton1.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton9.Cfg01_ControlEnlace = Camarero_Obligatorio2
        SearchButton9.Cfg02_TablaSQL = "Camareros"
        SearchButton9.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton8.Cfg01_ControlEnlace = Camarero_Obligatorio3
        SearchButton8.Cfg02_TablaSQL = "Camareros"
        SearchButton8.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton7.Cfg01_ControlEnlace = Camarero_Obligatorio4
        SearchButton7.Cfg02_TablaSQL = "Camareros"
        SearchButton7.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton2.Cfg01_ControlEnlace = Camarero_Obligatorio5
        SearchButton2.Cfg02_TablaSQL = "Camareros"
        SearchButton2.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton3.Cfg01_ControlEnlace = Camarero_Obligatorio6
        SearchButton3.Cfg02_TablaSQL = "Camareros"
        SearchButton3.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton4.Cfg01_ControlEnlace = Camarero_Obligatorio7
        SearchButton4.Cfg02_TablaSQL = "Camareros"
        SearchButton4.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton5.Cfg01_ControlEnlace = Camarero_Obligatorio8
        SearchButton5.Cfg02_TablaSQL = "Camareros"
        SearchButton5.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton6.Cfg01_ControlEnlace = Camarero_Obligatorio9
        SearchButton6.Cfg02_TablaSQL = "Camareros"
        SearchButton6.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' Labels for the nine waiter fields read Camareros by Codigo and show Nombre, mirroring
        ' the search buttons above. AssociatedLabel9 goes with Camarero_Obligatorio1, and
        ' AssociatedLabel5 goes with Camarero_Obligatorio9.
        AssociatedLabel9.Cfg01_ControlEnlace = Camarero_Obligatorio1
        AssociatedLabel9.cfg02_TablaLectura = "Camareros"
        AssociatedLabel9.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel9.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel8.Cfg01_ControlEnlace = Camarero_Obligatorio2
        AssociatedLabel8.cfg02_TablaLectura = "Camareros"
        AssociatedLabel8.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel8.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel7.Cfg01_ControlEnlace = Camarero_Obligatorio3
        AssociatedLabel7.cfg02_TablaLectura = "Camareros"
        AssociatedLabel7.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel7.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel6.Cfg01_ControlEnlace = Camarero_Obligatorio4
        AssociatedLabel6.cfg02_TablaLectura = "Camareros"
        AssociatedLabel6.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel6.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel1.Cfg01_ControlEnlace = Camarero_Obligatorio5
        AssociatedLabel1.cfg02_TablaLectura = "Camareros"
        AssociatedLabel1.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel1.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel2.Cfg01_ControlEnlace = Camarero_Obligatorio6
        AssociatedLabel2.cfg02_TablaLectura = "Camareros"
        AssociatedLabel2.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel2.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel3.Cfg01_ControlEnlace = Camarero_Obligatorio7
        AssociatedLabel3.cfg02_TablaLectura = "Camareros"
        AssociatedLabel3.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel3.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel4.Cfg01_ControlEnlace = Camarero_Obligatorio8
        AssociatedLabel4.cfg02_TablaLectura = "Camareros"
        AssociatedLabel4.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel4.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel5.Cfg01_ControlEnlace = Camarero_Obligatorio9
        AssociatedLabel5.cfg02_TablaLectura = "Camareros"
        AssociatedLabel5.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel5.cfg04_ColumnaMostrar = "Nombre"

        ' SeatCountLimit is searched in Perfiles_Terminal and TableCountLimit in Impresoras, and
        ' their labels below use the same tables. The lookup table, not the control name, decides
        ' what kind of code each field holds.
        SearchButton10.Cfg01_ControlEnlace = SeatCountLimit
        SearchButton10.Cfg02_TablaSQL = "Perfiles_Terminal"
        SearchButton10.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton11.Cfg01_ControlEnlace = TableCountLimit
        SearchButton11.Cfg02_TablaSQL = "Impresoras"
        SearchButton11.Cfg03_ColumnasSQL = "Codigo,Nombre"

        SearchButton12.Cfg01_ControlEnlace = Grupo_Impresora_Comprobante_TicBarra
        SearchButton12.Cfg02_TablaSQL = "Impresoras"
        SearchButton12.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' RoomCountLimit and Grupo_Salon2 to 5 form five salon fields over Salones. SearchButton15
        ' and 14, and SearchButton17 and 16, are crossed relative to the field numbers.
        SearchButton13.Cfg01_ControlEnlace = RoomCountLimit
        SearchButton13.Cfg02_TablaSQL = "Salones"
        SearchButton13.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton15.Cfg01_ControlEnlace = Grupo_Salon2
        SearchButton15.Cfg02_TablaSQL = "Salones"
        SearchButton15.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton14.Cfg01_ControlEnlace = Grupo_Salon3
        SearchButton14.Cfg02_TablaSQL = "Salones"
        SearchButton14.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton17.Cfg01_ControlEnlace = Grupo_Salon4
        SearchButton17.Cfg02_TablaSQL = "Salones"
        SearchButton17.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        SearchButton16.Cfg01_ControlEnlace = Grupo_Salon5
        SearchButton16.Cfg02_TablaSQL = "Salones"
        SearchButton16.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' Each label here repeats the table of the search button on the same control, with Codigo
        ' as key and Descripcion or Nombre as the shown column. A table change on one side needs
        ' the matching change on the other.
        AssociatedLabel10.Cfg01_ControlEnlace = SeatCountLimit
        AssociatedLabel10.cfg02_TablaLectura = "Perfiles_Terminal"
        AssociatedLabel10.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel10.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel11.Cfg01_ControlEnlace = TableCountLimit
        AssociatedLabel11.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel11.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel11.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel12.Cfg01_ControlEnlace = Grupo_Impresora_Comprobante_TicBarra
        AssociatedLabel12.cfg02_TablaLectura = "Impresoras"
        AssociatedLabel12.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel12.cfg04_ColumnaMostrar = "Nombre"

        AssociatedLabel13.Cfg01_ControlEnlace = RoomCountLimit
        AssociatedLabel13.cfg02_TablaLectura = "Salones"
        AssociatedLabel13.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel13.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel15.Cfg01_ControlEnlace = Grupo_Salon2
        AssociatedLabel15.cfg02_TablaLectura = "Salones"
        AssociatedLabel15.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel15.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel14.Cfg01_ControlEnlace = Grupo_Salon3
        AssociatedLabel14.cfg02_TablaLectura = "Salones"
        AssociatedLabel14.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel14.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel17.Cfg01_ControlEnlace = Grupo_Salon4
        AssociatedLabel17.cfg02_TablaLectura = "Salones"
        AssociatedLabel17.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel17.cfg04_ColumnaMostrar = "Descripcion"

        AssociatedLabel16.Cfg01_ControlEnlace = Grupo_Salon5
        AssociatedLabel16.cfg02_TablaLectura = "Salones"
        AssociatedLabel16.cfg03_ColumnaLectura = "Codigo"
        AssociatedLabel16.cfg04_ColumnaMostrar = "Descripcion"


        'Grid Grupos
        Dim dul As Infragistics.Win.UltraWinGrid.UltraGridBand = ProductGrid.DisplayLayout.Bands(0)

        ' Every column of band 0 is hidden first, so only the three shown again below appear,
        ' whatever columns the bound data brings. Terminal, which RegisterControlRestrictions
        ' registers on this grid, stays hidden.
        For col = 0 To dul.Columns.Count - 1
            dul.Columns(col).Hidden = True
        Next

        dul.Columns("CodGrupoTrabajo").Hidden = False
        dul.Columns("Descripcion").Hidden = False
        dul.Columns("Grupo_Activo").Hidden = False

        ' The code column caption goes through PrimeraEnMayusculas, while the other two take
        ' Traduc's text as returned.
        dul.Columns("CodGrupoTrabajo").Header.Caption = PrimeraEnMayusculas(Traduc(3410))
        dul.Columns("Descripcion").Header.Caption = Traduc(3794)
        dul.Columns("Grupo_Activo").Header.Caption = Traduc(4676)

        ' VisiblePosition, not the order of these lines, sets the on-screen order: code first,
        ' then Grupo_Activo, then Descripcion.
        dul.Columns("CodGrupoTrabajo").Header.VisiblePosition = 0
        dul.Columns("Grupo_Activo").Header.VisiblePosition = 1
        dul.Columns("Descripcion").Header.VisiblePosition = 2

        dul.Columns("CodGrupoTrabajo").Width = 50
        dul.Columns("Descripcion").Width = 120
        dul.Columns("Grupo_Activo").Width = 50


        ' Setting dul to Nothing only clears the local reference; the band stays with the grid,
        ' and dul is reused for GridFP below.
        dul = Nothing
        ' SingleBand shows only the top band, so any child bands in the bound data are not
        ' displayed.
        ProductGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand


        'Grid Formas de pago
        dul = GridFP.DisplayLayout.Bands(0)
        ' GridFP may lack a Descripcion column, so it is added here before the lines below address
        ' it by key.
        If dul.Columns.Exists("Descripcion") = False Then
            dul.Columns.Add("Descripcion")

        End If
        dul = Nothing

        ' ul points at the same band dul did, now with Descripcion present, so the hide-all loop
        ' also covers the added column.
        Dim ul As Infragistics.Win.UltraWinGrid.UltraGridBand = GridFP.DisplayLayout.Bands(0)

        For col = 0 To ul.Columns.Count - 1
            ul.Columns(col).Hidden = True
        Next

        ' Only FormaDePago and Descripcion stay visible. Terminal, CodGrupoTrabajo and Linea,
        ' which RegisterControlRestrictions registers on this grid, remain hidden by the loop
        ' above.
        ul.Columns("FormaDePago").Hidden = False

        ul.Columns("Descripcion").Hidden = False

        ul.Columns("FormaDePago").Header.Caption = Traduc(1520) 'Codigo
        ul.Columns("Descripcion").Header.Caption = Traduc(3794) 'Descripcion

        ul.Columns("FormaDePago").Header.VisiblePosition = 0
        ' Position 2, with nothing visible at position 1, still leaves Descripcion to the right of
        ' FormaDePago.
        ul.Columns("Descripcion").Header.VisiblePosition = 2
        ul.Columns("FormaDePago").Width = 70
        ul.Columns("Descripcion").Width = 200

        ul = Nothing

        GridFP.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand


        ' As with GridFP, PaymentGrid2 gets a Descripcion column if it is missing, so butch below
        ' can address it by key.
        dul = PaymentGrid2.DisplayLayout.Bands(0)
        If dul.Columns.Exists("Descripcion") = False Then dul.Columns.Add("Descripcion")
        dul = Nothing

        Dim butch = PaymentGrid2.DisplayLayout.Bands(0)

        For col = 0 To butch.Columns.Count - 1

            butch.Columns(col).Hidden = True

        Next

        ' PaymentGrid2 shows the CodPerfilSugerencias code and its Descripcion; every other column
        ' stays hidden.
        butch.Columns("CodPerfilSugerencias").Hidden = False

        butch.Columns("Descripcion").Hidden = False

        ' This caption is a fixed string, unlike the Traduc lookups used elsewhere in this method.
        butch.Columns("CodPerfilSugerencias").Header.Caption = "Perfil"
        butch.Columns("Descripcion").Header.Caption = Traduc(3794) 'Descripcion

        butch.Columns("CodPerfilSugerencias").Header.VisiblePosition = 0
        butch.Columns("Descripcion").Header.VisiblePosition = 2

        butch.Columns("CodPerfilSugerencias").Width = 70
        butch.Columns("Descripcion").Width = 200


        butch = Nothing

        PaymentGrid2.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand

    End Sub


    ''' <summary>
    ''' Plain controls are registered with x through Add(control, type, value, restriction), and
    ''' grids through AddGrid followed by one AddGridR per column. Decimal literals such as 50000D
    ''' and 1D are passed for numeric fields, False for flags, and Nothing where no value is given.
    ''' </summary>
    Private Sub RegisterControlRestrictions(x As CapaUtil.zClsFoco)

        ' restric turns the FormaDePago column of GridFP into a search column over FormasDePago.
        ' It searches by Codigo and, through the GridInfo settings, reads Descripcion into the
        ' grid's Descripcion column.
        Dim restric As New CapaUtil.zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        restric.ColumnaBotonBusqueda = True
        restric.SQL_Tabla = "FormasDePago"
        restric.SQL_Columnas = "Codigo,Descripcion"
        restric.GridInfo_Tabla = "FormasDePago"
        restric.GridInfo_Buscar = "Codigo"
        restric.GridInfo_Mostrar = "Descripcion"
        restric.GridInfo_ColumnaDestino = "Descripcion"

        ' restricSugerencia is built with no type and only sets ColumnaEditable to False. One
        ' instance is passed for the Descripcion column of both GridFP and PaymentGrid2, which is
        ' the column the search restrictions name as their destination.
        Dim restricSugerencia As New CapaUtil.zClsRestriccion()
        restricSugerencia.ColumnaEditable = False

        x.Add(Terminal, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Escucha, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Puerto_Escucha is passed 50000D and MaxGuestCount 55000D, both Decimal literals.
        x.Add(Puerto_Escucha, CapaUtil.zModTipos.TipoRes.Ninguna, 50000D, Nothing)
        x.Add(MaxGuestCount, CapaUtil.zModTipos.TipoRes.Ninguna, 55000D, Nothing)
        x.Add(Activar_Modo_Demo, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Each of the nine handset slots registers IP_Handy, then Grupo_Obligatorio with 1D, then
        ' Camarero_Obligatorio, in that order per slot.
        x.Add(Grupo_Obligatorio1, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio1, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio2, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio3, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio4, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio5, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy6, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio6, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio6, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy7, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio7, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio7, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy8, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio8, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio8, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(IP_Handy9, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.Add(Grupo_Obligatorio9, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Nothing)
        x.Add(Camarero_Obligatorio9, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)

        ' restricImpresoras and Grupo_SalonR are both search-button restrictions with
        ' MostrarMoneda set to False. Each single instance is passed to several controls below, so
        ' give a control its own instance if it needs different settings.
        Dim restricImpresoras As New CapaUtil.zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        restricImpresoras.MostrarMoneda = False

        Dim Grupo_SalonR As New CapaUtil.zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        Grupo_SalonR.MostrarMoneda = False

        ' ProductGrid allows deleting and editing rows but not adding them, while GridFP and
        ' PaymentGrid2 below allow all three.
        Dim resGrupos As New CapaUtil.zClsRestriccion(zModTipos.TipoRes.GridEditable)
        resGrupos.GridPermitirBorrarLineas = True
        resGrupos.GridPermitirModificarLineas = True
        resGrupos.GridPermitirNuevasLineas = False

        x.AddGrid(ProductGrid, CapaUtil.zModTipos.TipoRes.GridEditable, resGrupos)
        x.AddGridR(ProductGrid, "Terminal", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' CodGrupoTrabajo is the only grid column registered with TipoRes.Unidades. Descripcion is
        ' passed an empty string and Grupo_Activo is passed True.
        x.AddGridR(ProductGrid, "CodGrupoTrabajo", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        x.AddGridR(ProductGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna, "", Nothing)
        x.AddGridR(ProductGrid, "Grupo_Activo", CapaUtil.zModTipos.TipoRes.Ninguna, True, Nothing)

        x.Add(RoomCountLimit, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Grupo_SalonR)

        x.Add(Grupo_Salon2, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Grupo_SalonR)
        x.Add(Grupo_Salon3, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Grupo_SalonR)

        x.Add(Grupo_Salon4, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Grupo_SalonR)
        x.Add(Grupo_Salon5, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Grupo_SalonR)

        ' SeatCountLimit, whose lookup is Perfiles_Terminal, receives the same Grupo_SalonR
        ' instance as the salon fields, along with 1D.
        x.Add(SeatCountLimit, CapaUtil.zModTipos.TipoRes.Ninguna, 1D, Grupo_SalonR)
        x.Add(PrinterOption, CapaUtil.zModTipos.TipoRes.Ninguna, 0, Nothing)
        x.Add(AllowEmployeeChangeCheck, CapaUtil.zModTipos.TipoRes.Ninguna, 0, Nothing)
        ' TableCountLimit and Grupo_Impresora_Comprobante_TicBarra, the two fields looked up in
        ' Impresoras, share restricImpresoras and pass the Integer 0.
        x.Add(TableCountLimit, CapaUtil.zModTipos.TipoRes.Ninguna, 0, restricImpresoras)
        x.Add(Grupo_Impresora_Comprobante_TicBarra, CapaUtil.zModTipos.TipoRes.Ninguna, 0, restricImpresoras)
        x.Add(ReceiptModeOption, CapaUtil.zModTipos.TipoRes.Ninguna, 0, Nothing)

        ' The flag fields from here down to Grupo_Peticion_Cambio are registered with False and no
        ' restriction.
        x.Add(Grupo_Peticion_Comensales, CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)
        x.Add(Grupo_Obligatorio_EntrarComensales, CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)
        x.Add(Grupo_Aplicar_Hora_Feliz, CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)

        x.Add(AutoFastFoodEnabled, CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)
        x.Add(Grupo_Edicion_Aut_FastFood, CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)

        x.Add(Grupo_No_Permitir_Cambio_Empleado_Por_OperacionCheckBox, CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)

        x.Add(AllowSplitBillCheckBox, CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)
        x.Add(Grupo_Peticion_Cambio, CapaUtil.zModTipos.TipoRes.Ninguna, False, Nothing)


        ' Utilizar_FormasDePago_DelTpv is passed Nothing rather than False, unlike the flags
        ' above.
        x.Add(Utilizar_FormasDePago_DelTpv, CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)


        Dim resFormasPago As New CapaUtil.zClsRestriccion(zModTipos.TipoRes.GridEditable)
        resFormasPago.GridPermitirBorrarLineas = True
        resFormasPago.GridPermitirModificarLineas = True
        resFormasPago.GridPermitirNuevasLineas = True


        ' GridFP registers Terminal, CodGrupoTrabajo and Linea without restriction; these are
        ' columns InitializeControls leaves hidden.
        x.AddGrid(GridFP, CapaUtil.zModTipos.TipoRes.GridEditable, resFormasPago)
        x.AddGridR(GridFP, "Terminal", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(GridFP, "CodGrupoTrabajo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(GridFP, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' FormaDePago takes the FormasDePago search restriction, and Descripcion takes the
        ' non-editable one.
        x.AddGridR(GridFP, "FormaDePago", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, restric)
        x.AddGridR(GridFP, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, restricSugerencia)

        ' restric2 mirrors restric but searches Sugerencias, filling the Descripcion column of
        ' PaymentGrid2 from that table.
        Dim restric2 As New CapaUtil.zClsRestriccion(zModTipos.TipoRes.ColumnaBotonBusqueda)
        restric2.ColumnaBotonBusqueda = True
        restric2.SQL_Tabla = "Sugerencias"
        restric2.SQL_Columnas = "Codigo,Descripcion"
        restric2.GridInfo_Tabla = "Sugerencias"
        restric2.GridInfo_Buscar = "Codigo"
        restric2.GridInfo_Mostrar = "Descripcion"
        restric2.GridInfo_ColumnaDestino = "Descripcion"

        Dim resPerfilesSugerencias As New CapaUtil.zClsRestriccion(zModTipos.TipoRes.GridEditable)
        resPerfilesSugerencias.GridPermitirBorrarLineas = True
        resPerfilesSugerencias.GridPermitirModificarLineas = True
        resPerfilesSugerencias.GridPermitirNuevasLineas = True

        ' PaymentGrid2 is registered with the same column pattern as GridFP, but its code column
        ' is CodPerfilSugerencias and its search uses restric2.
        x.AddGrid(PaymentGrid2, CapaUtil.zModTipos.TipoRes.GridEditable, resPerfilesSugerencias)
        x.AddGridR(PaymentGrid2, "Terminal", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(PaymentGrid2, "CodGrupoTrabajo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(PaymentGrid2, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        x.AddGridR(PaymentGrid2, "CodPerfilSugerencias", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, restric2)
        x.AddGridR(PaymentGrid2, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, restricSugerencia)

    End Sub

#End Region

End Class
