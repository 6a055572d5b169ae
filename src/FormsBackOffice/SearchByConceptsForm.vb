''' <summary>
''' Sets up a read-only grid of delivery-note lines. ConfigureGrid first hides every column of the
''' grid's first band, then shows eleven named columns and gives each a translated caption, a fixed
''' width and a display position. It then registers the grid and each shown column with the focus
''' manager field, giving the units and total columns numeric types and the others none. Finally it
''' applies the manager's edit filters to the whole form. Every column is looked up by name, so the
''' grid's columns must already exist before this runs.
''' </summary>
Public Class SearchByConceptsForm

    Private WithEvents FocusManager As CapaUtil.zClsFoco
    Private auxiliaryText As String

    Private Sub ConfigureGrid()
        ' The restriction turns off line modification, which matches the non-editable grid type it
        ' is registered with below.
        Dim gridRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.GridNoEditable)
        gridRestriction.GridPermitirModificarLineas = False

        Dim integerRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.Entero)
        integerRestriction.ColumnaEditable = False

        Dim dateRestriction As New CapaUtil.zClsRestriccion(CapaUtil.zModTipos.TipoRes.FechaCorta)
        dateRestriction.ValorPorDefecto = CapaUtil.zSQL.FechaMinima
        ' The grid is registered here together with its no-modify restriction. It is registered
        ' again on its own further down, before its columns are added.
        FocusManager.AddGrid(DeliveryNotesGrid, CapaUtil.zModTipos.TipoRes.GridNoEditable, gridRestriction)

        With DeliveryNotesGrid.DisplayLayout.Bands(0)
            Dim ind As Integer
            Dim CantidadColumnas As Integer = .Columns.Count - 1
            ' Hiding everything first means any data-source column not named below stays out of
            ' view. With N columns the loop covers indices 0 to N-1, and with no columns it does
            ' nothing.
            For ind = 0 To CantidadColumnas
                .Columns(ind).Hidden = True
            Next

            ' These eleven columns are the only ones shown. Each name must match a column of band
            ' 0, or the lookup fails.
            .Columns("Codigo_Cliente").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("Facturado").Hidden = False
            .Columns("Serie").Hidden = False
            .Columns("Num_Albaran").Hidden = False
            .Columns("Fecha_Albaran").Hidden = False
            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Hidden = False
            .Columns("Total").Hidden = False
            .Columns("Linea").Hidden = False


            ' Cabeceras
            .Columns("Codigo_Cliente").Header.Caption = Traducs.Traducs.Traduc(1038)
            ' Captions come from the translation lookup by numeric key, so the headers follow the
            ' active language rather than the column keys.
            .Columns("Nombre_Cliente").Header.Caption = Traducs.Traducs.Traduc(3012)
            .Columns("Facturado").Header.Caption = Traducs.Traducs.Traduc(14256)
            .Columns("Serie").Header.Caption = Traducs.Traducs.Traduc(39)
            .Columns("Num_Albaran").Header.Caption = Traducs.Traducs.Traduc(16)
            .Columns("Fecha_Albaran").Header.Caption = Traducs.Traducs.Traduc(24)
            .Columns("Articulo").Header.Caption = Traducs.Traducs.Traduc(407)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3298)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(13046)
            .Columns("Linea").Header.Caption = Traducs.Traducs.Traduc(1892)


            ' Widths are fixed, with the most room going to the description and the customer name.
            .Columns("Codigo_Cliente").Width = 50
            .Columns("Nombre_Cliente").Width = 180
            .Columns("Facturado").Width = 40
            .Columns("Serie").Width = 40
            .Columns("Num_Albaran").Width = 50
            .Columns("Fecha_Albaran").Width = 60
            .Columns("Articulo").Width = 70
            .Columns("Descripcion").Width = 280
            .Columns("Unidades").Width = 60
            .Columns("Total").Width = 60
            .Columns("Linea").Width = 40


            ' The display order runs date, series, number, invoiced, customer code and name, line,
            ' item, description, units, total. VisiblePosition changes only the on-screen order,
            ' not the keys used to address columns.
            .Columns("Fecha_Albaran").Header.VisiblePosition = 0
            .Columns("Serie").Header.VisiblePosition = 1
            .Columns("Num_Albaran").Header.VisiblePosition = 2
            .Columns("Facturado").Header.VisiblePosition = 3
            .Columns("Codigo_Cliente").Header.VisiblePosition = 4
            .Columns("Nombre_Cliente").Header.VisiblePosition = 5
            .Columns("Linea").Header.VisiblePosition = 6
            .Columns("Articulo").Header.VisiblePosition = 7
            .Columns("Descripcion").Header.VisiblePosition = 8
            .Columns("Unidades").Header.VisiblePosition = 9
            .Columns("Total").Header.VisiblePosition = 10

            ' The decimal places come from the shared setting. If that setting is 2, the mask
            ' reads "{LOC}{double:-10.2}", with locale separators and negatives allowed.
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        End With
        FocusManager.Add(DeliveryNotesGrid, CapaUtil.zModTipos.TipoRes.GridNoEditable, Nothing, Nothing)

        ' Each shown column is registered in display order. Text and date columns get Ninguna.
        FocusManager.AddGridR(DeliveryNotesGrid, "Fecha_Albaran", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Serie", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Num_Albaran", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Facturado", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Codigo_Cliente", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Nombre_Cliente", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Linea", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Articulo", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Descripcion", CapaUtil.zModTipos.TipoRes.Ninguna, Nothing, Nothing)
        ' Units and total are registered as quantity and price types, in line with their numeric
        ' masks.
        FocusManager.AddGridR(DeliveryNotesGrid, "Unidades", CapaUtil.zModTipos.TipoRes.Unidades, Nothing, Nothing)
        FocusManager.AddGridR(DeliveryNotesGrid, "Total", CapaUtil.zModTipos.TipoRes.Precio, Nothing, Nothing)

        ' This runs after every grid and column registration, so the filters cover all of them.
        FocusManager.AsignarFiltrosEdicion(Me, Nothing, Nothing)

        ' Clicking any cell selects the whole row instead of entering the cell, and the active row
        ' shows white on navy.
        DeliveryNotesGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        DeliveryNotesGrid.DisplayLayout.Override.ActiveRowAppearance.BackColor = System.Drawing.Color.Navy
        DeliveryNotesGrid.DisplayLayout.Override.ActiveRowAppearance.ForeColor = System.Drawing.Color.White


    End Sub


End Class
