' Binds two read-only grids to the PresupuestosTpv_Cabecera and PresupuestosTpv_Lineas tables of
' the DatosPresupuestos dataset, then lays them out for browsing budget headers and their lines. A
' single private routine does the work in a fixed order: binding, column visibility and order,
' captions and alignment, widths, number formatting, and finally the date-range labels. The header
' grid shows seven columns and the lines grid five. Every other column stays hidden, and no cell
' can be edited. The date labels reflect the sFechaInicio and sFechaFin fields at the moment the
' routine runs.
Imports CapaRecursos.BotonNaranja

Imports CapaUtil.zFormatNum
Imports CapaUtil.zFormatStr
Imports CapaUtil.UtilDatos
Imports CapaUtil.UtilIU

Imports CapaDatos.UtilData.DataTableUtiles

Imports CapaDatos

Imports CapaDatos_Stocks.UtilStk

Imports CapaDatos_Gestion
Imports CapaDatos_Gestion.UtilGes

Imports CapaDatos_Comunicaciones.UtilServicios

Imports CapaDatosProcesos.UtilProcesos

Imports CapaRecursos.cKEYS

Imports Infragistics.Win

Imports Traducs.Traducs

Partial Public Class TpvBudgetSearchForm
    Inherits CapaUtil.FormBaseVisual

    ''' <summary>
    ''' Start and end of the date range. Their only shown use is filling LabelFechaIni and
    ''' LabelFechaFin at the end of the layout routine.
    ''' </summary>
    Private sFechaInicio As Date
    Private sFechaFin As Date
    Private sPresupuestoRecalculado As Boolean
    Private sSoloLectura As Boolean
    Private sParametro As DsParametrosTpv.ParametrosDelTerminalRow
    Private sImpresora As DsImpresoras.ImpresorasRow
    Private sFiltro As String
    Private sCambioFiltro As Boolean
    Private sTextoAux1 As String
    Private sTextoAux2 As String
    Private sTextoAux3 As String

