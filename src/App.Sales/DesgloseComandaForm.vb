' Formats the multi-band line grid GridLineas so that it can only be viewed, not edited.
' ConfigurarGrid walks bands 0 to 8 in turn. In each band it hides every column and makes it
' read-only, then shows a few columns with translated captions, a unit mask, alignment and fixed
' widths. The flags ConSupelmentos and ConDescuentos must be set before it runs, because they
' decide the Suplemento and Descuento widths. Those widths are taken out of Descripcion and, in
' the child bands, added to Total, so that the Precio and Total columns line up across bands.
#Region " Imports "

Imports Infragistics.Win.UltraWinGrid

Imports Infragistics.Win.UltraWinEditors

Imports CapaRecursos

Imports CapaDatos

Imports CapaUtil

Imports System.Drawing
Imports System.Windows.Forms.PictureBox
Imports System.Windows.Forms
#End Region

Partial Public Class DesgloseComandaForm
    Dim Editando As Boolean
    Dim TotalComanda As Decimal
    Dim TipoDesglose As ModTiposTpv.TiposDesgloseComandas

    ''' <summary>
    ''' Each flag adds a 55-wide column to band 0 when true. ConfigurarGrid reads them only when it
    ''' runs, so changing them later has no effect until it runs again.
    ''' </summary>
    Dim ConSupelmentos As Boolean
    Dim ConDescuentos As Boolean

    ''' <summary>
    ''' An event handler that rebuilds the layout of every listed band from scratch. It expects the
    ''' bound data to expose at least nine bands, and Unidades and Descripcion columns in each. A
    ''' band or column name that is missing makes the indexer throw.
    ''' </summary>
    Private Sub ConfigurarGrid(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim AnchoSuplemento As Integer
        ' S and D are the widths of the optional columns, 55 or 0 each. Every band that depends on
        ' them adds and subtracts the same amounts, so its total design width stays fixed
        ' whichever flags are set.
        If ConSupelmentos Then
            AnchoSuplemento = 55
        Else
            AnchoSuplemento = 0
        End If
        Dim AnchoDescuento As Integer
        If ConDescuentos Then
            AnchoDescuento = 55
        Else
            AnchoDescuento = 0
        End If
        Dim NumBanda As Integer

        'Lineas
        With GridLineas.DisplayLayout.Bands(0)
            ' Hiding everything and blocking edits first means any extra column in the data source
            ' stays invisible and read-only unless it is unhidden below.
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Suplemento").Hidden = Not ConSupelmentos
            .Columns("Descuento").Hidden = Not ConDescuentos
            .Columns("Total").Hidden = False
            ' Captions come from the translation table by numeric key. The same key is reused for
            ' the same column in every band.
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("Suplemento").Header.Caption = Traducs.Traducs.Traduc(4399)
            .Columns("Descuento").Header.Caption = Traducs.Traducs.Traduc(4161)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)
            ' The Infragistics mask formats Unidades to the current locale as a signed number with
            ' up to 10 integer digits and zDecimales.Uds decimals.
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Suplemento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descuento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            ' Each header copies its cell's alignment so the titles sit over the values in the
            ' same way.
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Suplemento").Header.Appearance.TextHAlign = .Columns("Suplemento").CellAppearance.TextHAlign
            .Columns("Descuento").Header.Appearance.TextHAlign = .Columns("Descuento").CellAppearance.TextHAlign
            .Columns("Total").Header.Appearance.TextHAlign = .Columns("Total").CellAppearance.TextHAlign
            .Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.[True]
            .Columns("Suplemento").Width = AnchoSuplemento
            .Columns("Descuento").Width = AnchoDescuento
            .Columns("Unidades").Width = 60
            ' The top band always adds up to 490, for example with S=55 and D=0: 60 + 255 + 55 +
            ' 55 + 0 + 65 = 490. Total therefore spans 425 to 490, and Precio spans 370-S-D to
            ' 425-S-D.
            .Columns("Descripcion").Width = 310 - AnchoSuplemento - AnchoDescuento
            .Columns("Precio").Width = 55
            .Columns("Total").Width = 65
        End With

        'Suplementos
        With GridLineas.DisplayLayout.Bands(2)
            ' Only band 0 shows column headers, so the child bands read as indented rows under one
            ' header line.
            .ColHeadersVisible = False
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Total").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3924)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Total").Header.Appearance.TextHAlign = .Columns("Total").CellAppearance.TextHAlign
            .Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.[True]
            .Columns("Unidades").Width = 45
            ' With the 60 indentation, 60 + 45 + (265-S-D) = 370-S-D, so Precio starts exactly
            ' where it does in band 0.
            .Columns("Descripcion").Width = 265 - AnchoSuplemento - AnchoDescuento
            .Columns("Precio").Width = 55
            ' Suplemento and Descuento are hidden here, so their width goes into Total. Total then
            ' ends at 490 and covers the same span as band 0's Suplemento, Descuento and Total.
            ' With S=55 and D=0, Total is 120 wide.
            .Columns("Total").Width = 65 + AnchoSuplemento + AnchoDescuento
        End With

        'Fastfood
        With GridLineas.DisplayLayout.Bands(4)
            .ColHeadersVisible = False
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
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
            ' With no price columns, 60 + 45 + 385 fills the full 490.
            .Columns("Descripcion").Width = 385
        End With

        'Menus
        With GridLineas.DisplayLayout.Bands(5)
            .ColHeadersVisible = False
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Suplemento").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3922)
            .Columns("Suplemento").Header.Caption = Traducs.Traducs.Traduc(4399)
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Suplemento").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Suplemento").Header.Appearance.TextHAlign = .Columns("Suplemento").CellAppearance.TextHAlign
            .Columns("Unidades").Width = 45
            ' 60 + 45 + 330 + 55 = 490, so this band's Suplemento ends at the same right edge as
            ' the other bands.
            .Columns("Descripcion").Width = 330
            .Columns("Suplemento").Width = 55
        End With

        'Comentarios
        NumBanda = 1
        ' The loop gives bands 1, 3 and 6 the same two-column layout. Paso only selects which band
        ' index gets it.
        For Paso As Integer = 1 To 3
            Select Case Paso
                Case 1
                    NumBanda = 1
                Case 2
                    NumBanda = 3
                Case 3
                    NumBanda = 6
            End Select
            With GridLineas.DisplayLayout.Bands(NumBanda)
                .ColHeadersVisible = False
                For i As Integer = 0 To .Columns.Count - 1
                    .Columns(i).Hidden = True
                    .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
                Next
                .Columns("Unidades").Hidden = False
                .Columns("Descripcion").Hidden = False
                .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
                .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3705)
                .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
                .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
                .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
                .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
                .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
                .Columns("Unidades").Width = 45
                ' Band 1 fills 60 + 45 + 385 = 490. For bands 3 and 6, 325 is 60 less, which also
                ' reaches 490 only when the band sits 120 in, as band 8 does.
                If NumBanda = 1 Then
                    .Columns("Descripcion").Width = 385
                Else
                    .Columns("Descripcion").Width = 325
                End If
            End With
        Next

        'Packs
        With GridLineas.DisplayLayout.Bands(7)
            .ColHeadersVisible = False
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Total").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3794)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Total").Header.Appearance.TextHAlign = .Columns("Total").CellAppearance.TextHAlign
            .Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.[True]
            .Columns("Unidades").Width = 45
            ' This uses the same widths as band 2, so at an indentation of 60 the pack rows'
            ' Precio and Total line up with band 0's.
            .Columns("Descripcion").Width = 265 - AnchoSuplemento - AnchoDescuento
            .Columns("Precio").Width = 55
            .Columns("Total").Width = 65 + AnchoSuplemento + AnchoDescuento
        End With

        'Suplementos de los packs
        With GridLineas.DisplayLayout.Bands(8)
            .ColHeadersVisible = False
            For i As Integer = 0 To .Columns.Count - 1
                .Columns(i).Hidden = True
                .Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
            Next
            .Columns("Unidades").Hidden = False
            .Columns("Descripcion").Hidden = False
            .Columns("Precio").Hidden = False
            .Columns("Total").Hidden = False
            .Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
            .Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(3924)
            .Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
            .Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)
            .Columns("Unidades").MaskInput = "{LOC}{double:-10." & zDecimales.Uds & "}"
            .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
            .Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
            .Columns("Unidades").Header.Appearance.TextHAlign = .Columns("Unidades").CellAppearance.TextHAlign
            .Columns("Descripcion").Header.Appearance.TextHAlign = .Columns("Descripcion").CellAppearance.TextHAlign
            .Columns("Precio").Header.Appearance.TextHAlign = .Columns("Precio").CellAppearance.TextHAlign
            .Columns("Total").Header.Appearance.TextHAlign = .Columns("Total").CellAppearance.TextHAlign
            .Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.[True]
            .Columns("Unidades").Width = 45
            ' Nested under the packs, this band sits 120 in, so Descripcion gives up the other 60:
            ' 120 + 45 + (205 - S - D) + 55 + (65 + S + D) = 490.
            .Columns("Descripcion").Width = 205 - AnchoSuplemento - AnchoDescuento
            .Columns("Precio").Width = 55
            .Columns("Total").Width = 65 + AnchoSuplemento + AnchoDescuento
        End With

        ' Indentation is set per band relative to its parent. Every child band is pushed 60 in,
        ' and a grandchild ends up 120 in, which the width sums above rely on.
        GridLineas.DisplayLayout.Bands(0).Indentation = 0
        For i As Integer = 1 To GridLineas.DisplayLayout.Bands.Count - 1
            GridLineas.DisplayLayout.Bands(i).Indentation = 60
        Next
        ' Only a horizontal scrollbar is enabled, for when the columns cannot be shrunk enough to
        ' fit.
        GridLineas.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        GridLineas.DisplayLayout.Override.RowAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        GridLineas.DisplayLayout.Override.CellAppearance.BorderAlpha = Infragistics.Win.Alpha.Transparent
        ' ResizeAllColumns scales all columns to fill the grid's width. The fixed widths above
        ' therefore act as proportions against the 490 design width, not as exact pixels.
        GridLineas.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns
    End Sub

End Class
