' Sets up two delivery-note grids, UG1 and UG2, so they look and behave the same. Both grids are
' made read-only. In each grid's first band every column is hidden, and then a fixed list of
' header, tax-slot and total columns is shown again. A second pass over the same two grids sets
' the column captions from translated strings and the short tax name in the general parameters.
' Four total labels also get the same decimal formatting.
Imports CapaUtil.zFormatStr
Imports Traducs.Traducs

Public Class DeliveryNoteSelectorForm

#Region " Atributos "

    ''' <summary>
    ''' Typed header table of delivery notes for this form.
    ''' </summary>
    Private MitabAlbaranesC As CapaDatos_Stocks.DsAlbaranesC.AlbaranesC_CabeceraDataTable

    Private Inicializando As Boolean
#End Region

#Region " Configurar Controles "

    ''' <summary>
    ''' Looks up every column by name in band 0 of each grid, so it can only run once both grids are
    ''' bound to a source with all these columns; any missing name fails at the lookup. Visibility
    ''' is set in the first loop and captions in the second, and both loops cover the same two
    ''' grids.
    ''' </summary>
    Private Sub ConfigurarGrid()
        Dim Grd As CapaUtil.TellaNoGrid

        For I As Integer = 1 To 2
            ' The same band settings go to both grids. A third grid would need both loops widened
            ' to keep the grids alike.
            If I = 1 Then Grd = Me.UG1 Else Grd = Me.UG2
            With Grd.DisplayLayout.Bands(0)
                ' Adding, deleting and editing rows are all turned off, so the grid can only be
                ' viewed and selected from.
                .Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
                .Override.AllowDelete = Infragistics.Win.DefaultableBoolean.False
                .Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.False
                ' Hiding everything first means any column not named below stays hidden, including
                ' columns later added to the bound table.
                For H As Integer = 0 To .Columns.Count - 1
                    .Columns(H).Hidden = True
                Next
                .Columns("Serie_Albaran").Hidden = False
                .Columns("Codigo").Hidden = False
                ' The supplier code and name stay hidden even though the second loop still gives
                ' them captions.
                .Columns("Cod_Proveedor").Hidden = True
                .Columns("Nom_Proveedor").Hidden = True
                .Columns("Fecha_Albaran").Hidden = False
                .Columns("Fecha_Entrega").Hidden = False
                .Columns("Cod_Alba_Proveedor").Hidden = False
                .Columns("Cod_Almacen").Hidden = False
                .Columns("Tipo_Albaran").Hidden = False
                .Columns("IVA_Exento").Hidden = False
                ' Each of the five tax slots shows six values: tax code, tax percent, RE percent,
                ' base, tax amount and RE amount.
                .Columns("Cod_IVA_1").Hidden = False
                .Columns("Por_IVA_1").Hidden = False
                .Columns("Por_RE_1").Hidden = False
                .Columns("Total_Base_1").Hidden = False
                .Columns("Total_IVA_1").Hidden = False
                .Columns("Total_RE_1").Hidden = False
                .Columns("Cod_IVA_2").Hidden = False
                .Columns("Por_IVA_2").Hidden = False
                .Columns("Por_RE_2").Hidden = False
                .Columns("Total_Base_2").Hidden = False
                .Columns("Total_IVA_2").Hidden = False
                .Columns("Total_RE_2").Hidden = False
                .Columns("Cod_IVA_3").Hidden = False
                .Columns("Por_IVA_3").Hidden = False
                .Columns("Por_RE_3").Hidden = False
                .Columns("Total_Base_3").Hidden = False
                .Columns("Total_IVA_3").Hidden = False
                .Columns("Total_RE_3").Hidden = False
                .Columns("Cod_IVA_4").Hidden = False
                .Columns("Por_IVA_4").Hidden = False
                .Columns("Por_RE_4").Hidden = False
                .Columns("Total_Base_4").Hidden = False
                .Columns("Total_IVA_4").Hidden = False
                .Columns("Total_RE_4").Hidden = False
                .Columns("Cod_IVA_5").Hidden = False
                .Columns("Por_IVA_5").Hidden = False
                .Columns("Por_RE_5").Hidden = False
                .Columns("Total_Base_5").Hidden = False
                .Columns("Total_IVA_5").Hidden = False
                .Columns("Total_RE_5").Hidden = False
                ' The overall totals follow the five slots.
                .Columns("Total_Base").Hidden = False
                .Columns("Total_IVA").Hidden = False
                .Columns("Total_RE").Hidden = False
                .Columns("Total_Albaran").Hidden = False
            End With  'Fin del with de las columnas
        Next
        ' All four total labels use the PrecioParaTotal decimal setting, so their rounding matches
        ' the other totals that use it.
        BasesLabel.ConfigurarDecimales(TipoDecimales.PrecioParaTotal, -1, False, False)
        IvasLabel.ConfigurarDecimales(TipoDecimales.PrecioParaTotal, -1, False, False)
        ReLabel.ConfigurarDecimales(TipoDecimales.PrecioParaTotal, -1, False, False)
        TotalsLabel.ConfigurarDecimales(TipoDecimales.PrecioParaTotal, -1, False, False)
        ' The second pass covers the same two grids, so captions stay the same in both.
        For I As Integer = 1 To 2
            If I = 1 Then Grd = Me.UG1 Else Grd = Me.UG2
            With Grd.DisplayLayout.Bands(0)
                .Columns("Serie_Albaran").Header.Caption = Traduc(39)
                .Columns("Codigo").Header.Caption = Traduc(16)
                .Columns("Cod_Proveedor").Header.Caption = Traduc(1036)
                .Columns("Nom_Proveedor").Header.Caption = Traduc(3533)
                .Columns("Fecha_Albaran").Header.Caption = Traduc(3535)
                .Columns("Fecha_Entrega").Header.Caption = Traduc(3536)
                .Columns("Cod_Alba_Proveedor").Header.Caption = Traduc(3537)
                .Columns("Cod_Almacen").Header.Caption = Traduc(609)
                .Columns("Tipo_Albaran").Header.Caption = Traduc(747)
                ' String.Format puts the configured short tax name into the translated template,
                ' so the caption follows the parameter rather than a fixed word.
                .Columns("IVA_Exento").Header.Caption = String.Format(Traduc(10947), CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto)
                ' Slot captions are the short tax name plus the slot number. For example, with a
                ' short name of IVA, Cod_IVA_1 reads "IVA 1" and Por_IVA_1 reads "% IVA 1".
                .Columns("Cod_IVA_1").Header.Caption = CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 1"
                .Columns("Por_IVA_1").Header.Caption = "% " & CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 1"
                ' The RE percent caption is translation 14 followed by the slot number, and the
                ' same pattern repeats for slots 2 to 5.
                .Columns("Por_RE_1").Header.Caption = Traduc(14) & " 1"
                .Columns("Total_Base_1").Header.Caption = Traduc(3579) & " 1"
                ' The tax total caption formats translation 8840 with the short tax name first and
                ' then adds the slot number. The template therefore decides where the name goes.
                .Columns("Total_IVA_1").Header.Caption = String.Format(Traduc(8840), CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto) & " 1"
                .Columns("Total_RE_1").Header.Caption = Traduc(11744) & " 1"
                .Columns("Cod_IVA_2").Header.Caption = CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 2"
                .Columns("Por_IVA_2").Header.Caption = "% " & CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 2"
                .Columns("Por_RE_2").Header.Caption = Traduc(14) & " 2"
                .Columns("Total_Base_2").Header.Caption = Traduc(3579) & " 2"
                .Columns("Total_IVA_2").Header.Caption = String.Format(Traduc(8840), CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto) & " 2"
                .Columns("Total_RE_2").Header.Caption = Traduc(11744) & " 2"
                .Columns("Cod_IVA_3").Header.Caption = CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 3"
                .Columns("Por_IVA_3").Header.Caption = "% " & CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 3"
                .Columns("Por_RE_3").Header.Caption = Traduc(14) & " 3"
                .Columns("Total_Base_3").Header.Caption = Traduc(3579) & " 3"
                .Columns("Total_IVA_3").Header.Caption = String.Format(Traduc(8840), CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto) & " 3"
                .Columns("Total_RE_3").Header.Caption = Traduc(11744) & " 3"
                .Columns("Cod_IVA_4").Header.Caption = CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 4"
                .Columns("Por_IVA_4").Header.Caption = "% " & CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 4"
                .Columns("Por_RE_4").Header.Caption = Traduc(14) & " 4"
                .Columns("Total_Base_4").Header.Caption = Traduc(3579) & " 4"
                .Columns("Total_IVA_4").Header.Caption = String.Format(Traduc(8840), CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto) & " 4"
                .Columns("Total_RE_4").Header.Caption = Traduc(11744) & " 4"
                .Columns("Cod_IVA_5").Header.Caption = CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 5"
                .Columns("Por_IVA_5").Header.Caption = "% " & CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto & " 5"
                .Columns("Por_RE_5").Header.Caption = Traduc(14) & " 5"
                .Columns("Total_Base_5").Header.Caption = Traduc(3579) & " 5"
                .Columns("Total_IVA_5").Header.Caption = String.Format(Traduc(8840), CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto) & " 5"
                .Columns("Total_RE_5").Header.Caption = Traduc(11744) & " 5"
                ' The overall total captions use the same translations as the slot columns,
                ' without a number suffix.
                .Columns("Total_Base").Header.Caption = Traduc(3579)
                .Columns("Total_IVA").Header.Caption = String.Format(Traduc(8840), CapaDatosProcesos.AppState.GeneralParams.Nombre_Impuesto_Corto)
                .Columns("Total_RE").Header.Caption = Traduc(11744)
                ' The delivery note's grand total takes its own translated caption.
                .Columns("Total_Albaran").Header.Caption = Traduc(3583)
            End With
        Next
    End Sub
#End Region

End Class
