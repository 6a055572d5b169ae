' Lays out the read-only, hierarchical order-detail grid (OrderDetailGrid) that this form uses.
' ConfigureDetailGrid works through bands 0 to 8 of the grid. In each band it hides and disables
' every column, then shows a fixed set of columns with translated captions, alignment, input masks
' and widths. Two widths for the supplement and line-discount columns are computed once from
' AppSettings.Config and shared by several bands, so those bands keep the same overall row width
' whichever options are on. The grid must already have a bound schema with at least nine bands and
' these column names, or the band and column lookups fail.
Partial Public Class AutoOrderConsoleForm

    Private Color1 As System.Drawing.Color
    Private Color2 As System.Drawing.Color
    Private Color3 As System.Drawing.Color
    Private Color4 As System.Drawing.Color
    ''' <summary>
    ''' Typed tables from the CapaDatos datasets; like every reference field here, they stay Nothing
    ''' until something assigns them.
    ''' </summary>
    Private MessagesTable As CapaDatos.DsJalsavelnda.Jalsavelnda_MensajesDataTable
    Private OrderHeadersTable As CapaDatos.DsComandas.Comandas_CabeceraDataTable
    Private OrderHeadersTable2 As CapaDatos.DsComandas.Comandas_CabeceraDataTable
    Private Number1 As Integer
    Private Amount1 As Decimal
    Private Amount2 As Decimal
    Private Number2 As Integer
    Private Amount3 As Decimal
    Private Amount4 As Decimal
    Private Flag1 As Boolean
    Private Flag2 As Boolean
    Private Flag3 As Boolean
    Private Flag4 As Boolean
    Private Flag5 As Boolean
    Private Flag6 As Boolean
    Private Color5 As System.Drawing.Color
    Private Color6 As System.Drawing.Color
    Private Color7 As System.Drawing.Color
    Private Color8 As System.Drawing.Color
    Private Color9 As System.Drawing.Color
    Private Color10 As System.Drawing.Color
    Private Color11 As System.Drawing.Color
    Private Color12 As System.Drawing.Color
    ''' <summary>
    ''' Three tab positions. CurrentTab starts as Primary, the first member with value 0, until it
    ''' is assigned.
    ''' </summary>
    Private Enum OrderTab
        Primary
        Secondary
        Tertiary
    End Enum
    Private CurrentTab As OrderTab
    ''' <summary>
    ''' The bands use two width budgets. Band 0 sums to 490: with both options on,
    ''' 60+200+55+55+55+65, and with both off, 60+310+55+0+0+65. Bands 2, 4, 5, 7 and 8, and band 1
    ''' through the loop, sum to 430. Bands 3 and 6 sum to 370. Because AutoFitStyle is set to
    ''' ResizeAllColumns at the end, these widths act as proportions of the visible grid width
    ''' rather than exact pixels.
    ''' </summary>
    Private Sub ConfigureDetailGrid()

        Dim supplementWidth As Integer
        Dim discountWidth As Integer

        ' Each optional column gets 55 when its feature is enabled and 0 otherwise. The same
        ' values are later subtracted from Descripcion, so enabling a feature narrows the
        ' description instead of widening the row.
        If AppSettings.Config.Con_Suplementos Then
            supplementWidth = 55
        Else
            supplementWidth = 0
        End If

        If AppSettings.Config.Con_Dto_Linea Then
            discountWidth = 55
        Else
            discountWidth = 0
        End If

        ' The root band is the only one that keeps column headers. It is also the only band that
        ' shows Suplemento and Descuento conditionally.
        With OrderDetailGrid.DisplayLayout.Bands(0)
            Dim col As Integer
            ' Hiding and disabling every column first means any column the schema has beyond the
            ' named ones stays invisible and can't be activated. The columns shown afterwards keep
            ' the Disabled activation, so no cell in this band is editable.
            For col = 0 To .Columns.Count - 1
                .Columns(col).Hidden = True
                .Columns(col).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            ' Visibility and width both follow the same flags. A disabled option gives a hidden
            ' column with width 0, so it takes no space in the 490 total.
            .Columns("Suplemento").Hidden = Not AppSettings.Config.Con_Suplementos
            .Columns("Descuento").Hidden = Not AppSettings.Config.Con_Dto_Linea
            .Columns("Total").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("Suplemento").Header.Caption = Traducs.Traducs.Traduc(4399)
            .Columns("Descuento").Header.Caption = Traducs.Traducs.Traduc(4161)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)
            ' Locale-aware numeric mask that allows a sign, up to ten integer digits, and as many
            ' decimals as CapaUtil.zDecimales.Uds supplies.
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Suplemento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descuento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            ' Each header's alignment is copied from its cell alignment, so headers and values
            ' line up. The cell assignments above must therefore come first.
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Suplemento").Header.Appearance.TextHAlign = .Columns("Suplemento").CellAppearance.TextHAlign
            .Columns("Descuento").Header.Appearance.TextHAlign = .Columns("Descuento").CellAppearance.TextHAlign
            .Columns("Total").Header.Appearance.TextHAlign = .Columns("Total").CellAppearance.TextHAlign
            .Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("Suplemento").Width = supplementWidth
            .Columns("Descuento").Width = discountWidth
            .Columns("Unidades").Width = 60
            ' Example: with both options on, 310-55-55 gives 200. With only supplements on, 310-55
            ' gives 255.
            .Columns("Descripcion").Width = 310 - supplementWidth - discountWidth
            .Columns("Precio").Width = 55
            .Columns("Total").Width = 65
        End With

        ' In band 2 the optional widths are moved from Descripcion to Total instead of being
        ' removed. With both options on, Descripcion is 155 and Total is 175, and the row still
        ' sums to 430. This band has no Suplemento or Descuento columns of its own.
        With OrderDetailGrid.DisplayLayout.Bands(2)
            ' Headers are hidden on this and every later band, yet captions are still assigned to
            ' the visible columns.
            .ColHeadersVisible = False
            Dim col As Integer
            For col = 0 To .Columns.Count - 1
                .Columns(col).Hidden = True
                .Columns(col).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Total").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3924)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Total").Header.Appearance.TextHAlign = .Columns("Total").CellAppearance.TextHAlign
            .Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("Unidades").Width = 45
            .Columns("Descripcion").Width = 265 - supplementWidth - discountWidth
            .Columns("Precio").Width = 55
            ' 65+55+55 gives 175 when both options are on. That keeps Total right-aligned under
            ' the same overall width as the rows that omit the optional columns.
            .Columns("Total").Width = 65 + supplementWidth + discountWidth
        End With

        ' Band 4 shows only units and description, 45+385=430. Unlike the other bands, it sets no
        ' input mask on Unidades.
        With OrderDetailGrid.DisplayLayout.Bands(4)
            .ColHeadersVisible = False
            Dim col As Integer
            For col = 0 To .Columns.Count - 1
                .Columns(col).Hidden = True
                .Columns(col).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3923)
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Unidades").Width = 45
            .Columns("Descripcion").Width = 385
        End With

        ' Band 5 always shows Suplemento, whatever Con_Suplementos says, with a fixed width of 55.
        ' Descripcion is shortened to 330 so the row stays at 430.
        With OrderDetailGrid.DisplayLayout.Bands(5)
            .ColHeadersVisible = False
            Dim col As Integer
            For col = 0 To .Columns.Count - 1
                .Columns(col).Hidden = True
                .Columns(col).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Suplemento").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3922)
            .Columns("Suplemento").Header.Caption = Traducs.Traducs.Traduc(4399)
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Suplemento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Suplemento").Header.Appearance.TextHAlign = .Columns("Suplemento").CellAppearance.TextHAlign
            .Columns("Unidades").Width = 45
            .Columns("Descripcion").Width = 330
            .Columns("Suplemento").Width = 55
        End With

        ' Bands 1, 3 and 6 share one two-column layout. The loop maps step 1, 2 and 3 to those
        ' band indexes instead of repeating the block.
        Dim bandIndex As Integer = 1
        For [step] As Integer = 1 To 3
            Select Case [step]
                Case 1
                    bandIndex = 1
                Case 2
                    bandIndex = 3
                Case 3
                    bandIndex = 6
            End Select
            With OrderDetailGrid.DisplayLayout.Bands(bandIndex)
                .ColHeadersVisible = False
                Dim col As Integer
                For col = 0 To .Columns.Count - 1
                    .Columns(col).Hidden = True
                    .Columns(col).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
                Next
                .Columns("Unidades").Hidden = False
                .Columns("Descripcion").Hidden = False
                .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
                .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3705)
                .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
                .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
                .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
                .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
                .Columns("Unidades").Width = 45
                ' Band 1 gets the 430 budget (45+385). Bands 3 and 6 get 370 (45+325), a narrower
                ' description than every other child band.
                If bandIndex = 1 Then
                    .Columns("Descripcion").Width = 385
                Else
                    .Columns("Descripcion").Width = 325
                End If
            End With
        Next

        ' Bands 7 and 8 repeat band 2's layout exactly, including moving the optional widths into
        ' Total. They differ from each other only in the Descripcion caption.
        With OrderDetailGrid.DisplayLayout.Bands(7)
            .ColHeadersVisible = False
            Dim col As Integer
            For col = 0 To .Columns.Count - 1
                .Columns(col).Hidden = True
                .Columns(col).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Total").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Total").Header.Appearance.TextHAlign = .Columns("Total").CellAppearance.TextHAlign
            .Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("Unidades").Width = 45
            ' Same trade-off as band 2: 265-s-d here and 65+s+d on Total keep the four columns
            ' summing to 430.
            .Columns("Descripcion").Width = 265 - supplementWidth - discountWidth
            .Columns("Precio").Width = 55
            .Columns("Total").Width = 65 + supplementWidth + discountWidth
        End With
        With OrderDetailGrid.DisplayLayout.Bands(8)
            .ColHeadersVisible = False
            Dim col As Integer
            For col = 0 To .Columns.Count - 1
                .Columns(col).Hidden = True
                .Columns(col).CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Total").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3924)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Total").Header.Appearance.TextHAlign = .Columns("Total").CellAppearance.TextHAlign
            .Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True
            .Columns("Unidades").Width = 45
            ' Same width rule as band 7. A change to one of the 265, 55 or 65 constants should be
            ' made in bands 2, 7 and 8 together to keep their columns aligned.
            .Columns("Descripcion").Width = 265 - supplementWidth - discountWidth
            .Columns("Precio").Width = 55
            .Columns("Total").Width = 65 + supplementWidth + discountWidth
        End With

        ' Only the root band sits flush left. The loop indents every other band by 30, including
        ' any band beyond index 8, so child rows read as nested under their parent row.
        OrderDetailGrid.DisplayLayout.Bands(0).Indentation = 0
        For band As Integer = 1 To OrderDetailGrid.DisplayLayout.Bands.Count - 1
            OrderDetailGrid.DisplayLayout.Bands(band).Indentation = 30
        Next

        ' Only a vertical scrollbar is shown. Horizontal overflow is avoided by the autofit set
        ' below rather than by scrolling.
        OrderDetailGrid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical

        ' Row and cell borders are made fully transparent through the layout override, which
        ' applies to all bands at once.
        OrderDetailGrid.DisplayLayout.Override.RowAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        OrderDetailGrid.DisplayLayout.Override.CellAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        ' ResizeAllColumns scales every visible column to fill the grid width. The fixed widths
        ' set earlier therefore only fix each column's share, and the 490, 430 and 370 budgets
        ' keep those shares consistent between bands.
        OrderDetailGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

    End Sub

End Class
