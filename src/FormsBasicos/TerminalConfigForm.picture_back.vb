' Sets up the terminal configuration form's lookup controls and its shifts grid when the base form
' raises its control-configuration event. Each editor is tied to up to three helpers. A search
' button gets a table, a column list and sometimes a WHERE filter. A label reads one column of
' that table by the editor's value and shows another column. A maintenance button gets the form
' type it should open. The method only assigns settings and loads no data, so these values must be
' in place before the helpers are used.
Imports Traducs.Traducs

Partial Public Class TerminalConfigForm
    Inherits CapaUtil.zFormBase


    ''' <summary>
    ''' Runs whenever zFormBase raises cfg_ConfigurarControles. It is grouped into search buttons,
    ''' then labels, then maintenance buttons, and ends with the grid layout. Because every search
    ''' button, label and maintenance button is set separately, renaming a table or column means
    ''' changing each block that repeats it.
    ''' </summary>
    Private Sub ConfigureLookupsAndGrid() Handles Me.cfg_ConfigurarControles

        ''CARGA CONTROLES
        CodigoBuscar.Cfg01_ControlEnlace = Codigo
        ' The terminal's own code editor searches the Terminales table itself, showing Codigo and
        ' Descripcion, with no filter.
        CodigoBuscar.Cfg02_TablaSQL = "Terminales"
        CodigoBuscar.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The two series editors are set up the same way: identical table, columns and filter.
        ' Only the editor each helper points at differs.
        Series1SearchButton.Cfg01_ControlEnlace = Series1Editor
        Series1SearchButton.Cfg02_TablaSQL = "SeriesTpv"
        Series1SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' The filter is raw SQL text. Serie_Inactiva is compared with the string 'False', so this
        ' lists only rows whose stored value matches that text exactly.
        Series1SearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        ' Series labels look the editor's value up in the Serie column, not Codigo as the printer
        ' and payment labels do, and display Descripcion.
        Series1Label.Cfg01_ControlEnlace = Series1Editor
        Series1Label.cfg02_TablaLectura = "SeriesTpv"
        Series1Label.cfg03_ColumnaLectura = "Serie"
        Series1Label.cfg04_ColumnaMostrar = "Descripcion"

        ' The series maintenance buttons open SeriesTpvForm for the series in the linked editor.
        Series1MtoButton.Cfg01_ControlEnlace = Series1Editor
        Series1MtoButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        Series2SearchButton.Cfg01_ControlEnlace = Series2Editor
        Series2SearchButton.Cfg02_TablaSQL = "SeriesTpv"
        Series2SearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        Series2SearchButton.Cfg04_WhereSQL = "Tipo_Documento=0 AND Serie_Inactiva = 'False'"

        Series2Label.Cfg01_ControlEnlace = Series2Editor
        Series2Label.cfg02_TablaLectura = "SeriesTpv"
        Series2Label.cfg03_ColumnaLectura = "Serie"
        Series2Label.cfg04_ColumnaMostrar = "Descripcion"

        Series2MtoButton.Cfg01_ControlEnlace = Series2Editor
        Series2MtoButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        RectifyingSeriesSearchButton.Cfg01_ControlEnlace = RectifyingSeriesEditor
        RectifyingSeriesSearchButton.Cfg02_TablaSQL = "SeriesTpv"
        RectifyingSeriesSearchButton.Cfg03_ColumnasSQL = "Serie,Descripcion"
        ' The rectifying-series search uses the same table and columns as the two series lookups
        ' above. Only the Tipo_Documento value differs, 1 instead of 0, so it lists a separate set
        ' of series.
        RectifyingSeriesSearchButton.Cfg04_WhereSQL = "Tipo_Documento=1 AND Serie_Inactiva = 'False'"

        LblSerieRectificativa.Cfg01_ControlEnlace = RectifyingSeriesEditor
        LblSerieRectificativa.cfg02_TablaLectura = "SeriesTpv"
        LblSerieRectificativa.cfg03_ColumnaLectura = "Serie"
        LblSerieRectificativa.cfg04_ColumnaMostrar = "Descripcion"

        RectifyingSeriesMtoButton.Cfg01_ControlEnlace = RectifyingSeriesEditor
        RectifyingSeriesMtoButton.Cfg02_FormMto = GetType(SeriesTpvForm)

        ' Each printer lookup reads Codigo and Nombre from Impresoras. The editor a button is
        ' linked to is set explicitly and does not always match the button's name. This one is
        ' tied to TicketCopiesEditor and the next to ReceiptCopiesEditor, so go by
        ' Cfg01_ControlEnlace when tracing which field a button fills.
        ReceiptLookupButton.Cfg01_ControlEnlace = TicketCopiesEditor
        ReceiptLookupButton.Cfg02_TablaSQL = "Impresoras"
        ReceiptLookupButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        TicketLookupButton.Cfg01_ControlEnlace = ReceiptCopiesEditor
        TicketLookupButton.Cfg02_TablaSQL = "Impresoras"
        TicketLookupButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' DesignLookupButton fills NumberingEditor, and NumberingLookupButton fills
        ' RepeatMaxEditor. The same crossed pairing is used for their labels and maintenance
        ' buttons below, so all three helpers of an editor stay consistent.
        DesignLookupButton.Cfg01_ControlEnlace = NumberingEditor
        DesignLookupButton.Cfg02_TablaSQL = "Impresoras"
        DesignLookupButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        NumberingLookupButton.Cfg01_ControlEnlace = RepeatMaxEditor
        NumberingLookupButton.Cfg02_TablaSQL = "Impresoras"
        NumberingLookupButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ExtraPrinterLookupButton.Cfg01_ControlEnlace = Impresora_Fra_Rectificativas
        ExtraPrinterLookupButton.Cfg02_TablaSQL = "Impresoras"
        ExtraPrinterLookupButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        PrintersLookupButton.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        PrintersLookupButton.Cfg02_TablaSQL = "Impresoras"
        PrintersLookupButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' The payment-method rows are numbered in reverse: Row9 fills Forma_Pago1, and so on down
        ' to Row0, which fills Forma_Pago10. The labels and maintenance buttons below follow the
        ' same mapping.
        Row9SearchButton.Cfg01_ControlEnlace = Forma_Pago1
        Row9SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row9SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row8SearchButton.Cfg01_ControlEnlace = Forma_Pago2
        Row8SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row8SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row7SearchButton.Cfg01_ControlEnlace = Forma_Pago3
        Row7SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row7SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row6SearchButton.Cfg01_ControlEnlace = Forma_Pago4
        Row6SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row6SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row5SearchButton.Cfg01_ControlEnlace = Forma_Pago5
        Row5SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row5SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row4SearchButton.Cfg01_ControlEnlace = Forma_Pago6
        Row4SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row4SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row3SearchButton.Cfg01_ControlEnlace = Forma_Pago7
        Row3SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row3SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row2SearchButton.Cfg01_ControlEnlace = Forma_Pago8
        Row2SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row2SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row1SearchButton.Cfg01_ControlEnlace = Forma_Pago9
        Row1SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row1SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        Row0SearchButton.Cfg01_ControlEnlace = Forma_Pago10
        Row0SearchButton.Cfg02_TablaSQL = "FormasDePago"
        Row0SearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ' The drawer, reports and display printer editors use the same Impresoras lookup as the
        ' printer editors above.
        DrawerSearchButton.Cfg01_ControlEnlace = Impresora_Cajon
        DrawerSearchButton.Cfg02_TablaSQL = "Impresoras"
        DrawerSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ReportsSearchButton.Cfg01_ControlEnlace = Impresora_Informes
        ReportsSearchButton.Cfg02_TablaSQL = "Impresoras"
        ReportsSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        DisplaySearchButton.Cfg01_ControlEnlace = Impresora_Display
        DisplaySearchButton.Cfg02_TablaSQL = "Impresoras"
        DisplaySearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' The default waiter editor searches the Camareros table by Codigo and Nombre.
        WaiterSearchButton.Cfg01_ControlEnlace = Camarero_Defecto
        WaiterSearchButton.Cfg02_TablaSQL = "Camareros"
        WaiterSearchButton.Cfg03_ColumnasSQL = "Codigo,Nombre"

        ' The default MaxiPantalla editor searches MaxiPantalla_Cabecera and shows Codigo and
        ' Descripcion.
        MaxiScreenSearchButton.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        MaxiScreenSearchButton.Cfg02_TablaSQL = "MaxiPantalla_Cabecera"
        MaxiScreenSearchButton.Cfg03_ColumnasSQL = "Codigo,Descripcion"

        ''CARGA LABELS
        ReceiptLabel.Cfg01_ControlEnlace = TicketCopiesEditor
        ' Every label is tied to the same editor as the search button for the same table. The
        ' label resolves the code in that editor through cfg03_ColumnaLectura and shows
        ' cfg04_ColumnaMostrar. For example, a code in TicketCopiesEditor is matched against
        ' Impresoras.Codigo, and that row's Nombre is displayed.
        ReceiptLabel.cfg02_TablaLectura = "Impresoras"
        ReceiptLabel.cfg03_ColumnaLectura = "Codigo"
        ReceiptLabel.cfg04_ColumnaMostrar = "Nombre"

        TicketLabel.Cfg01_ControlEnlace = ReceiptCopiesEditor
        TicketLabel.cfg02_TablaLectura = "Impresoras"
        TicketLabel.cfg03_ColumnaLectura = "Codigo"
        TicketLabel.cfg04_ColumnaMostrar = "Nombre"

        DesignLabel.Cfg01_ControlEnlace = NumberingEditor
        DesignLabel.cfg02_TablaLectura = "Impresoras"
        DesignLabel.cfg03_ColumnaLectura = "Codigo"
        DesignLabel.cfg04_ColumnaMostrar = "Nombre"

        NumberingLabel.Cfg01_ControlEnlace = RepeatMaxEditor
        NumberingLabel.cfg02_TablaLectura = "Impresoras"
        NumberingLabel.cfg03_ColumnaLectura = "Codigo"
        NumberingLabel.cfg04_ColumnaMostrar = "Nombre"

        ExtraPrinterLabel.Cfg01_ControlEnlace = Impresora_Fra_Rectificativas
        ExtraPrinterLabel.cfg02_TablaLectura = "Impresoras"
        ExtraPrinterLabel.cfg03_ColumnaLectura = "Codigo"
        ExtraPrinterLabel.cfg04_ColumnaMostrar = "Nombre"

        PrintersLabel.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        PrintersLabel.cfg02_TablaLectura = "Impresoras"
        PrintersLabel.cfg03_ColumnaLectura = "Codigo"
        PrintersLabel.cfg04_ColumnaMostrar = "Nombre"

        ' Payment labels show Descripcion from FormasDePago, where the printer labels show Nombre.
        Row9Label.Cfg01_ControlEnlace = Forma_Pago1
        Row9Label.cfg02_TablaLectura = "FormasDePago"
        Row9Label.cfg03_ColumnaLectura = "Codigo"
        Row9Label.cfg04_ColumnaMostrar = "Descripcion"

        Row8Label.Cfg01_ControlEnlace = Forma_Pago2
        Row8Label.cfg02_TablaLectura = "FormasDePago"
        Row8Label.cfg03_ColumnaLectura = "Codigo"
        Row8Label.cfg04_ColumnaMostrar = "Descripcion"

        Row7Label.Cfg01_ControlEnlace = Forma_Pago3
        Row7Label.cfg02_TablaLectura = "FormasDePago"
        Row7Label.cfg03_ColumnaLectura = "Codigo"
        Row7Label.cfg04_ColumnaMostrar = "Descripcion"

        Row6Label.Cfg01_ControlEnlace = Forma_Pago4
        Row6Label.cfg02_TablaLectura = "FormasDePago"
        Row6Label.cfg03_ColumnaLectura = "Codigo"
        Row6Label.cfg04_ColumnaMostrar = "Descripcion"

        Row5Label.Cfg01_ControlEnlace = Forma_Pago5
        Row5Label.cfg02_TablaLectura = "FormasDePago"
        Row5Label.cfg03_ColumnaLectura = "Codigo"
        Row5Label.cfg04_ColumnaMostrar = "Descripcion"

        Row4Label.Cfg01_ControlEnlace = Forma_Pago6
        Row4Label.cfg02_TablaLectura = "FormasDePago"
        Row4Label.cfg03_ColumnaLectura = "Codigo"
        Row4Label.cfg04_ColumnaMostrar = "Descripcion"

        Row3Label.Cfg01_ControlEnlace = Forma_Pago7
        Row3Label.cfg02_TablaLectura = "FormasDePago"
        Row3Label.cfg03_ColumnaLectura = "Codigo"
        Row3Label.cfg04_ColumnaMostrar = "Descripcion"

        Row2Label.Cfg01_ControlEnlace = Forma_Pago8
        Row2Label.cfg02_TablaLectura = "FormasDePago"
        Row2Label.cfg03_ColumnaLectura = "Codigo"
        Row2Label.cfg04_ColumnaMostrar = "Descripcion"

        Row1Label.Cfg01_ControlEnlace = Forma_Pago9
        Row1Label.cfg02_TablaLectura = "FormasDePago"
        Row1Label.cfg03_ColumnaLectura = "Codigo"
        Row1Label.cfg04_ColumnaMostrar = "Descripcion"

        Row0Label.Cfg01_ControlEnlace = Forma_Pago10
        Row0Label.cfg02_TablaLectura = "FormasDePago"
        Row0Label.cfg03_ColumnaLectura = "Codigo"
        Row0Label.cfg04_ColumnaMostrar = "Descripcion"

        ' The drawer label is named ZlbCajon, unlike its neighbours, but it is configured the same
        ' way as the other printer labels.
        ZlbCajon.Cfg01_ControlEnlace = Impresora_Cajon
        ZlbCajon.cfg02_TablaLectura = "Impresoras"
        ZlbCajon.cfg03_ColumnaLectura = "Codigo"
        ZlbCajon.cfg04_ColumnaMostrar = "Nombre"

        ReportsLabel.Cfg01_ControlEnlace = Impresora_Informes
        ReportsLabel.cfg02_TablaLectura = "Impresoras"
        ReportsLabel.cfg03_ColumnaLectura = "Codigo"
        ReportsLabel.cfg04_ColumnaMostrar = "Nombre"

        DisplayLabel.Cfg01_ControlEnlace = Impresora_Display
        DisplayLabel.cfg02_TablaLectura = "Impresoras"
        DisplayLabel.cfg03_ColumnaLectura = "Codigo"
        DisplayLabel.cfg04_ColumnaMostrar = "Nombre"

        WaiterLabel.Cfg01_ControlEnlace = Camarero_Defecto
        WaiterLabel.cfg02_TablaLectura = "Camareros"
        WaiterLabel.cfg03_ColumnaLectura = "Codigo"
        WaiterLabel.cfg04_ColumnaMostrar = "Nombre"

        ' The MaxiPantalla label reads Codigo and shows Descripcion, matching the columns of its
        ' search button.
        MaxiScreenLabel.Cfg01_ControlEnlace = MaxiPantalla_Defecto
        MaxiScreenLabel.cfg02_TablaLectura = "MaxiPantalla_Cabecera"
        MaxiScreenLabel.cfg03_ColumnaLectura = "Codigo"
        MaxiScreenLabel.cfg04_ColumnaMostrar = "Descripcion"

        ''CARGA BOTONES
        ReceiptMaintenanceButton.Cfg01_ControlEnlace = TicketCopiesEditor
        ' All printer-code editors, including drawer, reports and display below, use PrinterForm
        ' as their maintenance form.
        ReceiptMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        TicketMaintenanceButton.Cfg01_ControlEnlace = ReceiptCopiesEditor
        TicketMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        DesignMaintenanceButton.Cfg01_ControlEnlace = NumberingEditor
        DesignMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        NumberingMaintenanceButton.Cfg01_ControlEnlace = RepeatMaxEditor
        NumberingMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        ExtraPrinterMaintenanceButton.Cfg01_ControlEnlace = Impresora_Fra_Rectificativas
        ExtraPrinterMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        PrintersMaintenanceButton.Cfg01_ControlEnlace = Impresora_Comprobante_Tic_Aparc
        PrintersMaintenanceButton.Cfg02_FormMto = GetType(PrinterForm)

        ' Each payment-method maintenance button opens FormasDePagoForm for its own Forma_Pago
        ' editor, using the reversed row numbering above.
        Row9MtoButton.Cfg01_ControlEnlace = Forma_Pago1
        Row9MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row8MtoButton.Cfg01_ControlEnlace = Forma_Pago2
        Row8MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row7MtoButton.Cfg01_ControlEnlace = Forma_Pago3
        Row7MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row6MtoButton.Cfg01_ControlEnlace = Forma_Pago4
        Row6MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row5MtoButton.Cfg01_ControlEnlace = Forma_Pago5
        Row5MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row4MtoButton.Cfg01_ControlEnlace = Forma_Pago6
        Row4MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row3MtoButton.Cfg01_ControlEnlace = Forma_Pago7
        Row3MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row2MtoButton.Cfg01_ControlEnlace = Forma_Pago8
        Row2MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row1MtoButton.Cfg01_ControlEnlace = Forma_Pago9
        Row1MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        Row0MtoButton.Cfg01_ControlEnlace = Forma_Pago10
        Row0MtoButton.Cfg02_FormMto = GetType(FormasDePagoForm)

        DrawerMtoButton.Cfg01_ControlEnlace = Impresora_Cajon
        DrawerMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        ReportsMtoButton.Cfg01_ControlEnlace = Impresora_Informes
        ReportsMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        DisplayMtoButton.Cfg01_ControlEnlace = Impresora_Display
        DisplayMtoButton.Cfg02_FormMto = GetType(PrinterForm)

        WaiterMtoButton.Cfg01_ControlEnlace = Camarero_Defecto
        ' The waiter maintenance button opens WaiterEditForm. This is the last maintenance button
        ' set up here.
        WaiterMtoButton.Cfg02_FormMto = GetType(WaiterEditForm)

        ' Band 0 is the shifts grid's top-level band. Turno, Tipo_Precio and Hora_Feliz are
        ' indexed directly, so they must already exist in that band when this runs. Only
        ' Descripcion is added here if missing.
        With ShiftsGrid.DisplayLayout.Bands(0)
            ' The existence check keeps a repeated run of this handler from adding a second
            ' Descripcion column.
            If Not .Columns.Exists("Descripcion") Then
                .Columns.Add("Descripcion")
            End If
            ' Hora_Feliz is hidden but still gets a caption below, so it reads correctly if it is
            ' ever shown again.
            .Columns("Hora_Feliz").Hidden = True
            ' This moves the added Descripcion column to visible position 3 among the band's
            ' headers.
            .Columns("Descripcion").Header.VisiblePosition = 3
            ' Captions come from Traduc by numeric key, so they follow whatever text Traduc
            ' returns for each key rather than fixed strings.
            .Columns("Turno").Header.Caption = Traduc(3755)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Tipo_Precio").Header.Caption = Traduc(3779)
            .Columns("Hora_Feliz").Header.Caption = Traduc(3780)
        End With

        ' ResizeAllColumns makes the grid resize its columns to fit the available width. This is
        ' applied after the captions and hidden column are set.
        ShiftsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

    End Sub


End Class
