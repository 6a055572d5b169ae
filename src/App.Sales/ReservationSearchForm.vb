' Sets up a form for browsing reservations, with a read-only grid of reservation headers and a
' read-only grid of their article lines, bound to the header and line tables of
' ReservationDataSet. The load routine first lays out both grids, then binds them, then resets the
' date range, the action buttons and the total and advance displays. The terminal parameters row
' decides whether the line discount column appears and how wide the description is. That row must
' be assigned before the form loads, because the load routine reads it for the discount column.
Imports CapaDatos
Imports CapaDatos.DsImpresoras
Imports CapaRecursos
Imports CapaUtil
Imports Traducs.Traducs
Imports Infragistics.Win

Partial Public Class ReservationSearchForm
    Inherits FormBaseVisualConPie

    Private _referenceDate As Date
    ''' <summary>
    ''' Shown in StartDateLabel when the form loads; _endDate plays the same part for EndDateLabel.
    ''' </summary>
    Private _startDate As Date
    Private _endDate As Date
    Private _amount As Decimal
    Private _customerCode As String
    Private _reloadData As Boolean
    Private _selectionDone As Boolean
    ''' <summary>
    ''' Its Con_Dto_Linea flag switches the discount column of the lines grid on or off.
    ''' </summary>
    Private _terminalParameters As DsParametrosTpv.ParametrosDelTerminalRow
    Private _receiptPrinter As ImpresorasRow
    Private _summaryPrinter As ImpresorasRow

    Private Sub ReservationSearchForm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.HeadersGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        With Me.HeadersGrid.DisplayLayout.Bands(0)

            .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

            Dim x As Integer
            ' Every column is hidden and set to NoEdit first, so any other column in the band
            ' stays invisible and read-only unless it is explicitly shown below.
            For x = 0 To .Columns.Count - 1
                .Columns(x).Hidden = True
                .Columns(x).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next

            .Columns("Fecha").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False

            .Columns("Fecha").Header.VisiblePosition = 0
            .Columns("Nombre_Cliente").Header.VisiblePosition = 1

            .Columns("Fecha").Header.Caption = Traduc(3369)
            .Columns("Nombre_Cliente").Header.Caption = Traduc(4041)


            .Columns("Fecha").MaskInput = "{LOC}dd/mm/yy"

            .Columns("Fecha").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
            .Columns("Nombre_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left

            ' The header takes its alignment from the cell only once, here, so a later change to
            ' the cell alignment must also repeat this copy.
            .Columns("Fecha").Header.Appearance.TextHAlign = .Columns("Fecha").CellAppearance.TextHAlign
            .Columns("Nombre_Cliente").Header.Appearance.TextHAlign = .Columns("Nombre_Cliente").CellAppearance.TextHAlign

            .Columns("Fecha").Width = 89
            ' Integer division gives 225 * 105 \ 100 = 23625 \ 100 = 236 pixels.
            .Columns("Nombre_Cliente").Width = 225 * 105 \ 100

        End With

        ' La columna del descuento hay que ocultarla si así lo han 
        ' determinado en los parámetros del Tpv.
        Dim Ancho_Dto As Integer = 0
        ' Ancho_Dto is both the discount column width and the amount taken from the description,
        ' so the lines stay 344 wide either way: 40+164+50+40+50 with the discount, or
        ' 40+204+50+0+50 without it.
        If _terminalParameters.Con_Dto_Linea Then Ancho_Dto = 40

        Me.LinesGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None


        With Me.LinesGrid.DisplayLayout.Bands(0)

            .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False

            Dim i As Integer
            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next

            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            ' When discounts are off, the column is hidden and also gets width 0 below, so it
            ' takes no space.
            .Columns("Dto_Importe").Hidden = Not _terminalParameters.Con_Dto_Linea
            .Columns("Total_Linea").Hidden = False

            .Columns("Unidades").Header.VisiblePosition = 0
            .Columns("Descripcion").Header.VisiblePosition = 1
            .Columns("Precio").Header.VisiblePosition = 2
            .Columns("Dto_Importe").Header.VisiblePosition = 3
            .Columns("Total_Linea").Header.VisiblePosition = 4

            .Columns("Unidades").Header.Caption = Traduc(3919)   ' "Uds."
            .Columns("Descripcion").Header.Caption = Traduc(3794)    ' "Descripción"
            .Columns("Dto_Importe").Header.Caption = Traduc(4161)    ' "Dto"
            .Columns("Total_Linea").Header.Caption = Traduc(3777)    ' "Total"
            .Columns("Precio").Header.Caption = Traduc(3530)    ' "Precio"


            ' Poner la alineación horizontal dentro de la columna
            ' y justificar también las cabeceras de las columnas
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left

            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Dto_Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total_Linea").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign

            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Dto_Importe").Header.Appearance.TextHAlign = .Columns("Dto_Importe").CellAppearance.TextHAlign
            .Columns("Total_Linea").Header.Appearance.TextHAlign = .Columns("Total_Linea").CellAppearance.TextHAlign


            .Columns("Unidades").Width = 40
            .Columns("Descripcion").Width = 204 - Ancho_Dto
            .Columns("Precio").Width = 50
            .Columns("Dto_Importe").Width = Ancho_Dto
            .Columns("Total_Linea").Width = 50

        End With

        ' The grid's own formatting helpers give units, price and the two amount columns their
        ' number formats; discount and total share the total-style price format.
        LinesGrid.AsignarFormatoUnidades("Unidades", 0)
        LinesGrid.AsignarFormatoPrecio("Precio", 0)
        LinesGrid.AsignarFormatoPrecioParaTotal("Dto_Importe", 0)
        LinesGrid.AsignarFormatoPrecioParaTotal("Total_Linea", 0)

        ' Ojo es la banda de uno no es la banda principal
        ' que es el 0, esta banda de uno es la que tiene las sublíneas
        ' Cuando hay artículos con modificadores.
        Me.LinesGrid.DisplayLayout.Bands(1).Indentation = Me.LinesGrid.DisplayLayout.Bands(0).Columns("Unidades").Width

        ' Binding happens only after both layouts are configured, so the grids show the
        ' reservation tables with the column setup above.
        Me.HeadersGrid.DataSource = Me.ReservationDataSet.ReservaArticulos_Cabecera
        Me.LinesGrid.DataSource = Me.ReservationDataSet.ReservaArticulos_Lineas


        Me.StartDateLabel.Value = _startDate
        Me.EndDateLabel.Value = _endDate

        ' Both date labels get the same limit value from CapaUtil.zSQL.FechaMinima.
        Me.StartDateLabel.VerFechaLimite = CapaUtil.zSQL.FechaMinima()
        Me.EndDateLabel.VerFechaLimite = CapaUtil.zSQL.FechaMinima()

        ' Delete, print and select stay disabled on load, because nothing in this routine selects
        ' a reservation.
        Me.DeleteReservationButton.Enabled = False
        Me.PrintReceiptButton.Enabled = False
        Me.SelectButton.Enabled = False

        ' Captions are cleared and both amounts are set to 0D, so the total and advance areas
        ' start out empty.
        Me.TotalCaption.Text = ""
        Me.TotalValue.Value = 0D
        Me.TotalValue.VerCeros = False

        Me.AdvanceCaption.Text = ""
        Me.AdvanceValue.Value = 0D
        Me.AdvanceValue.VerCeros = False

        ' ResizeAllColumns scales every visible column to fit the grid width, so the pixel widths
        ' set above act as proportions, not fixed sizes.
        Me.HeadersGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        Me.LinesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

    End Sub


End Class
