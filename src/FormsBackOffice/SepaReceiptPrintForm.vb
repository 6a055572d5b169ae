' Lays out a two-band grid of SEPA remittance receipts and lets the user merge several selected
' receipts of one customer into grouped lines. When the form is shown, the header controls and
' every grid column are registered with FocusManager, and DisenyarGrid then sets visibility,
' widths, captions and column order for both bands. Band-0 rows are read back as rows of
' DsRemesasSEPA.Remesas_Lineas_SEPA through zClsGestorUltraGrid.CalculaDataRow. The GroupButton
' handler checks the selection, gets the replacement rows from ManualSepaDueDatesForm, deletes the
' originals, adds the new lines, and stores the originals as sub-lines in Remesas_SubLineas_SEPA
' under the last new line.
Imports CapaDatos_Comunicaciones
Imports CapaDatos.ControlFiscalHKA
Imports CapaUtil.zMsgBox.EstiloBasico
Imports Infragistics.Win.UltraWinGrid
Imports CapaUtil
Imports CapaRecursos
Imports CapaDatos_Gestion
Imports Traducs.Traducs
Imports System.Drawing.Printing
Imports System.Data.SqlClient

Partial Class SepaReceiptPrintForm

    ''' <summary>
    ''' Receives every control and grid-column registration made in the Shown handler; WithEvents
    ''' lets handlers in this class subscribe to its events with Handles clauses.
    ''' </summary>
    Private WithEvents FocusManager As CapaUtil.zClsFoco
    Private CurrentGridRow As Infragistics.Win.UltraWinGrid.UltraGridRow

    ''' <summary>
    ''' Runs when the form is first shown, so LinesGrid must already have data with two bands:
    ''' DisenyarGrid, called at the end, indexes Bands(1) and named columns directly and would throw
    ''' otherwise.
    ''' </summary>
    Private Sub SepaReceiptPrintForm_FormBaseLoadAfterPaint(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' One restriction object is shared by the Importe column of both bands; it carries the
        ' precise price type and has ColumnaEditable turned off.
        Dim importeRestriccion As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.PrecioCalculoPreciso)
        importeRestriccion.ColumnaEditable = False
        ' Passed with the grid-level registration below so that existing grid lines may be
        ' modified.
        Dim gridRestriccion As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.GridEditable)
        gridRestriccion.GridPermitirModificarLineas = True
        ' Lookup used only by the band-0 CP_Cliente column, searching the Poblaciones table and
        ' showing its Codigo and Poblacion columns.
        Dim cpRestriccion As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda)
        cpRestriccion.ColumnaBotonBusqueda = True
        cpRestriccion.SQL_Tabla = "Poblaciones"
        cpRestriccion.SQL_Columnas = "Codigo,Poblacion"

        ' The two date editors and both option sets are registered with no restriction type.
        FocusManager.Add(StartDateEditor, CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.Add(EndDateEditor, CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.Add(PrintedModeOptions, CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.Add(DateModeOptions, CapaUtil.zModTipos.TipoRes.Ninguna)

        ' The grid as a whole is registered as editable before any per-column rule is added.
        FocusManager.AddGrid(LinesGrid, CapaUtil.zModTipos.TipoRes.GridEditable, gridRestriccion)

        'Control de Grid de Detalle. 
        FocusManager.AddGridR(LinesGrid, "Apunte_Manual", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        ' The identifying receipt columns from Num_Serie to Nombre_Cliente are locked in band 0,
        ' so the user cannot change which invoice or customer a line refers to.
        FocusManager.AddGridR(LinesGrid, "Num_Serie", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(LinesGrid, "Num_Recibo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(LinesGrid, "Num_Factura", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(LinesGrid, "Fecha_Factura", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(LinesGrid, "Codigo_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(LinesGrid, "Nombre_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        ' Importe passes Ninguna as its type, but the restriction object attached to it carries
        ' ColumnaEditable set to False and the precise price format.
        FocusManager.AddGridR(LinesGrid, "Importe", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, importeRestriccion)
        FocusManager.AddGridR(LinesGrid, "Fecha_Vto", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        ' From Estado_Recibo onward the band-0 columns pass Ninguna rather than ColumnaNoEditable,
        ' unlike the locked identity columns above.
        FocusManager.AddGridR(LinesGrid, "Estado_Recibo", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Cta_IBAN", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Cta_Cliente", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Cta_IBAN_Anterior", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Cta_Cliente_Anterior", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Notificar_Cambio_Cta", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Nombre_Banco", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "BIC", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Notificar_Cambio_Banco", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Ref_Mandato", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Fecha_Mandato", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Notificar_Cambio_Mandato", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Concepto_Recibo", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Direccion_Cliente", CapaUtil.zModTipos.TipoRes.Ninguna)
        ' The only column with a search button; it uses cpRestriccion to look up postal codes in
        ' Poblaciones.
        FocusManager.AddGridR(LinesGrid, "CP_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaBotonBusqueda, Nothing, cpRestriccion)
        FocusManager.AddGridR(LinesGrid, "Poblacion_Cliente", CapaUtil.zModTipos.TipoRes.Ninguna)
        FocusManager.AddGridR(LinesGrid, "Codigo_Pais", CapaUtil.zModTipos.TipoRes.Ninguna)

        ' The overload with a leading 1 repeats the column list with every column set to
        ' ColumnaNoEditable. The list matches the columns that DisenyarGrid shows in band 1, which
        ' has no Apunte_Manual column.
        FocusManager.AddGridR(1, LinesGrid, "Num_Serie", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Num_Recibo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Num_Factura", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Fecha_Factura", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Codigo_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Nombre_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        ' Importe is marked ColumnaNoEditable here, yet it still gets the same shared restriction
        ' object as band 0.
        FocusManager.AddGridR(1, LinesGrid, "Importe", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable, Nothing, importeRestriccion)
        FocusManager.AddGridR(1, LinesGrid, "Fecha_Vto", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Estado_Recibo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Cta_IBAN", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Cta_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Cta_IBAN_Anterior", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Cta_Cliente_Anterior", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Notificar_Cambio_Cta", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Nombre_Banco", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "BIC", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Notificar_Cambio_Banco", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Ref_Mandato", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Fecha_Mandato", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Notificar_Cambio_Mandato", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)

        ' The address and country columns close the list; none of them gets the postal-code lookup
        ' in this band.
        FocusManager.AddGridR(1, LinesGrid, "Concepto_Recibo", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Direccion_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "CP_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Poblacion_Cliente", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)
        FocusManager.AddGridR(1, LinesGrid, "Codigo_Pais", CapaUtil.zModTipos.TipoRes.ColumnaNoEditable)

        ' Called once every control and column has been registered above.
        FocusManager.AsignarFiltrosEdicion(Me, Nothing, Nothing)
        ' Switches the registered controls into Edicion mode.
        FocusManager.AsignarModoEdicion(zModTipos.TipoModoMto.Edicion, True)

        ' Default choices for the two option sets, applied before the grid is laid out.
        DateModeOptions.CheckedIndex = 0
        PrintedModeOptions.CheckedIndex = 1

        ' Layout comes last in this handler, after every column restriction has been registered.
        DisenyarGrid()
    End Sub

    ''' <summary>
    ''' Called only from the Shown handler. The value list named Lista1 is added here, and both
    ''' bands reference columns by name, so each column used below must exist in the band's schema.
    ''' </summary>
    Private Sub DisenyarGrid()
        ' Free sizing lets each column be resized on its own without changing its neighbours.
        LinesGrid.DisplayLayout.Override.AllowColSizing = AllowColSizing.Free

        With LinesGrid.DisplayLayout
            ' Stored values 1 to 4 are the receipt states, each shown with its Spanish label. The
            ' same list object serves Estado_Recibo in both bands.
            .ValueLists.Add("Lista1")
            .ValueLists("Lista1").ValueListItems.Add(1, "Primer Recibo")
            .ValueLists("Lista1").ValueListItems.Add(2, "Recibo Recurrente")
            .ValueLists("Lista1").ValueListItems.Add(3, "Recibo Recurrente Migrado")
            .ValueLists("Lista1").ValueListItems.Add(4, "Último Recibo")
            ' The items define text only, so the picture part of DisplayTextAndPicture has nothing
            ' to draw.
            .ValueLists("Lista1").DisplayStyle = Infragistics.Win.ValueListDisplayStyle.DisplayTextAndPicture

            ' The value list is attached only when the column exists. DropDownValidate limits what
            ' the cell accepts to the entries of the list.
            If .Bands(0).Columns.Exists("Estado_Recibo") Then
                .Bands(0).Columns("Estado_Recibo").ValueList = .ValueLists("Lista1")
                .Bands(0).Columns("Estado_Recibo").Style = ColumnStyle.DropDownValidate
            End If
            ' The same binding is done for the child band, so both levels show the state labels
            ' instead of the raw numbers.
            If .Bands(1).Columns.Exists("Estado_Recibo") Then
                .Bands(1).Columns("Estado_Recibo").ValueList = .ValueLists("Lista1")
                .Bands(1).Columns("Estado_Recibo").Style = ColumnStyle.DropDownValidate
            End If


        End With

        ' Band 0 holds the remittance lines, which are the rows that the group handler reads and
        ' deletes.
        With LinesGrid.DisplayLayout.Bands(0)
            Dim columnIndex As Integer

            ' Every column is hidden first and then only the named ones are unhidden. Any other
            ' column in the table, such as Apunte_Agrupado, Recibo_Impreso, Linea or Terminal,
            ' stays out of view.
            For columnIndex = 0 To .Columns.Count - 1
                .Columns(columnIndex).Hidden = True
            Next

            ' Band 0 shows 26 columns, the only band that includes Apunte_Manual.
            .Columns("Num_Serie").Hidden = False
            .Columns("Num_Recibo").Hidden = False
            .Columns("Num_Factura").Hidden = False
            .Columns("Fecha_Factura").Hidden = False
            .Columns("Codigo_Cliente").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("Importe").Hidden = False
            .Columns("Fecha_Vto").Hidden = False
            .Columns("Cta_IBAN").Hidden = False
            .Columns("Cta_Cliente").Hidden = False
            .Columns("Cta_IBAN_Anterior").Hidden = False
            .Columns("Cta_Cliente_Anterior").Hidden = False
            .Columns("Notificar_Cambio_Cta").Hidden = False
            .Columns("Nombre_Banco").Hidden = False
            .Columns("BIC").Hidden = False
            .Columns("Notificar_Cambio_Banco").Hidden = False
            .Columns("Ref_Mandato").Hidden = False
            .Columns("Fecha_Mandato").Hidden = False
            .Columns("Notificar_Cambio_Mandato").Hidden = False
            .Columns("Concepto_Recibo").Hidden = False
            .Columns("Direccion_Cliente").Hidden = False
            .Columns("CP_Cliente").Hidden = False
            .Columns("Poblacion_Cliente").Hidden = False
            .Columns("Estado_Recibo").Hidden = False
            .Columns("Codigo_Pais").Hidden = False
            .Columns("Apunte_Manual").Hidden = False

            ' Widths are in pixels. The long free-text columns, Concepto_Recibo at 400 and
            ' Ref_Mandato and Direccion_Cliente at 300, get the most room.
            .Columns("Num_Serie").Width = 70
            .Columns("Num_Recibo").Width = 70
            .Columns("Num_Factura").Width = 70
            .Columns("Fecha_Factura").Width = 90
            .Columns("Codigo_Cliente").Width = 60
            .Columns("Nombre_Cliente").Width = 280
            .Columns("Importe").Width = 80
            .Columns("Fecha_Vto").Width = 90
            .Columns("Cta_IBAN").Width = 60
            .Columns("Cta_Cliente").Width = 150
            .Columns("Cta_IBAN_Anterior").Width = 60
            .Columns("Cta_Cliente_Anterior").Width = 150
            .Columns("Notificar_Cambio_Cta").Width = 80
            .Columns("Nombre_Banco").Width = 250
            .Columns("BIC").Width = 100
            .Columns("Notificar_Cambio_Banco").Width = 100
            .Columns("Ref_Mandato").Width = 300
            .Columns("Fecha_Mandato").Width = 90
            .Columns("Notificar_Cambio_Mandato").Width = 100
            .Columns("Concepto_Recibo").Width = 400
            .Columns("Direccion_Cliente").Width = 300
            .Columns("CP_Cliente").Width = 80
            .Columns("Poblacion_Cliente").Width = 180
            .Columns("Estado_Recibo").Width = 150
            .Columns("Codigo_Pais").Width = 80
            .Columns("Apunte_Manual").Width = 50

            ' Captions come from Traduc by numeric key. IBAN, IBAN Ant. and BIC are fixed strings
            ' that are not translated.
            .Columns("Num_Serie").Header.Caption = Traduc(3778)
            .Columns("Num_Recibo").Header.Caption = Traduc(4104)
            .Columns("Num_Factura").Header.Caption = Traduc(3789)
            .Columns("Fecha_Factura").Header.Caption = Traduc(4105)
            .Columns("Codigo_Cliente").Header.Caption = Traduc(4041)
            .Columns("Nombre_Cliente").Header.Caption = Traduc(4043)
            .Columns("Importe").Header.Caption = Traduc(3370)
            .Columns("Fecha_Vto").Header.Caption = Traduc(4040)
            .Columns("Cta_IBAN").Header.Caption = "IBAN"
            .Columns("Cta_Cliente").Header.Caption = Traduc(4107)
            .Columns("Cta_IBAN_Anterior").Header.Caption = "IBAN Ant."
            .Columns("Cta_Cliente_Anterior").Header.Caption = Traduc(14957)
            .Columns("Notificar_Cambio_Cta").Header.Caption = Traduc(14958)
            .Columns("Nombre_Banco").Header.Caption = Traduc(4108)
            .Columns("BIC").Header.Caption = "BIC"
            .Columns("Notificar_Cambio_Banco").Header.Caption = Traduc(14959)
            .Columns("Ref_Mandato").Header.Caption = Traduc(14914)
            .Columns("Fecha_Mandato").Header.Caption = Traduc(14960)
            .Columns("Notificar_Cambio_Mandato").Header.Caption = Traduc(14961)
            ' Band 0 takes the Concepto_Recibo caption from key 14962, while band 1 uses key 4110
            ' for the same column.
            .Columns("Concepto_Recibo").Header.Caption = Traduc(14962)
            .Columns("Direccion_Cliente").Header.Caption = Traduc(4116)
            .Columns("CP_Cliente").Header.Caption = Traduc(4118)
            .Columns("Poblacion_Cliente").Header.Caption = Traduc(4120)
            .Columns("Estado_Recibo").Header.Caption = Traduc(14963)
            .Columns("Codigo_Pais").Header.Caption = Traduc(193)
            .Columns("Apunte_Manual").Header.Caption = Traduc(4103)

            ' Apunte_Manual is placed first, which pushes every other band-0 column one position
            ' to the right of its band-1 counterpart. For example, Num_Serie is at position 1 here
            ' and at 0 in band 1.
            .Columns("Apunte_Manual").Header.VisiblePosition = 0
            .Columns("Num_Serie").Header.VisiblePosition = 1
            .Columns("Num_Recibo").Header.VisiblePosition = 2
            .Columns("Num_Factura").Header.VisiblePosition = 3
            .Columns("Fecha_Factura").Header.VisiblePosition = 4
            .Columns("Codigo_Cliente").Header.VisiblePosition = 5
            .Columns("Nombre_Cliente").Header.VisiblePosition = 6
            .Columns("Importe").Header.VisiblePosition = 7
            .Columns("Fecha_Vto").Header.VisiblePosition = 8
            ' Estado_Recibo is placed right after the due date, ahead of the bank columns,
            ' although it comes later in the hidden/visible list above.
            .Columns("Estado_Recibo").Header.VisiblePosition = 9
            .Columns("Cta_IBAN").Header.VisiblePosition = 10
            .Columns("Cta_Cliente").Header.VisiblePosition = 11
            .Columns("Cta_IBAN_Anterior").Header.VisiblePosition = 12
            .Columns("Cta_Cliente_Anterior").Header.VisiblePosition = 13
            .Columns("Notificar_Cambio_Cta").Header.VisiblePosition = 14
            .Columns("Nombre_Banco").Header.VisiblePosition = 15
            .Columns("BIC").Header.VisiblePosition = 16
            .Columns("Notificar_Cambio_Banco").Header.VisiblePosition = 17
            .Columns("Ref_Mandato").Header.VisiblePosition = 18
            .Columns("Fecha_Mandato").Header.VisiblePosition = 19
            .Columns("Notificar_Cambio_Mandato").Header.VisiblePosition = 20
            .Columns("Concepto_Recibo").Header.VisiblePosition = 21
            .Columns("Direccion_Cliente").Header.VisiblePosition = 22
            .Columns("CP_Cliente").Header.VisiblePosition = 23
            .Columns("Poblacion_Cliente").Header.VisiblePosition = 24
            .Columns("Codigo_Pais").Header.VisiblePosition = 25

            ' The due date is centred in both bands.
            .Columns("Fecha_Vto").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

        End With

        ' Band 1 holds the child rows. It repeats band 0's layout with 25 columns, because it has
        ' no Apunte_Manual.
        With LinesGrid.DisplayLayout.Bands(1)
            Dim columnIndex As Integer

            ' The same hide-all-then-show pattern keeps unlisted child columns hidden.
            For columnIndex = 0 To .Columns.Count - 1
                .Columns(columnIndex).Hidden = True
            Next

            .Columns("Num_Serie").Hidden = False
            .Columns("Num_Recibo").Hidden = False
            .Columns("Num_Factura").Hidden = False
            .Columns("Fecha_Factura").Hidden = False
            .Columns("Codigo_Cliente").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("Importe").Hidden = False
            .Columns("Fecha_Vto").Hidden = False
            .Columns("Estado_Recibo").Hidden = False
            .Columns("Cta_IBAN").Hidden = False
            .Columns("Cta_Cliente").Hidden = False
            .Columns("Cta_IBAN_Anterior").Hidden = False
            .Columns("Cta_Cliente_Anterior").Hidden = False
            .Columns("Notificar_Cambio_Cta").Hidden = False
            .Columns("Nombre_Banco").Hidden = False
            .Columns("BIC").Hidden = False
            .Columns("Notificar_Cambio_Banco").Hidden = False
            .Columns("Ref_Mandato").Hidden = False
            .Columns("Fecha_Mandato").Hidden = False
            .Columns("Notificar_Cambio_Mandato").Hidden = False
            .Columns("Concepto_Recibo").Hidden = False
            .Columns("Direccion_Cliente").Hidden = False
            .Columns("CP_Cliente").Hidden = False
            .Columns("Poblacion_Cliente").Hidden = False
            .Columns("Codigo_Pais").Hidden = False

            ' Widths match band 0 column for column, so parent and child cells line up as long as
            ' the positions also agree.
            .Columns("Num_Serie").Width = 70
            .Columns("Num_Recibo").Width = 70
            .Columns("Num_Factura").Width = 70
            .Columns("Fecha_Factura").Width = 90
            .Columns("Codigo_Cliente").Width = 60
            .Columns("Nombre_Cliente").Width = 280
            .Columns("Importe").Width = 80
            .Columns("Fecha_Vto").Width = 90
            .Columns("Cta_IBAN").Width = 60
            .Columns("Cta_Cliente").Width = 150
            .Columns("Cta_IBAN_Anterior").Width = 60
            .Columns("Cta_Cliente_Anterior").Width = 150
            .Columns("Notificar_Cambio_Cta").Width = 80
            .Columns("Nombre_Banco").Width = 250
            .Columns("BIC").Width = 100
            .Columns("Notificar_Cambio_Banco").Width = 100
            .Columns("Ref_Mandato").Width = 300
            .Columns("Fecha_Mandato").Width = 90
            .Columns("Notificar_Cambio_Mandato").Width = 100
            .Columns("Concepto_Recibo").Width = 400
            .Columns("Direccion_Cliente").Width = 300
            .Columns("CP_Cliente").Width = 80
            .Columns("Poblacion_Cliente").Width = 180
            .Columns("Estado_Recibo").Width = 150
            .Columns("Codigo_Pais").Width = 80

            ' Captions use the same Traduc keys as band 0, except for Concepto_Recibo.
            .Columns("Num_Serie").Header.Caption = Traduc(3778)
            .Columns("Num_Recibo").Header.Caption = Traduc(4104)
            .Columns("Num_Factura").Header.Caption = Traduc(3789)
            .Columns("Fecha_Factura").Header.Caption = Traduc(4105)
            .Columns("Codigo_Cliente").Header.Caption = Traduc(4041)
            .Columns("Nombre_Cliente").Header.Caption = Traduc(4043)
            .Columns("Importe").Header.Caption = Traduc(3370)
            .Columns("Fecha_Vto").Header.Caption = Traduc(4040)
            .Columns("Cta_IBAN").Header.Caption = "IBAN"
            .Columns("Cta_Cliente").Header.Caption = Traduc(4107)
            .Columns("Cta_IBAN_Anterior").Header.Caption = "IBAN Ant."
            .Columns("Cta_Cliente_Anterior").Header.Caption = Traduc(14957)
            .Columns("Notificar_Cambio_Cta").Header.Caption = Traduc(14958)
            .Columns("Nombre_Banco").Header.Caption = Traduc(4108)
            .Columns("BIC").Header.Caption = "BIC"
            .Columns("Notificar_Cambio_Banco").Header.Caption = Traduc(14959)
            .Columns("Ref_Mandato").Header.Caption = Traduc(14914)
            .Columns("Fecha_Mandato").Header.Caption = Traduc(14960)
            .Columns("Notificar_Cambio_Mandato").Header.Caption = Traduc(14961)
            .Columns("Concepto_Recibo").Header.Caption = Traduc(4110)
            .Columns("Direccion_Cliente").Header.Caption = Traduc(4116)
            .Columns("CP_Cliente").Header.Caption = Traduc(4118)
            .Columns("Poblacion_Cliente").Header.Caption = Traduc(4120)
            .Columns("Estado_Recibo").Header.Caption = Traduc(14963)
            .Columns("Codigo_Pais").Header.Caption = Traduc(193)

            ' Positions run from 0 to 24 and follow band 0's order without the leading
            ' Apunte_Manual.
            .Columns("Num_Serie").Header.VisiblePosition = 0
            .Columns("Num_Recibo").Header.VisiblePosition = 1
            .Columns("Num_Factura").Header.VisiblePosition = 2
            .Columns("Fecha_Factura").Header.VisiblePosition = 3
            .Columns("Codigo_Cliente").Header.VisiblePosition = 4
            .Columns("Nombre_Cliente").Header.VisiblePosition = 5
            .Columns("Importe").Header.VisiblePosition = 6
            .Columns("Fecha_Vto").Header.VisiblePosition = 7
            .Columns("Estado_Recibo").Header.VisiblePosition = 8
            .Columns("Cta_IBAN").Header.VisiblePosition = 9
            .Columns("Cta_Cliente").Header.VisiblePosition = 10
            .Columns("Cta_IBAN_Anterior").Header.VisiblePosition = 11
            .Columns("Cta_Cliente_Anterior").Header.VisiblePosition = 12
            .Columns("Notificar_Cambio_Cta").Header.VisiblePosition = 13
            .Columns("Nombre_Banco").Header.VisiblePosition = 14
            .Columns("BIC").Header.VisiblePosition = 15
            .Columns("Notificar_Cambio_Banco").Header.VisiblePosition = 16
            .Columns("Ref_Mandato").Header.VisiblePosition = 17
            .Columns("Fecha_Mandato").Header.VisiblePosition = 18
            .Columns("Notificar_Cambio_Mandato").Header.VisiblePosition = 19
            .Columns("Concepto_Recibo").Header.VisiblePosition = 20
            .Columns("Direccion_Cliente").Header.VisiblePosition = 21
            .Columns("CP_Cliente").Header.VisiblePosition = 22
            .Columns("Poblacion_Cliente").Header.VisiblePosition = 23
            .Columns("Codigo_Pais").Header.VisiblePosition = 24

            .Columns("Fecha_Vto").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

        End With

        ' With CheckOnExpand, rows show an expansion indicator, and the grid checks for child rows
        ' only when a row is actually expanded.
        LinesGrid.DisplayLayout.Override.ExpansionIndicator = ShowExpansionIndicator.CheckOnExpand

    End Sub

    ''' <summary>
    ''' Merges the selected receipts into grouped lines. Every receipt must belong to one customer
    ''' and none may already be grouped, and the user must confirm before anything changes. The
    ''' due-date dialog can still cancel, and it returns before any row is touched.
    ''' </summary>
    Private Sub SeleccionarFacturasAgrupar(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupButton.Click
        ' Holds copies of the selected original receipts. These copies later become the sub-lines,
        ' so they must be taken before the originals are deleted.
        Dim dsVistaLineasRemesas As New CapaDatos_Gestion.DsRemesasSEPA.VistaLineasRemesasDataTable
        Dim dlg_VistaLineasRemesasRow As CapaDatos_Gestion.DsRemesasSEPA.VistaLineasRemesasRow
        Dim lineRow As CapaDatos_Gestion.DsRemesasSEPA.Remesas_Lineas_SEPARow
        Dim selectedDataRow As DataRow
        Dim qtTotalRemesa As Decimal = 0
        Dim qtUltimaLinea As Decimal
        Dim codigoCliente As Decimal
        Dim flHayFilasSeleccionadas As Boolean
        Dim qtPrimerRegistro As Decimal
        Dim flClientesDiferentes As Boolean
        Dim flApuntesAgrupados As Boolean
        Dim gridRow As Infragistics.Win.UltraWinGrid.UltraGridRow
        Dim uMensaje As String

        ' With no remittance lines at all, the handler does nothing.
        If DsRemesasSEPA.Remesas_Lineas_SEPA.Count > 0 Then

            ' First pass, which only validates: it sets flags and changes no rows.
            For Each gridRow In LinesGrid.Rows
                'Comprobamos si se han seleccionado filas
                If gridRow.Selected Then
                    flHayFilasSeleccionadas = True
                    'Comprobamos los clientes
                    selectedDataRow = zClsGestorUltraGrid.CalculaDataRow(gridRow)
                    ' qtPrimerRegistro starts at 0, so the first selected row is never compared.
                    ' Each later row is compared with the customer of the row before it. For
                    ' example, customers 5, 5, 7 set the flag when 7 is reached.
                    If qtPrimerRegistro > 0 AndAlso qtPrimerRegistro <> CDec(selectedDataRow("Codigo_Cliente")) Then
                        flClientesDiferentes = True
                    End If
                    qtPrimerRegistro = CDec(selectedDataRow("Codigo_Cliente"))

                    ' A receipt that is already in a grouped line cannot be grouped again.
                    If CBool(selectedDataRow("Apunte_Agrupado")) Then
                        flApuntesAgrupados = True
                    End If
                End If
            Next

            ' When nothing is selected, the handler ends without any message.
            If flHayFilasSeleccionadas Then

                ' The customer check runs before the grouped check, so a selection that fails both
                ' shows only the customer warning.
                If flClientesDiferentes Then
                    zInterCU.MessageBoxOk(Traduc(4129), MessageBoxIcon.Warning)
                    Exit Sub
                End If

                If flApuntesAgrupados Then
                    zInterCU.MessageBoxOk(Traduc(4131), MessageBoxIcon.Warning)
                    Exit Sub
                End If

                ' No is the default button. Any result other than No goes ahead.
                If zInterCU.MessageBoxRENVEREL(String.Format(Traduc(4132)), Traduc(4133), MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.No Then


                    ' Second pass: it copies the selected band-0 rows into dsVistaLineasRemesas.
                    ' Selected rows whose DataRow has errors are skipped and are not grouped.
                    For Each gridRow In LinesGrid.Rows

                        ' Rows of the child band are never copied.
                        If gridRow.Band.Index = 0 Then

                            selectedDataRow = zClsGestorUltraGrid.CalculaDataRow(gridRow)

                            If Not selectedDataRow.HasErrors Then

                                If gridRow.Selected Then

                                    ' The generic DataRow is assigned to the typed line row so
                                    ' that the strongly typed fields below can be read.
                                    lineRow = selectedDataRow

                                    ' The arguments are positional and must follow the column
                                    ' order of VistaLineasRemesas, where Codigo_Pais comes before
                                    ' Concepto_Recibo. Recibo_Impreso and Apunte_Agrupado are not
                                    ' carried over.
                                    dsVistaLineasRemesas.AddVistaLineasRemesasRow(lineRow.Num_Serie, lineRow.Num_Factura, lineRow.Fecha_Factura, lineRow.Num_Recibo, lineRow.Codigo_Cliente, lineRow.Nombre_Cliente, lineRow.Importe, lineRow.Fecha_Vto, lineRow.Estado_Recibo, lineRow.Cta_IBAN, lineRow.Cta_Cliente, lineRow.Cta_IBAN_Anterior, lineRow.Cta_Cliente_Anterior, lineRow.Notificar_Cambio_Cta, lineRow.Nombre_Banco, lineRow.BIC, lineRow.Notificar_Cambio_Banco, lineRow.Ref_Mandato, lineRow.Fecha_Mandato, lineRow.Notificar_Cambio_Mandato, lineRow.Codigo_Pais, lineRow.Concepto_Recibo, lineRow.Direccion_Cliente, lineRow.CP_Cliente, lineRow.Poblacion_Cliente, lineRow.Apunte_Manual)

                                End If

                            End If

                        End If

                    Next

                    ' Reset before the loop that sums the selected amounts.
                    codigoCliente = 0
                    ' The originals are removed from the lines table only after the due-date
                    ' dialog is accepted. From then on their data lives only in
                    ' dsVistaLineasRemesas, which later becomes the sub-lines. The earlier check
                    ' makes every copied row share one customer, so codigoCliente ends as that
                    ' customer. Example: receipts of 120.50 and 79.50 give a qtTotalRemesa of
                    ' 200.00.
                    For Each dlg_VistaLineasRemesasRow In dsVistaLineasRemesas.Rows
                        qtTotalRemesa += dlg_VistaLineasRemesasRow.Importe
                        codigoCliente = dlg_VistaLineasRemesasRow.Codigo_Cliente
                    Next

                    ' flSalir is read back after the call, and the dialog fills
                    ' dsVistaLineasRemesas_Agrupar with the rows that become the new grouped
                    ' lines.
                    Dim flSalir As Boolean = False
                    Dim dsVistaLineasRemesas_Agrupar As New CapaDatos_Gestion.DsRemesasSEPA.VistaLineasRemesasDataTable

                    ' Using disposes the dialog even when the cancel path leaves the handler from
                    ' inside the block.
                    Using dlg_VencimientosManuales As New ManualSepaDueDatesForm
                        dlg_VencimientosManuales.ShowDueDates(2, qtTotalRemesa, codigoCliente, flSalir, dsVistaLineasRemesas_Agrupar)
                        ' Cancelling here leaves DsRemesasSEPA unchanged, because no line has been
                        ' deleted or added yet.
                        If flSalir Then
                            Exit Sub
                        End If
                    End Using

                    ' For each copied receipt, the first unsent line (Num_Remesa 0) that matches
                    ' its series, invoice, receipt number and customer is deleted. Exit For stops
                    ' one copy from removing two lines.
                    For Each dlg_VistaLineasRemesasRow In dsVistaLineasRemesas.Rows
                        ' Select() returns an array of the current rows. Deleting inside the loop
                        ' therefore does not disturb the enumeration, and rows deleted in earlier
                        ' passes are not seen again.
                        For Each lineRow In DsRemesasSEPA.Remesas_Lineas_SEPA.Select
                            If lineRow.Num_Remesa = 0 AndAlso lineRow.Num_Factura = dlg_VistaLineasRemesasRow.Num_Factura AndAlso lineRow.Num_Recibo = dlg_VistaLineasRemesasRow.Num_Recibo AndAlso lineRow.Num_Serie = dlg_VistaLineasRemesasRow.Num_Serie AndAlso lineRow.Codigo_Cliente = dlg_VistaLineasRemesasRow.Codigo_Cliente Then
                                lineRow.Delete()
                                Exit For
                            End If
                        Next
                    Next

                    qtUltimaLinea = CalcularMaxLinea()

                    ' Each row returned by the dialog becomes a new unsent line. It is marked
                    ' grouped and not printed, and its Terminal is set to 0.
                    For Each dlg_VistaLineasRemesasRow In dsVistaLineasRemesas_Agrupar.Select
                        lineRow = DsRemesasSEPA.Remesas_Lineas_SEPA.NewRemesas_Lineas_SEPARow
                        lineRow.Num_Remesa = 0
                        qtUltimaLinea += 1
                        lineRow.Linea = qtUltimaLinea
                        lineRow.Num_Serie = dlg_VistaLineasRemesasRow.Num_Serie
                        lineRow.Num_Factura = dlg_VistaLineasRemesasRow.Num_Factura
                        lineRow.Num_Recibo = dlg_VistaLineasRemesasRow.Num_Recibo
                        lineRow.Codigo_Cliente = dlg_VistaLineasRemesasRow.Codigo_Cliente
                        lineRow.Nombre_Cliente = dlg_VistaLineasRemesasRow.Nombre_Cliente
                        lineRow.Importe = dlg_VistaLineasRemesasRow.Importe
                        lineRow.Fecha_Vto = dlg_VistaLineasRemesasRow.Fecha_Vto
                        lineRow.Cta_Cliente = dlg_VistaLineasRemesasRow.Cta_Cliente
                        lineRow.Concepto_Recibo = dlg_VistaLineasRemesasRow.Concepto_Recibo
                        lineRow.Direccion_Cliente = dlg_VistaLineasRemesasRow.Direccion_Cliente
                        lineRow.CP_Cliente = dlg_VistaLineasRemesasRow.CP_Cliente
                        lineRow.Poblacion_Cliente = dlg_VistaLineasRemesasRow.Poblacion_Cliente
                        lineRow.Nombre_Banco = dlg_VistaLineasRemesasRow.Nombre_Banco
                        lineRow.Fecha_Factura = dlg_VistaLineasRemesasRow.Fecha_Factura
                        lineRow.Apunte_Manual = dlg_VistaLineasRemesasRow.Apunte_Manual
                        ' This flag makes the first pass reject any later attempt to group this
                        ' line again.
                        lineRow.Apunte_Agrupado = True
                        lineRow.Recibo_Impreso = False

                        lineRow.BIC = dlg_VistaLineasRemesasRow.BIC
                        lineRow.Codigo_Pais = dlg_VistaLineasRemesasRow.Codigo_Pais
                        lineRow.Cta_Cliente_Anterior = dlg_VistaLineasRemesasRow.Cta_Cliente_Anterior
                        lineRow.Cta_IBAN = dlg_VistaLineasRemesasRow.Cta_IBAN
                        lineRow.Cta_IBAN_Anterior = dlg_VistaLineasRemesasRow.Cta_IBAN_Anterior
                        lineRow.Estado_Recibo = dlg_VistaLineasRemesasRow.Estado_Recibo
                        lineRow.Fecha_Mandato = dlg_VistaLineasRemesasRow.Fecha_Mandato
                        lineRow.Notificar_Cambio_Banco = dlg_VistaLineasRemesasRow.Notidicar_Cambio_Banco
                        lineRow.Notificar_Cambio_Cta = dlg_VistaLineasRemesasRow.Notificar_Cambio_Cta
                        lineRow.Notificar_Cambio_Mandato = dlg_VistaLineasRemesasRow.Notificar_Cambio_Mandato
                        lineRow.Ref_Mandato = dlg_VistaLineasRemesasRow.Ref_Mandato

                        lineRow.Terminal = 0


                        ' Only at this point does the new line join the table and show in the
                        ' grid.
                        DsRemesasSEPA.Remesas_Lineas_SEPA.AddRemesas_Lineas_SEPARow(lineRow)

                    Next

                    ' uMensaje is set back to empty before the sub-line stage.
                    uMensaje = ""

                    ' After the loop, qtUltimaLinea is the number of the last line added. If the
                    ' dialog returned no rows, it is still the earlier maximum, and it stays 0
                    ' only when the table had no lines. Every sub-line below takes this number as
                    ' its Linea.
                    If qtUltimaLinea > 0 Then
                        Dim subLineRow As CapaDatos_Gestion.DsRemesasSEPA.Remesas_SubLineas_SEPARow

                        Dim dlg_VistaLineasRemesasRow2 As CapaDatos_Gestion.DsRemesasSEPA.VistaLineasRemesasRow

                        Dim qtMaximaSubLinea As Decimal = CalcularMaxSubLinea()
                        uMensaje = ""

                        ' The sub-lines come from the original receipts in dsVistaLineasRemesas,
                        ' not from the dialog rows. This keeps a record of which receipts were
                        ' merged into the grouped line.
                        For Each dlg_VistaLineasRemesasRow2 In dsVistaLineasRemesas.Select
                            subLineRow = DsRemesasSEPA.Remesas_SubLineas_SEPA.NewRemesas_SubLineas_SEPARow
                            subLineRow.Num_Remesa = 0

                            subLineRow.Linea = qtUltimaLinea
                            qtMaximaSubLinea += 1
                            subLineRow.SubLinea = qtMaximaSubLinea
                            subLineRow.Num_Serie = dlg_VistaLineasRemesasRow2.Num_Serie
                            subLineRow.Num_Factura = dlg_VistaLineasRemesasRow2.Num_Factura
                            subLineRow.Num_Recibo = dlg_VistaLineasRemesasRow2.Num_Recibo
                            subLineRow.Codigo_Cliente = dlg_VistaLineasRemesasRow2.Codigo_Cliente
                            subLineRow.Nombre_Cliente = dlg_VistaLineasRemesasRow2.Nombre_Cliente
                            subLineRow.Importe = dlg_VistaLineasRemesasRow2.Importe
                            subLineRow.Fecha_Vto = dlg_VistaLineasRemesasRow2.Fecha_Vto
                            subLineRow.Cta_Cliente = dlg_VistaLineasRemesasRow2.Cta_Cliente
                            subLineRow.Concepto_Recibo = dlg_VistaLineasRemesasRow2.Concepto_Recibo
                            subLineRow.Direccion_Cliente = dlg_VistaLineasRemesasRow2.Direccion_Cliente
                            subLineRow.CP_Cliente = dlg_VistaLineasRemesasRow2.CP_Cliente
                            subLineRow.Poblacion_Cliente = dlg_VistaLineasRemesasRow2.Poblacion_Cliente
                            subLineRow.Nombre_Banco = dlg_VistaLineasRemesasRow2.Nombre_Banco
                            subLineRow.Fecha_Factura = dlg_VistaLineasRemesasRow2.Fecha_Factura
                            subLineRow.Apunte_Manual = dlg_VistaLineasRemesasRow2.Apunte_Manual

                            subLineRow.BIC = dlg_VistaLineasRemesasRow2.BIC
                            subLineRow.Codigo_Pais = dlg_VistaLineasRemesasRow2.Codigo_Pais
                            subLineRow.Cta_Cliente_Anterior = dlg_VistaLineasRemesasRow2.Cta_Cliente_Anterior
                            subLineRow.Cta_IBAN = dlg_VistaLineasRemesasRow2.Cta_IBAN
                            subLineRow.Cta_IBAN_Anterior = dlg_VistaLineasRemesasRow2.Cta_IBAN_Anterior
                            subLineRow.Estado_Recibo = dlg_VistaLineasRemesasRow2.Estado_Recibo
                            subLineRow.Fecha_Mandato = dlg_VistaLineasRemesasRow2.Fecha_Mandato
                            subLineRow.Notificar_Cambio_Banco = dlg_VistaLineasRemesasRow2.Notidicar_Cambio_Banco
                            subLineRow.Notificar_Cambio_Cta = dlg_VistaLineasRemesasRow2.Notificar_Cambio_Cta
                            subLineRow.Notificar_Cambio_Mandato = dlg_VistaLineasRemesasRow2.Notificar_Cambio_Mandato
                            subLineRow.Ref_Mandato = dlg_VistaLineasRemesasRow2.Ref_Mandato

                            ' Like the new lines, each sub-line is unsent (Num_Remesa 0) and has
                            ' Terminal set to 0.
                            subLineRow.Terminal = 0
                            DsRemesasSEPA.Remesas_SubLineas_SEPA.AddRemesas_SubLineas_SEPARow(subLineRow)

                        Next
                        If uMensaje <> "" Then
                            zInterCU.MessageBoxOk(uMensaje, MessageBoxIcon.Information)
                        End If
                    End If


                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' The highest line number in the remittance lines, 0 when there are none.
    ''' </summary>
    Private Function CalcularMaxLinea() As Decimal
        Dim maximo As Object = DsRemesasSEPA.Remesas_Lineas_SEPA.Compute("Max(Linea)", "")
        If IsDBNull(maximo) Then Return 0
        Return CDec(maximo)
    End Function

    ''' <summary>
    ''' The highest sub-line number in the remittance sub-lines, 0 when there are none.
    ''' </summary>
    Private Function CalcularMaxSubLinea() As Decimal
        ' Same pattern as CalcularMaxLinea, applied to SubLinea across all lines. With no
        ' sub-lines the result is 0, so numbering starts at 1.
        Dim maximo As Object = DsRemesasSEPA.Remesas_SubLineas_SEPA.Compute("Max(SubLinea)", "")
        If IsDBNull(maximo) Then Return 0
        Return CDec(maximo)
    End Function

End Class
