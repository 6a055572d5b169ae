' Sets up the order-entry form's four read-only grids and resets its labels and buttons to a
' starting state. ConfigureGrids first lays out each grid, choosing which columns are visible,
' their order, translated captions, alignment, widths and masks. It then binds the order header
' and order line grids to the ChargesDataSet tables and calls RefreshOrderList, which reloads both
' tables from the database. The grids display whatever that DataSet holds, so reloading it is
' enough to refresh them.
Imports CapaUtil
Imports Traducs
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinGrid


Partial Public Class OrderEntryForm
    Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' Its event-handler signature lets it be wired to a form event. Columns are looked up by key,
    ''' so each named column must already exist in the band when this runs. For GridCabeceras and
    ''' GridLineas that lookup happens before their DataSource is assigned further down.
    ''' </summary>
    Private Sub ConfigureGrids(ByVal sender As Object, ByVal e As EventArgs)

        ' Hides the expand/collapse sign on header rows, so no child rows can be opened from the
        ' order list even if the bound data offers a child band.
        GridCabeceras.DisplayLayout.Bands(0).Override.ExpansionIndicator = ShowExpansionIndicator.Never
        GridControl.DisplayLayout.Scrollbars = UltraWinGrid.Scrollbars.Default
        With GridControl.DisplayLayout.Bands(0)
            .Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
            ' Every column is hidden and made non-editable first, so only the columns unhidden
            ' below appear; any other column in the source stays hidden by default.
            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.NoEdit
            Next
            .Columns("Articulo").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("UniEncargos").Hidden = False
            .Columns("UniVenta").Hidden = False
            .Columns("Total").Hidden = False
            .Columns("UniInicial").Hidden = False
            .Columns("Quedan").Hidden = False

            .Columns("Articulo").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("UniEncargos").Header.VisiblePosition = 2
            .Columns("UniVenta").Header.VisiblePosition = 3
            .Columns("Total").Header.VisiblePosition = 4
            .Columns("UniInicial").Header.VisiblePosition = 5
            .Columns("Quedan").Header.VisiblePosition = 6


            .Columns("Articulo").Header.Caption = Traduc(407)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("UniEncargos").Header.Caption = Traduc(15927)
            .Columns("UniVenta").Header.Caption = Traduc(15928)
            .Columns("Total").Header.Caption = Traduc(13046)
            .Columns("UniInicial").Header.Caption = Traduc(15929)
            .Columns("Quedan").Header.Caption = Traduc(15930)

            .Columns("Articulo").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
            .Columns("UniEncargos").CellAppearance.TextHAlign = HAlign.Right
            .Columns("UniVenta").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = HAlign.Right
            .Columns("UniInicial").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Quedan").CellAppearance.TextHAlign = HAlign.Right

            .Columns("Articulo").Width = 100
            .Columns("Descripcion").Width = 300
            .Columns("UniEncargos").Width = 90
            .Columns("UniVenta").Width = 90
            .Columns("Total").Width = 90
            .Columns("UniInicial").Width = 90
            .Columns("Quedan").Width = 90

            ' The unit columns use the price decimal setting. If zDecimales.PrecioAlmacen is 2,
            ' the mask becomes "{LOC}{double:-10.2}": signed values with up to 10 integer digits
            ' and 2 decimals, shown with locale separators.
            .Columns("UniEncargos").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioAlmacen & "}"
            .Columns("UniVenta").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioAlmacen & "}"
            .Columns("Total").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioAlmacen & "}"
            .Columns("UniInicial").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioAlmacen & "}"
            .Columns("Quedan").MaskInput = "{LOC}{double:-10." & zDecimales.PrecioAlmacen & "}"
        End With

        ' DisplayLayout.Override applies to every band of the grid, unlike the band-level Override
        ' used above.
        With GridControl.DisplayLayout.Override
            .CellAppearance.FontData.Name = "Arial"
            .CellAppearance.FontData.SizeInPoints = 9
            .CellAppearance.FontData.Bold = DefaultableBoolean.True
        End With


        ' Same pattern as GridControl: nothing can be added, deleted or edited, and only the three
        ' named columns are shown.
        GridCantidad.DisplayLayout.Scrollbars = UltraWinGrid.Scrollbars.Default
        With GridCantidad.DisplayLayout.Bands(0)

            .Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.NoEdit
            Next
            .Columns("PLU").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Uni").Hidden = False
            .Columns("PLU").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Uni").Header.VisiblePosition = 2
            .Columns("PLU").Header.Caption = Traduc(407)
            .Columns("Descripcion").Header.Caption = Traduc(51)
            .Columns("Uni").Header.Caption = Traduc(1386)
            .Columns("PLU").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Uni").CellAppearance.TextHAlign = HAlign.Right
            .Columns("PLU").Width = 100
            .Columns("Descripcion").Width = 400
            .Columns("Uni").Width = 100
        End With

        ' Same bold 9-point Arial cell font as the other grids.
        With GridCantidad.DisplayLayout.Override
            .CellAppearance.FontData.Name = "Arial"
            .CellAppearance.FontData.SizeInPoints = 9
            .CellAppearance.FontData.Bold = DefaultableBoolean.True
        End With


        ' Header list of orders: date, customer name, time and phone, all read-only.
        GridCabeceras.DisplayLayout.Scrollbars = UltraWinGrid.Scrollbars.Default
        With GridCabeceras.DisplayLayout.Bands(0)
            .Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.NoEdit
            Next

            .Columns("Fecha_Encargo").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("Hora_Encargo").Hidden = False
            .Columns("Telefono").Hidden = False

            .Columns("Fecha_Encargo").Header.VisiblePosition = 0
            .Columns("Nombre_Cliente").Header.VisiblePosition = 1
            .Columns("Hora_Encargo").Header.VisiblePosition = 2
            .Columns("Telefono").Header.VisiblePosition = 3


            .Columns("Fecha_Encargo").Header.Caption = Traduc(3369)
            .Columns("Nombre_Cliente").Header.Caption = Traduc(4041)
            .Columns("Hora_Encargo").Header.Caption = Traduc(12978)
            .Columns("Telefono").Header.Caption = Traduc(3986)
            ' The date shows as day/month/two-digit year and the time as hours:minutes.
            .Columns("Fecha_Encargo").MaskInput = "{LOC}dd/mm/yy"
            .Columns("Hora_Encargo").MaskInput = "{LOC}hh:mm"
            .Columns("Fecha_Encargo").CellAppearance.TextHAlign = HAlign.Center
            .Columns("Nombre_Cliente").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Hora_Encargo").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Telefono").CellAppearance.TextHAlign = HAlign.Left


            ' Each header takes its alignment from the cell alignment set just above, so the
            ' caption lines up with the column contents; change CellAppearance before these lines
            ' to keep the two in step.
            .Columns("Fecha_Encargo").Header.Appearance.TextHAlign = .Columns("Fecha_Encargo").CellAppearance.TextHAlign
            .Columns("Nombre_Cliente").Header.Appearance.TextHAlign = .Columns("Nombre_Cliente").CellAppearance.TextHAlign
            .Columns("Hora_Encargo").Header.Appearance.TextHAlign = .Columns("Hora_Encargo").CellAppearance.TextHAlign
            .Columns("Telefono").Header.Appearance.TextHAlign = .Columns("Telefono").CellAppearance.TextHAlign
            .Columns("Fecha_Encargo").Width = 60
            .Columns("Nombre_Cliente").Width = 200
            .Columns("Hora_Encargo").Width = 50
            .Columns("Telefono").Width = 60

        End With

        With GridCabeceras.DisplayLayout.Override
            .CellAppearance.FontData.Name = "Arial"
            .CellAppearance.FontData.SizeInPoints = 9
            .CellAppearance.FontData.Bold = DefaultableBoolean.True
        End With


        ' Order line grid showing units, description and price, read-only like the others.
        GridLineas.DisplayLayout.Scrollbars = UltraWinGrid.Scrollbars.Default
        With GridLineas.DisplayLayout.Bands(0)

            .Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Activation.NoEdit
            Next

            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Unidades").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Precio").Header.VisiblePosition = 2

            .Columns("Unidades").Header.Caption = Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traduc(3794)
            .Columns("Precio").Header.Caption = Traduc(1565)

            .Columns("Unidades").CellAppearance.TextHAlign = HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = HAlign.Right

            ' As in GridCabeceras, headers copy the cell alignment so captions match their
            ' columns.
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign

            .Columns("Unidades").Width = 45
            .Columns("Descripcion").Width = 225
            .Columns("Precio").Width = 60

        End With

        With GridLineas.DisplayLayout.Override
            .CellAppearance.FontData.Name = "Arial"
            .CellAppearance.FontData.SizeInPoints = 9
            .CellAppearance.FontData.Bold = DefaultableBoolean.True
        End With

        ' Units and price here are formatted by the grids' own helpers, not by MaskInput strings
        ' as in GridControl.
        GridLineas.AsignarFormatoUnidades("Unidades", 0)
        GridLineas.AsignarFormatoPrecio("Precio", 0)
        GridCantidad.AsignarFormatoUnidades("Uni", 0)
        ' ResizeAllColumns scales all visible columns to fill the grid width, so the widths above
        ' act as proportions. In GridCantidad, 100/400/100 gives Descripcion two-thirds of the
        ' width and PLU and Uni one-sixth each.
        GridCantidad.DisplayLayout.AutoFitStyle = UltraWinGrid.AutoFitStyle.ResizeAllColumns
        GridControl.DisplayLayout.AutoFitStyle = UltraWinGrid.AutoFitStyle.ResizeAllColumns
        GridCabeceras.DisplayLayout.AutoFitStyle = UltraWinGrid.AutoFitStyle.ResizeAllColumns
        GridLineas.DisplayLayout.AutoFitStyle = UltraWinGrid.AutoFitStyle.ResizeAllColumns

        ' Only these two grids are bound here; GridControl and GridCantidad get their data
        ' elsewhere.
        GridCabeceras.DataSource = ChargesDataSet.EncargosRapidos_Cabecera
        GridLineas.DataSource = ChargesDataSet.EncargosRapidos_Lineas

        ' Date and time start from _initialDate and _initialTime; the other labels start empty.
        FormattedLabelFirst.Value = _initialDate
        FormattedLabelSixth.Text = ""
        FormattedLabelFourth.Text = ""
        FormattedLabelFifth.Text = ""
        FormattedLabelThird.Text = ""
        FormattedLabelEleventh.Value = _initialTime

        ' Both buttons start disabled; nothing in this method enables them again.
        FocuslessButtonFourth.Enabled = False
        FocuslessButtonFirst.Enabled = False
        InfoLabelOne.Text = ""
        InfoLabelTwo.Text = ""
        ' Set to zero with VerCeros turned off.
        FormattedLabelSecond.Value = 0D
        FormattedLabelSecond.VerCeros = False
        ' Runs after the DataSource assignments, so the loaded rows appear in the already-bound
        ' grids.
        RefreshOrderList()

        ' The button's visibility follows the AppConfig.Current.ShowExtraButton option each time this method
        ' runs.
        FocuslessButtonTwentySixth.Visible = AppConfig.Current.ShowExtraButton

    End Sub

    ''' <summary>
    ''' Reloads the quick orders and their lines into the DataSet the order list and its lines
    ''' grid are bound to.
    ''' </summary>
    Private Sub RefreshOrderList()
        ' Only the lines table is cleared before loading. The header table is filled without a
        ' prior Clear, and its call passes True as the fourth argument where the lines call passes
        ' False.
        ChargesDataSet.EncargosRapidos_Lineas.Clear()
        ' The adapter is disposed when the Using block ends, after both fills.
        Using Adaptador As New zTableAdapter
            ' Both queries select every row and column with no filter, so the parameter lists are
            ' empty. Headers are loaded before lines.
            Adaptador.FillRawconParametros(ChargesDataSet.EncargosRapidos_Cabecera, "SELECT * FROM EncargosRapidos_Cabecera", False, True, New List(Of System.Data.SqlClient.SqlParameter))
            Adaptador.FillRawconParametros(ChargesDataSet.EncargosRapidos_Lineas, "SELECT * FROM EncargosRapidos_Lineas", False, False, New List(Of System.Data.SqlClient.SqlParameter))
        End Using
    End Sub
End Class