#Region " Rutinas Privadas "

    ''' <summary>
    ''' The layout below is not guarded, so every call reapplies visibility, captions and widths,
    ''' overwriting any column changes made elsewhere in between.
    ''' </summary>
    Private Sub TpvBudgetSearchForm_Activated(sender As Object, e As EventArgs)
        ' These bind each grid straight to its dataset table instead of through the designer's
        ' binding sources. This happens once, before the band layout below is applied.
        If Grid_cabeceras.DataSource IsNot DatosPresupuestos.PresupuestosTpv_Cabecera Then
            Grid_cabeceras.DataSource = DatosPresupuestos.PresupuestosTpv_Cabecera
            ' Both buttons are disabled only on the rebinding path. When the header grid is
            ' already bound to the table, their current state is left untouched.
            BotonImprimir.Enabled = False
            BotonSeleccionar.Enabled = False
        End If
        If Grid_lineas.DataSource IsNot DatosPresupuestos.PresupuestosTpv_Lineas Then
            Grid_lineas.DataSource = DatosPresupuestos.PresupuestosTpv_Lineas
        End If
        ' Scrollbars appear only when needed. The visible header columns total 480 units of width
        ' (15+55+30+200+70+50+60).
        Grid_cabeceras.DisplayLayout.Scrollbars = UltraWinGrid.Scrollbars.Automatic
        Dim Band As UltraWinGrid.UltraGridBand = Grid_cabeceras.DisplayLayout.Bands(0)
        With Band
            Dim oc As Integer
            .Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = DefaultableBoolean.False
            .Override.AllowUpdate = DefaultableBoolean.False

            ' Every column is first hidden and made non-activatable, so only the columns listed
            ' below appear. A new table column stays hidden unless it is added to that list.
            For oc = 0 To .Columns.Count - 1
                .Columns(oc).Hidden = True
                .Columns(oc).CellActivation = UltraWinGrid.Activation.Disabled
            Next

            ' These keys must match the header table's column names exactly.
            .Columns("Numero").Hidden = False
            .Columns("Fecha").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False
            .Columns("Importe").Hidden = False
            .Columns("Telefono_Cliente").Hidden = False
            .Columns("Empleado").Hidden = False
            .Columns("PasadoA_Comanda").Hidden = False

            ' Visible positions run 0 to 6, putting the PasadoA_Comanda flag first and the amount
            ' last, regardless of column order in the table.
            .Columns("PasadoA_Comanda").Header.VisiblePosition = 0
            .Columns("Numero").Header.VisiblePosition = 1
            .Columns("Fecha").Header.VisiblePosition = 2
            .Columns("Empleado").Header.VisiblePosition = 3
            .Columns("Nombre_Cliente").Header.VisiblePosition = 4
            .Columns("Telefono_Cliente").Header.VisiblePosition = 5
            .Columns("Importe").Header.VisiblePosition = 6

            ' These two captions come from Traduc by numeric key, while the other captions are
            ' fixed Spanish literals.
            .Columns("Fecha").Header.Caption = Traduc(3369)
            .Columns("Nombre_Cliente").Header.Caption = Traduc(4041)

            .Columns("Numero").Header.Caption = "Núm."
            .Columns("Importe").Header.Caption = "Importe"
            .Columns("Telefono_Cliente").Header.Caption = "Teléf."
            .Columns("Empleado").Header.Caption = "Emp."
            .Columns("PasadoA_Comanda").Header.Caption = "T"


            ' {LOC} makes the mask use the current locale's date separator, with a two-digit year.
            .Columns("Fecha").MaskInput = "{LOC}dd/mm/yy"

            .Columns("Fecha").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("PasadoA_Comanda").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

            .Columns("Nombre_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Telefono_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Empleado").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Numero").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            ' Each header alignment is copied from its cell alignment, so headers stay lined up
            ' with their data if a cell alignment above is changed.
            .Columns("Fecha").Header.Appearance.TextHAlign = .Columns("Fecha").CellAppearance.TextHAlign
            .Columns("PasadoA_Comanda").Header.Appearance.TextHAlign = .Columns("PasadoA_Comanda").CellAppearance.TextHAlign

            .Columns("Nombre_Cliente").Header.Appearance.TextHAlign = .Columns("Nombre_Cliente").CellAppearance.TextHAlign
            .Columns("Telefono_Cliente").Header.Appearance.TextHAlign = .Columns("Telefono_Cliente").CellAppearance.TextHAlign
            .Columns("Empleado").Header.Appearance.TextHAlign = .Columns("Empleado").CellAppearance.TextHAlign
            .Columns("Numero").Header.Appearance.TextHAlign = .Columns("Numero").CellAppearance.TextHAlign
            .Columns("Importe").Header.Appearance.TextHAlign = .Columns("Importe").CellAppearance.TextHAlign

            .Columns("PasadoA_Comanda").Width = 15
            .Columns("Fecha").Width = 55
            .Columns("Empleado").Width = 30
            .Columns("Nombre_Cliente").Width = 200
            .Columns("Telefono_Cliente").Width = 70
            .Columns("Numero").Width = 50
            .Columns("Importe").Width = 60
        End With


        ' The lines grid has no scrollbars. Its five visible columns total 370 units
        ' (50+185+50+35+50), and anything outside the control's visible area cannot be scrolled
        ' to.
        Grid_lineas.DisplayLayout.Scrollbars = UltraWinGrid.Scrollbars.None
        Dim Band1 As UltraWinGrid.UltraGridBand = Grid_lineas.DisplayLayout.Bands(0)
        With Band1
            Dim oc As Integer
            .Override.AllowAddNew = UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = DefaultableBoolean.False
            .Override.AllowUpdate = DefaultableBoolean.False

            ' Same hide-everything-then-reveal pattern as the header grid, which also disables
            ' every cell.
            For oc = 0 To .Columns.Count - 1
                .Columns(oc).Hidden = True
                .Columns(oc).CellActivation = UltraWinGrid.Activation.Disabled
            Next

            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Dto_Pct").Hidden = False
            .Columns("Total_Linea").Hidden = False


            .Columns("Unidades").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Precio").Header.VisiblePosition = 2
            .Columns("Dto_Pct").Header.VisiblePosition = 3
            .Columns("Total_Linea").Header.VisiblePosition = 4

            ' Quantity and description captions come from Traduc, while the remaining three are
            ' literal text.
            .Columns("Unidades").Header.Caption = Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traduc(3794)

            .Columns("Precio").Header.Caption = "Precio"
            .Columns("Dto_Pct").Header.Caption = "Dto"
            .Columns("Total_Linea").Header.Caption = "Total"

            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Dto_Pct").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total_Linea").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            ' Header alignments copy the cell alignments set just above, keeping the numeric
            ' headers right-aligned with their values.
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign

            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Dto_Pct").Header.Appearance.TextHAlign = .Columns("Dto_Pct").CellAppearance.TextHAlign
            .Columns("Total_Linea").Header.Appearance.TextHAlign = .Columns("Total_Linea").CellAppearance.TextHAlign

            .Columns("Unidades").Width = 50
            .Columns("Descripcion").Width = 185
            .Columns("Precio").Width = 50
            .Columns("Dto_Pct").Width = 35
            .Columns("Total_Linea").Width = 50


        End With

        ' Number formats are applied after the band layout. Dto_Pct uses the same price-format
        ' helper as the monetary columns, not a separate percentage format.
        Grid_lineas.AsignarFormatoUnidades("Unidades", 0)
        Grid_lineas.AsignarFormatoPrecio("Precio", 0)
        Grid_lineas.AsignarFormatoPrecio("Dto_Pct", 0)
        Grid_lineas.AsignarFormatoPrecio("Total_Linea", 0)
        ' The header grid's Importe column gets the same price format as the line amounts, so a
        ' header total and its line totals display consistently.
        Grid_cabeceras.AsignarFormatoPrecio("Importe", 0)

        ' The labels take whatever the two date fields hold at this moment, so the fields must be
        ' set before this routine runs to show the intended range.
        LabelFechaIni.Value = sFechaInicio
        LabelFechaFin.Value = sFechaFin

    End Sub


#End Region

End Class
