' Lays out DocumentsGrid as a three-level view of documents: header rows, their lines and their
' payments. ConfigureGrids first sets grid-wide editing rules and header styling. For each band it
' then hides every column, re-shows only the ones to display, and assigns their captions, order,
' widths, numeric masks and alignment. The line and payment bands get extra unbound columns before
' their hide loops, so those columns follow the same hide and re-show rules. Grid-wide fit and
' row-activation settings come last, and the fit setting turns the stored widths into proportions.
Partial Public Class DocumentGridForm
    Inherits CapaUtil.FormBaseVisualConPie
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents FirstButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents PreviousButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchLabel As System.Windows.Forms.Label
    Friend WithEvents NextButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents SubtotalLabel As System.Windows.Forms.Label
    Friend WithEvents TotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents SubtotalFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TaxLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerLabel As System.Windows.Forms.Label
    Friend WithEvents CustomerNameLabel As System.Windows.Forms.Label
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents AmountFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents QuantityLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents UnitPriceLabel As System.Windows.Forms.Label
    Friend WithEvents LineTotalLabel As System.Windows.Forms.Label
    Friend WithEvents EmployeeLabel As System.Windows.Forms.Label
    Friend WithEvents DiscountAmountLabel As System.Windows.Forms.Label
    Friend WithEvents TransactionLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentAmountLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentDescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentTotalLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentCountLabel As System.Windows.Forms.Label
    Friend WithEvents AddLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RemoveLineButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DocumentsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DocumentsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DocumentsDataSet As CapaDatos.DsDocumentos
    Friend WithEvents LinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LineFormat As CapaUtil.TellaNoLabelFormat

    ''' <summary>
    ''' Bands and columns are looked up by key, so the grid's data source must already provide
    ''' Documentos_Cabecera and its two child bands when this runs. The Exists checks let it run
    ''' more than once without adding the unbound columns again.
    ''' </summary>
    Private Sub ConfigureGrids()

        With DocumentsGrid.DisplayLayout.Override

            ' The grid is read-only, so rows can't be added, deleted or edited through it.
            .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
            .AllowDelete = Infragistics.Win.DefaultableBoolean.False
            .AllowUpdate = Infragistics.Win.DefaultableBoolean.False

            .HeaderAppearance.ForeColor = Color.FromArgb(192, 0, 0)
            .HeaderAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            ' The header font scales with ClsAutoScale.ProporcionHeight; for example, a factor of
            ' 1.5 gives 13.5 points.
            .HeaderAppearance.FontData.SizeInPoints = 9.0F * CapaUtil.ClsAutoScale.ProporcionHeight
            .HeaderAppearance.FontData.Name = "Arial"


        End With

        With DocumentsGrid.DisplayLayout.Bands("Documentos_Cabecera")

            Dim i As Integer

            ' Hiding every column first keeps any extra column from the data source out of view
            ' unless it is re-shown below.
            For i = 0 To .Columns.Count - 1

                .Columns(i).Hidden = True

            Next

            .Columns("Numero_Documento").Hidden = False
            .Columns("Fecha").Hidden = False
            .Columns("Total_Con_Propina").Hidden = False
            .Columns("Codigo_Cliente").Hidden = False
            .Columns("Nombre_Cliente").Hidden = False

            .Columns("Numero_Documento").Header.Caption = Traducs.Traducs.Traduc(4575)
            .Columns("Total_Con_Propina").Header.Caption = Traducs.Traducs.Traduc(4576)
            .Columns("Codigo_Cliente").Header.Caption = Traducs.Traducs.Traduc(4041)
            .Columns("Nombre_Cliente").Header.Caption = Traducs.Traducs.Traduc(4043)
            .Columns("Fecha").Header.Caption = Traducs.Traducs.Traduc(3369)

            ' The mask allows a sign, up to ten integer digits and zDecimales.PrecioParaTotal
            ' decimals, with locale separators. With 2 decimals it reads {LOC}{double:-10.2}.
            .Columns("Total_Con_Propina").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            .Columns("Total_Con_Propina").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Numero_Documento").Header.VisiblePosition = 0
            .Columns("Fecha").Header.VisiblePosition = 1
            .Columns("Total_Con_Propina").Header.VisiblePosition = 2
            .Columns("Codigo_Cliente").Header.VisiblePosition = 3
            .Columns("Nombre_Cliente").Header.VisiblePosition = 4

            ' Because AutoFitStyle is ResizeAllColumns, these widths act as proportions. They
            ' total 670, so Nombre_Cliente gets about 45% of the grid's width.
            .Columns("Numero_Documento").Width = 130
            .Columns("Fecha").Width = 80
            .Columns("Codigo_Cliente").Width = 60
            .Columns("Nombre_Cliente").Width = 300
            .Columns("Total_Con_Propina").Width = 100


        End With

        With DocumentsGrid.DisplayLayout.Bands("FK_Documentos_Lineas_Documentos_Cabecera1")

            ' The line band is forced visible and has no expansion indicators, so lines appear
            ' under their document without an expand control.
            .Hidden = False
            .Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never

            ' PrecioAlfa and TotalAlfa are added before the hide loop, so they are hidden with the
            ' rest and then re-shown on purpose. The Exists checks avoid adding the same key twice
            ' on a repeated call.
            If Not .Columns.Exists("PrecioAlfa") Then .Columns.Add("PrecioAlfa")
            If Not .Columns.Exists("TotalAlfa") Then .Columns.Add("TotalAlfa")

            Dim i As Integer

            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next

            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("PrecioAlfa").Hidden = False
            .Columns("TotalAlfa").Hidden = False
            .Columns("Empleado").Hidden = False
            .Columns("Dto1_Importe").Hidden = False

            ' Swap exchanges the positions of two columns, so Unidades moves to where Descripcion
            ' was. Each unbound column takes the place of Precio or Total_Linea, which stay
            ' hidden.
            .Columns("Unidades").Swap(.Columns("Descripcion"))
            .Columns("PrecioAlfa").Swap(.Columns("Precio"))
            .Columns("TotalAlfa").Swap(.Columns("Total_Linea"))

            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3529)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
            .Columns("PrecioAlfa").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("TotalAlfa").Header.Caption = Traducs.Traducs.Traduc(3777)
            .Columns("Empleado").Header.Caption = Traducs.Traducs.Traduc(3531)
            .Columns("Dto1_Importe").Header.Caption = "Dto"
            .Columns("Num_Transaccion_Balanza").Header.Caption = Traducs.Traducs.Traduc(13943)

            ' The visible widths here total 300 because Num_Transaccion_Balanza stays hidden, so
            ' Descripcion gets about 35% of the width.
            .Columns("Unidades").Width = 35
            .Columns("Descripcion").Width = 105
            .Columns("PrecioAlfa").Width = 45
            .Columns("TotalAlfa").Width = 45
            .Columns("Empleado").Width = 35
            .Columns("Dto1_Importe").Width = 35
            .Columns("Num_Transaccion_Balanza").Width = 70


            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            ' Masks are set on the hidden bound columns Precio and Total_Linea, while alignment is
            ' set on the visible unbound columns that take their place.
            .Columns("Precio").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Precio & "}"
            .Columns("PrecioAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Total_Linea").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            .Columns("TotalAlfa").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            .Columns("Dto1_Importe").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
            .Columns("Dto1_Importe").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        End With

        With DocumentsGrid.DisplayLayout.Bands("Documentos_Cabecera_Documentos_Pagos")

            ' DescFP is added as an unbound column before the hide loop, as in the line band. It
            ' is shown first, with a 70 to 30 width split against Importe_Pago.
            If Not .Columns.Exists("DescFP") Then .Columns.Add("DescFP")

            Dim i As Integer

            For i = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
            Next

            .Columns("DescFP").Hidden = False
            .Columns("Importe_Pago").Hidden = False

            .Columns("DescFP").Header.VisiblePosition = 0
            .Columns("Importe_Pago").Header.VisiblePosition = 1

            .Columns("DescFP").Header.Caption = Traducs.Traducs.Traduc(71)
            .Columns("Importe_Pago").Header.Caption = Traducs.Traducs.Traduc(1072)

            .Columns("DescFP").Width = 70
            .Columns("Importe_Pago").Width = 30

            .Columns("Importe_Pago").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Precio & "}"
            .Columns("DescFP").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Importe_Pago").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

            ' Header alignment matches cell alignment, so each caption sits over its values.
            .Columns("DescFP").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Importe_Pago").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Right

        End With

        DocumentsGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
        ' Clicking any cell activates its row, but both selection types are None, so nothing is
        ' selected. The navy and white active-row appearance is the only highlight of the current
        ' row.
        DocumentsGrid.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        DocumentsGrid.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        DocumentsGrid.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        DocumentsGrid.DisplayLayout.Override.ActiveRowAppearance.BackColor = Color.Navy
        DocumentsGrid.DisplayLayout.Override.ActiveRowAppearance.ForeColor = Color.White

    End Sub

End Class
