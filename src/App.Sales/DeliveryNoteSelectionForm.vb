' Sets up a two-level grid for picking delivery notes, with each note's header in the top band and
' its lines in the child band. The shown method first hides and locks every column in a band, then
' shows, captions, aligns, sizes and masks a chosen set. The lot-number column in the child band
' appears only when both traceability settings allow it, and its width is taken from the other
' line columns. The grid must already be bound so that both bands and every named column exist.
Imports CapaDatos

Public Class DeliveryNoteSelectionForm

    Private AlbaranRow As CapaDatos_Gestion.DsAlbaranesGestion.AlbaranesVenta_CabeceraRow
    Private AccionRealizada As Boolean
    Private CabeceraAccion As String

    Private FechaAnterior As Date
    Private MaximoReached As Boolean


#Region "Inicializacion"
    ''' <summary>
    ''' Looks up columns by name in Bands(0) and Bands(1), so a missing band or a renamed column in
    ''' the bound data stops it with an exception. It has an event-handler signature but no Handles
    ''' clause, so it runs only once it is attached to an event.
    ''' </summary>
    Private Sub Inicializaciones_Grid(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Banda As Infragistics.Win.UltraWinGrid.UltraGridBand

        'Ocultamos las columnas
        Banda = Grid.DisplayLayout.Bands(0)
        ' Hiding and locking every column first means any extra column in the data source stays
        ' invisible and read-only unless it is listed below.
        For i As Integer = 0 To Banda.Columns.Count - 1
            Banda.Columns(i).Hidden = True
            Banda.Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Next

        'Mostramos Solo las que nos interesan
        Banda.Columns("Num_Albaran").Hidden = False
        Banda.Columns("Codigo_Cliente").Hidden = False
        Banda.Columns("Nombre_Cliente").Hidden = False
        Banda.Columns("Total_Albaran").Hidden = False

        'Traducimos
        Banda.Columns("Num_Albaran").Header.Caption = Traducs.Traducs.Traduc(16)
        Banda.Columns("Codigo_Cliente").Header.Caption = Traducs.Traducs.Traduc(1038)
        Banda.Columns("Nombre_Cliente").Header.Caption = Traducs.Traducs.Traduc(7)
        Banda.Columns("Total_Albaran").Header.Caption = Traducs.Traducs.Traduc(3777)

        'Alineacion de las columnas
        Banda.Columns("Num_Albaran").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        Banda.Columns("Codigo_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        Banda.Columns("Nombre_Cliente").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
        Banda.Columns("Total_Albaran").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

        Banda.Columns("Num_Albaran").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        Banda.Columns("Codigo_Cliente").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        ' Copying the cell alignment into the header keeps the header matched to its cells if the
        ' cell alignment above is changed.
        Banda.Columns("Nombre_Cliente").Header.Appearance.TextHAlign = Banda.Columns("Nombre_Cliente").CellAppearance.TextHAlign
        Banda.Columns("Total_Albaran").Header.Appearance.TextHAlign = Banda.Columns("Total_Albaran").CellAppearance.TextHAlign

        'Definicion de exactamente los anchos que tendran las columnas
        Banda.Columns("Num_Albaran").Width = 90
        Banda.Columns("Codigo_Cliente").Width = 80
        Banda.Columns("Nombre_Cliente").Width = 370
        Banda.Columns("Total_Albaran").Width = 110

        'Mascaras
        Banda.Columns("Total_Albaran").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"

        Banda = Nothing
        ' The child band holds the lines of each delivery note and gets the same hide-then-show
        ' treatment as the header band.
        Banda = Grid.DisplayLayout.Bands(1)
        For i As Integer = 0 To Banda.Columns.Count - 1
            Banda.Columns(i).Hidden = True
            Banda.Columns(i).CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Next

        'Mostramos Solo las que nos interesan
        Banda.Columns("Articulo").Hidden = False
        Banda.Columns("Descripcion").Hidden = False
        Banda.Columns("Unidades").Hidden = False
        ' The lot column is hidden if either the feature flag or the general traceability
        ' parameter is off.
        Banda.Columns("Num_Lote").Hidden = Not FeatureFlags.VerCamposTrazabilidad() OrElse Not AppState.GeneralParams.Activar_Trazabilidad
        Banda.Columns("Precio").Hidden = False
        Banda.Columns("Dto1").Hidden = False
        Banda.Columns("Total").Hidden = False

        'Definimos el orden
        Banda.Columns("Articulo").Header.VisiblePosition = 0
        Banda.Columns("Descripcion").Header.VisiblePosition = 1
        Banda.Columns("Num_Lote").Header.VisiblePosition = 2
        Banda.Columns("Unidades").Header.VisiblePosition = 3
        Banda.Columns("Precio").Header.VisiblePosition = 4
        Banda.Columns("Dto1").Header.VisiblePosition = 5
        Banda.Columns("Total").Header.VisiblePosition = 6

        'Traducimos
        Banda.Columns("Articulo").Header.Caption = Traducs.Traducs.Traduc(407)
        Banda.Columns("Descripcion").Header.Caption = Traducs.Traducs.Traduc(51)
        Banda.Columns("Unidades").Header.Caption = Traducs.Traducs.Traduc(3919)
        Banda.Columns("Num_Lote").Header.Caption = Traducs.Traducs.Traduc(412)
        Banda.Columns("Precio").Header.Caption = Traducs.Traducs.Traduc(3530)
        Banda.Columns("Dto1").Header.Caption = Traducs.Traducs.Traduc(4161)
        Banda.Columns("Total").Header.Caption = Traducs.Traducs.Traduc(3777)

        'Alineacion de las columnas
        Banda.Columns("Articulo").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        Banda.Columns("Descripcion").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
        Banda.Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        Banda.Columns("Num_Lote").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Left
        Banda.Columns("Precio").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        Banda.Columns("Dto1").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center
        Banda.Columns("Total").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Center

        Banda.Columns("Articulo").Header.Appearance.TextHAlign = Infragistics.Win.HAlign.Left
        Banda.Columns("Descripcion").Header.Appearance.TextHAlign = Banda.Columns("Descripcion").CellAppearance.TextHAlign
        Banda.Columns("Unidades").Header.Appearance.TextHAlign = Banda.Columns("Unidades").CellAppearance.TextHAlign
        Banda.Columns("Num_Lote").Header.Appearance.TextHAlign = Banda.Columns("Num_Lote").CellAppearance.TextHAlign
        Banda.Columns("Precio").Header.Appearance.TextHAlign = Banda.Columns("Precio").CellAppearance.TextHAlign
        Banda.Columns("Dto1").Header.Appearance.TextHAlign = Banda.Columns("Dto1").CellAppearance.TextHAlign
        Banda.Columns("Total").Header.Appearance.TextHAlign = Banda.Columns("Total").CellAppearance.TextHAlign

        'Total negrita
        Banda.Columns("Total").CellAppearance.FontData.Bold = Infragistics.Win.DefaultableBoolean.True

        'Definicion de exactamente los anchos que tendran las columnas
        Dim AnchoReferencia As Integer
        ' When the lot column shows, 56 / 7 = 8, so six columns each lose 8 (48 in all) and the
        ' lot column gets 56. The base total of 650 becomes 658. When the lot column is hidden,
        ' the reference is 0 and the base widths stay unchanged.
        AnchoReferencia = 56
        If Banda.Columns("Num_Lote").Hidden = True Then
            AnchoReferencia = 0
        End If

        Banda.Columns("Articulo").Width = 90 - CInt(AnchoReferencia / 7)
        Banda.Columns("Descripcion").Width = 280 - CInt(AnchoReferencia / 7)
        Banda.Columns("Unidades").Width = 70 - CInt(AnchoReferencia / 7)
        Banda.Columns("Num_Lote").Width = AnchoReferencia
        Banda.Columns("Precio").Width = 70 - CInt(AnchoReferencia / 7)
        Banda.Columns("Dto1").Width = 60 - CInt(AnchoReferencia / 7)
        Banda.Columns("Total").Width = 80 - CInt(AnchoReferencia / 7)

        'Mascaras
        Banda.Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
        Banda.Columns("Precio").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Precio & "}"
        Banda.Columns("Total").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.PrecioParaTotal & "}"
        Banda.Columns("Dto1").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Porcentaje & "}"

        Banda = Nothing

        ' With zero indentation, the line rows start at the same left edge as their header row.
        Grid.DisplayLayout.Bands(1).Indentation = 0
        Grid.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Grid.DisplayLayout.Override.RowAppearance.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel
        Grid.DisplayLayout.Override.CellAppearance.BorderAlpha = Infragistics.Win.Alpha.UseAlphaLevel

        'Quitamos las rayas en los grupos de las bandas subcolecciones
        Grid.DisplayLayout.Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never
        Grid.DisplayLayout.Bands(0).Indentation = 0
        ' ResizeAllColumns scales every visible column so the band fills the grid width, which is
        ' why only vertical scrolling is enabled above.
        Grid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns

    End Sub
#End Region
End Class
