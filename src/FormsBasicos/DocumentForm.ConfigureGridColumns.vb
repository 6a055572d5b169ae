' Sets up two read-only grids on the document form. DatesGrid is cut down to one flat band showing
' only the date column. LinesGrid keeps its first band and one named relation band and hides every
' other band. In both the Documentos_lineas band and that relation band it hides every column,
' then shows a fixed subset with translated captions, widths, numeric masks and right alignment.
' Bands and columns are looked up by key, so the bound DsDocumentos schema must already contain
' every name used here when this runs.
Imports CapaUtil
Imports Traducs.Traducs

Partial Public Class DocumentForm
    Inherits CapaUtil.FormBaseVisualConPie

    Friend WithEvents Panel1 As Panel
    Friend WithEvents FirstClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SecondClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents FirstLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label5 As Label
    Friend WithEvents SecondLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents StatusLabel As Label
    Friend WithEvents DocumentsDataSet As CapaDatos.DsDocumentos
    Friend WithEvents DocumentsBindingSource As BindingSource
    Friend WithEvents LinesBindingSource As BindingSource
    Friend WithEvents FirstNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SecondNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ThirdNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FourthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents HeaderPanel As Panel
    Friend WithEvents FifthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SixthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SeventhNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents EighthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Label2 As Label
    Friend WithEvents LinesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents DatesGrid As CapaUtil.TellaNoGrid
    Friend WithEvents NinthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TenthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents DisplayOptionSet As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ThirdClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ImagePictureBox As PictureBox
    Friend WithEvents FourthClickButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents ThirdLabelFormat As CapaUtil.TellaNoLabelFormat
    Friend WithEvents Label3 As Label
    Friend WithEvents Foto As CapaUtil.TellaNoPictureBinding
    Friend WithEvents EleventhNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents TwelfthNoFocusButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FooterPanel As Panel
    Friend WithEvents Panel2 As Panel

    Private Sub ConfigureGridColumns()

    ' Hiding every column first means only the columns switched back on below are shown, however
    ' many columns the data source brings.
    For ivCon As Integer = 0 To DatesGrid.DisplayLayout.Bands(0).Columns.Count - 1
        DatesGrid.DisplayLayout.Bands(0).Columns(ivCon).Hidden = True
    Next
    With DatesGrid.DisplayLayout.Bands(0)
        ' Fecha is the only visible column. Its caption comes from the translation table through
        ' Traduc rather than being written in.
        .Columns("Fecha").Hidden = False
        .Columns("Fecha").Width = 150
        .Columns("Fecha").Header.Caption = Traduc(3369)
    End With


    ' SingleBand keeps DatesGrid flat, so rows from related tables in the bound data are not shown
    ' as child bands.
    DatesGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
    ' Adding, deleting and editing are all turned off, so the date list is display-only.
    With DatesGrid.DisplayLayout.Bands(0).Override
        .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        .AllowDelete = Infragistics.Win.DefaultableBoolean.False
        .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
    End With
    'Ocultamos todas las bandas
    For ivCon As Integer = 1 To LinesGrid.DisplayLayout.Bands.Count - 1
        ' The loop starts at 1, so band 0 is never hidden here. Every other band is hidden, and
        ' then only the treatments relation band is shown again. For example, with three bands,
        ' indices 1 and 2 are hidden and 0 stays visible.
        LinesGrid.DisplayLayout.Bands(ivCon).Hidden = True
    Next

    'Dejamos visible la banda que nos interesa
    LinesGrid.DisplayLayout.Bands("FK_Documentos_Tratamientos_Documentos_lineas").Hidden = False

    'Ocultamos todos los campos de las bandas
    For ivCon As Integer = 0 To LinesGrid.DisplayLayout.Bands("Documentos_lineas").Columns.Count - 1
        ' This is the same hide-all-then-show-subset pattern, applied to the lines band.
        LinesGrid.DisplayLayout.Bands("Documentos_lineas").Columns(ivCon).Hidden = True
    Next

    'Mostramos los campos que nos interesan
    With LinesGrid.DisplayLayout.Bands("Documentos_lineas")
        .Columns("PLU").Hidden = False
        .Columns("Descripcion").Hidden = False
        .Columns("Unidades").Hidden = False
        .Columns("Dto1_Pct").Hidden = False
        .Columns("Total_Linea").Hidden = False
        .Columns("Empleado").Hidden = False
        .Columns("PLU").Header.Caption = Traduc(3428)
        .Columns("Descripcion").Header.Caption = Traduc(51)
        .Columns("Unidades").Header.Caption = Traduc(3529)
        ' This is the only caption here given as a literal rather than through Traduc.
        .Columns("Dto1_Pct").Header.Caption = "%Dto"
        .Columns("Total_Linea").Header.Caption = Traduc(3530)
        .Columns("Empleado").Header.Caption = Traduc(3531)

        .Columns("PLU").Width = 90
        .Columns("Descripcion").Width = 250
        .Columns("Unidades").Width = 60
        .Columns("Dto1_Pct").Width = 50
        .Columns("Total_Linea").Width = 65
        .Columns("Empleado").Width = 40

        ' The decimal count is joined into an Infragistics mask. If zDecimales.Uds were 2, the
        ' mask would be "{LOC}{double:-10.2}": signed, up to 10 integer digits and 2 decimals,
        ' using the current locale's separators. Discount and total below follow the same pattern
        ' with their own decimal settings.
        .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
        .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        .Columns("Dto1_Pct").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Porcentaje & "}"
        .Columns("Dto1_Pct").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        .Columns("Total_Linea").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Precio & "}"
        .Columns("Total_Linea").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
        ' Empleado gets right alignment but no mask, so its values are shown as they come from the
        ' data.
        .Columns("Empleado").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right
    End With
    ' ResizeAllColumns stretches or shrinks columns to fill the grid width, so the widths above
    ' work more as proportions between columns than as exact sizes.
    LinesGrid.DisplayLayout.AutoFitStyle = Infragistics.Win.UltraWinGrid.AutoFitStyle.ResizeAllColumns


    'Ocultamos todos los campos de las bandas
    For ivCon As Integer = 0 To LinesGrid.DisplayLayout.Bands("FK_Documentos_Tratamientos_Documentos_lineas").Columns.Count - 1
        ' The relation band gets the same treatment but shows only four columns, without the
        ' discount and employee columns, and uses its own slightly wider widths.
        LinesGrid.DisplayLayout.Bands("FK_Documentos_Tratamientos_Documentos_lineas").Columns(ivCon).Hidden = True
    Next

    'Mostramos los campos que nos interesan
    With LinesGrid.DisplayLayout.Bands("FK_Documentos_Tratamientos_Documentos_lineas")
        .Columns("PLU").Hidden = False
        .Columns("Descripcion").Hidden = False
        .Columns("Unidades").Hidden = False
        .Columns("Total_Linea").Hidden = False
        .Columns("PLU").Header.Caption = Traduc(3428)
        .Columns("Descripcion").Header.Caption = Traduc(51)
        .Columns("Unidades").Header.Caption = Traduc(3529)
        .Columns("Total_Linea").Header.Caption = Traduc(3530)


        .Columns("PLU").Width = 110
        .Columns("Descripcion").Width = 270
        .Columns("Unidades").Width = 70
        .Columns("Total_Linea").Width = 70

        ' This uses the same Uds and Precio masks as the lines band, so the numbers format alike
        ' at both levels.
        .Columns("Unidades").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Uds & "}"
        .Columns("Unidades").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

        .Columns("Total_Linea").MaskInput = "{LOC}{double:-10." & CapaUtil.zDecimales.Precio & "}"
        .Columns("Total_Linea").CellAppearance.TextHAlign = Infragistics.Win.HAlign.Right

    End With

    ' Editing is blocked on both LinesGrid bands that stay visible, matching DatesGrid, so the
    ' whole form only shows data.
    With LinesGrid.DisplayLayout.Bands("Documentos_lineas").Override
        .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        .AllowDelete = Infragistics.Win.DefaultableBoolean.False
        .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
    End With
    With LinesGrid.DisplayLayout.Bands("FK_Documentos_Tratamientos_Documentos_lineas").Override
        .AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        .AllowDelete = Infragistics.Win.DefaultableBoolean.False
        .AllowUpdate = Infragistics.Win.DefaultableBoolean.False
    End With
    ' The expansion indicator is never drawn for rows of the lines band.
    LinesGrid.DisplayLayout.Bands("Documentos_lineas").Override.ExpansionIndicator = Infragistics.Win.UltraWinGrid.ShowExpansionIndicator.Never

    End Sub

End Class
