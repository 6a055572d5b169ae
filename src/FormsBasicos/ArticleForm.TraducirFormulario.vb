' Fills every visible caption on the article form with translated text when the form is
' translated. Each string is looked up by a numeric key through Traduc. The override first runs
' the base class's translation, then sets labels, check boxes, search buttons, group boxes and tab
' captions. Several controls share one fetched string. Some take their text from a control set
' earlier, so the order of these assignments matters.
Imports Traducs

Partial Class ArticleForm
    Inherits CapaUtil.zFormBase

    Protected Overrides Sub TraducirFormulario()
        ' The base class translation runs first, so any control it also sets ends up with the
        ' value assigned later in this method.
        MyBase.TraducirFormulario()
        Me.ExtraCheckBox1.Text = Traduc(12420) 'Almacen Destino por Defecto por cliente
        Me.chk_AL.Text = Traduc(123)

        Me.chk_Articulos.Text = Traduc(229)
        Me.StatusLabel13.Text = Traduc(229)

        ' The template is fetched once and reused for six labels. Only the template is translated;
        ' the plural and singular names filled into {0} and {1} are fixed Spanish literals. For
        ' example, StatusLabel10 gets the template with "Artículos" in {0} and "Artículo" in {1}.
        Dim strTraduc As String = Traduc(22080) ' Comporta {0} y {1}
        Me.StatusLabel10.Text = String.Format(strTraduc, "Artículos", "Artículo")
        Me.StatusLabel14.Text = String.Format(strTraduc, "Tarifa-Artículos", "Tarifa-Artículo")
        Me.StatusLabel6.Text = String.Format(strTraduc, "Artículos Serie", "Artículo Serie")
        Me.StatusLabel8.Text = String.Format(strTraduc, "Artículos Transf. Almacén", "Artículo Transf. Almacén")
        Me.StatusLabel2.Text = String.Format(strTraduc, "Almacenes-Artículos", "Almacén-Artículo")
        Me.StatusLabel4.Text = String.Format(strTraduc, "Artículos Lote", "Artículo Lote")

        Me.ExtraCheckBox2.Text = Traduc(237)
        Me.StatusLabel11.Text = Traduc(237)
        Me.StatusLabel12.Text = Traduc(238)

        Me.chk_CLIENTESSDO.Text = Traduc(238)
        ' Every list grid and grid has its Text set to an empty string, so none of them shows a
        ' translated caption.
        Me.ListGrid1.Text = ""
        Me.ListGrid13.Text = ""
        Me.ListGrid21.Text = ""
        Me.ListGrid10.Text = ""
        Me.ListGrid14.Text = ""
        Me.ListGrid6.Text = ""
        Me.ListGrid8.Text = ""
        Me.ListGrid4.Text = ""
        Me.ListGrid11.Text = ""
        Me.ListGrid12.Text = ""
        Me.ListGrid18.Text = ""
        Me.ListGrid16.Text = ""
        Me.ListGrid19.Text = ""
        Me.ListGrid9.Text = ""
        Me.ListGrid15.Text = ""
        Me.ListGrid5.Text = ""
        Me.ListGrid7.Text = ""
        Me.ListGrid2.Text = ""
        Me.ListGrid3.Text = ""
        Me.ListGrid17.Text = ""
        Me.ListGrid22.Text = ""
        Me.ListGrid20.Text = ""
        Me.Grid6.Text = ""
        Me.Grid7.Text = ""
        Me.Grid1.Text = ""
        Me.Grid2.Text = ""
        Me.Grid4.Text = ""
        Me.Grid3.Text = ""
        Me.Grid5.Text = ""

        ' CodigoLabel through InfoLabel05 each get their own key. Pairs such as chk_CA and
        ' InfoLabel07 use the same key, so they show the same wording.
        Me.CodigoLabel.Text = Traduc(1)
        Me.chk_CA.Text = Traduc(240)
        Me.InfoLabel07.Text = Traduc(240)
        Me.OptionsGroup.Text = Traduc(241)
        Me.chk_DEP.Text = Traduc(242)
        Me.InfoLabel04.Text = Traduc(242)
        Me.DescripcionLabel.Text = Traduc(51)
        Me.Text = Traduc(243)
        Me.InfoLabel02.Text = Traduc(244)
        Me.InfoLabel05.Text = Traduc(245)

        ' Items(0) and Items(1) are indexed directly, so opt_tipo must already contain at least
        ' two items when this runs.
        Me.opt_tipo.Items(0).DisplayText = Traduc(246)
        Me.opt_tipo.Items(1).DisplayText = Traduc(247)
        Me.gp_ficheros.Text = Traduc(248)

        Me.chk_FA.Text = Traduc(249)
        Me.chk_FAC.Text = Traduc(244)

        Me.ExtraCheckBox3.Text = Traduc(1225) 'Facturas de Proveedor-Cliente 'Facturas Rectificativas de Proveedor-Cliente

        ' The line-of-invoice template is formatted once, and the finished string is shared by the
        ' six labels below.
        Dim strTraduc1 As String = String.Format(Traduc(22081), "Líneas de Factura", "Línea de Factura") ' Comporta {0} y {1}
        Me.StatusLabel9.Text = strTraduc1 'Líneas de Factura 'Línea de Factura
        Me.InfoLabel01.Text = strTraduc1
        Me.StatusLabel5.Text = strTraduc1
        Me.StatusLabel7.Text = strTraduc1
        Me.StatusLabel1.Text = strTraduc1
        Me.StatusLabel3.Text = strTraduc1

        ' The text for key 263 is assigned to each button in this block exactly as Traduc returns
        ' it, with no String.Format call.
        Dim strTraduc2 As String = Traduc(263) ' Comporta {0}
        Me.SearchButton46.Text = strTraduc2 ' "Nueva Factura de Proveedor-Cliente"
        Me.SearchButton30.Text = strTraduc2
        Me.SearchButton28.Text = strTraduc2
        Me.SearchButton44.Text = strTraduc2 ' "Nueva Factura Rectificativa de Proveedor-Cliente"
        Me.SearchButton14.Text = strTraduc2
        Me.SearchButton22.Text = strTraduc2
        Me.SearchButton32.Text = strTraduc2
        Me.SearchButton18.Text = strTraduc2
        Me.SearchButton10.Text = strTraduc2
        Me.SearchButton26.Text = strTraduc2
        Me.SearchButton38.Text = strTraduc2
        Me.SearchButton34.Text = strTraduc2
        Me.SearchButton40.Text = strTraduc2 ' "Nueva Línea de Factura de Proveedor-Cliente"
        Me.SearchButton16.Text = strTraduc2
        Me.SearchButton20.Text = strTraduc2
        Me.SearchButton12.Text = strTraduc2
        Me.SearchButton04.Text = strTraduc2
        Me.SearchButton08.Text = strTraduc2
        Me.SearchButton06.Text = strTraduc2
        Me.SearchButton24.Text = strTraduc2
        Me.SearchButton36.Text = strTraduc2
        Me.SearchButton42.Text = strTraduc2

        Me.gp_param.Text = Traduc(264)

        Me.Label21.Text = Traduc(265)
        Me.chk_PROV.Text = Traduc(266)
        ' InfoLabel03 copies chk_PROV.Text, so it must stay after the line that sets chk_PROV.
        ' Moving it above would copy the untranslated text.
        Me.InfoLabel03.Text = Me.chk_PROV.Text
        Me.InfoLabel08.Text = Traduc(267)
        Me.chk_puntos.Text = Traduc(267)

        Me.Label22.Text = Traduc(268)
        Me.chk_SUBF.Text = Traduc(269)
        ' This copies chk_SUBF.Text, which was set on the line just before.
        Me.InfoLabel06.Text = Me.chk_SUBF.Text

        Me.OptionalCheck.Text = Traduc(567) 'Vendedores
        ' Caption6 mirrors OptionalCheck, which is set on the line just before.
        Me.Caption6.Text = Me.OptionalCheck.Text

        Me.Caption7.Text = Traduc(22701) 'Zonas

        ' The text for key 270 is also assigned unformatted, this time to the second set of search
        ' buttons.
        Dim strTraduc3 As String = Traduc(270) ' Comporta {0}
        Me.SearchButton47.Text = strTraduc3 ' "Nueva Línea de Factura"
        Me.SearchButton31.Text = strTraduc3
        Me.SearchButton29.Text = strTraduc3
        Me.SearchButton45.Text = strTraduc3 ' "Nueva Línea de Factura Rectificativa"
        Me.SearchButton15.Text = strTraduc3
        Me.SearchButton23.Text = strTraduc3
        Me.SearchButton33.Text = strTraduc3
        Me.SearchButton19.Text = strTraduc3
        Me.SearchButton07.Text = strTraduc3
        Me.SearchButton11.Text = strTraduc3
        Me.SearchButton25.Text = strTraduc3
        Me.SearchButton27.Text = strTraduc3
        Me.SearchButton39.Text = strTraduc3
        Me.SearchButton35.Text = strTraduc3
        Me.SearchButton41.Text = strTraduc3
        Me.SearchButton21.Text = strTraduc3
        Me.SearchButton13.Text = strTraduc3
        Me.SearchButton17.Text = strTraduc3
        Me.SearchButton05.Text = strTraduc3
        Me.SearchButton09.Text = strTraduc3
        Me.SearchButton37.Text = strTraduc3
        Me.SearchButton43.Text = strTraduc3

        Me.Label10.Text = Traduc(271)
        Me.Label7.Text = Traduc(272)

        ' If either bordado feature flag is on, chk_TB uses key 22082; otherwise it uses key
        ' 14324. Only one of the two strings is ever applied.
        If FeatureFlags.EsBordado() OrElse FeatureFlags.EsBordadoExtendido() Then
            Me.chk_TB.Text = Traduc(22082) ' "Pedidos/Albaranes/Facturas Bordado"
        Else
            Me.chk_TB.Text = Traduc(14324) ' "Pedidos/Albaranes/Facturas"
        End If
        Me.chk_TM.Text = Traduc(22083) ' "Averías/TPV/Telas"

        Me.Label23.Text = Traduc(275)

        ' Each tab is found by its string key in MainTabControl.Tabs, and most take the same key
        ' as the matching check box or label.
        Me.MainTabControl.Tabs("GENERAL").Text = Traduc(255)
        ' The TB tab copies chk_TB.Text, so it automatically shows whichever bordado or standard
        ' caption the branch above chose.
        Me.MainTabControl.Tabs("TB").Text = Me.chk_TB.Text
        ' TM reuses key 22083, the same key as chk_TM, instead of copying that control's text.
        Me.MainTabControl.Tabs("TM").Text = Traduc(22083)
        Me.MainTabControl.Tabs("FRA").Text = Traduc(249)
        Me.MainTabControl.Tabs("FR").Text = Traduc(254)
        Me.MainTabControl.Tabs("AL").Text = Traduc(22084) ' "Almacenes"
        Me.MainTabControl.Tabs("DEP").Text = Traduc(242)
        Me.MainTabControl.Tabs("ART").Text = Traduc(229)
        Me.MainTabControl.Tabs("CALT").Text = Traduc(22085) ' "Clientes Alternativos"
        Me.MainTabControl.Tabs("CLI").Text = Traduc(237)
        Me.MainTabControl.Tabs("CLISDO").Text = Traduc(238)
        Me.MainTabControl.Tabs("PUNTOS").Text = Traduc(267)
        Me.MainTabControl.Tabs("FAMILIAS").Text = Traduc(245)
        Me.MainTabControl.Tabs("SUBFAMILIAS").Text = Traduc(269)
        Me.MainTabControl.Tabs("PROVEEDORES").Text = Traduc(266)
        Me.MainTabControl.Tabs("ALC").Text = Traduc(12420)
        Me.MainTabControl.Tabs("FAC").Text = Traduc(244)

        ' These two check boxes must be set before the ALV and FRV tabs, which copy their text.
        Me.OptionCheckBox.Text = Traduc(12421) 'AlbaranDeVenta
        Me.chk_FACV.Text = Traduc(12422) 'Facturas de Venta

        ' The ALV and FRV tab captions depend on the two check-box assignments just above.
        Me.MainTabControl.Tabs("ALV").Text = Me.OptionCheckBox.Text
        Me.MainTabControl.Tabs("FRV").Text = Me.chk_FACV.Text

        ' Label5 and DetailsGroupBox each take a separate key, with no formatting.
        Me.Label5.Text = Traduc(987) 'Grupos de Clientes PVW
        Me.DetailsGroupBox.Text = Traduc(1003) 'Grupos de Proveedores-Clientes PVW

        ' The last two assignments also set Text directly from single keys.
        Me.ToolbarButton01.Text = Traduc(22024) 'Pagos de Facturas de Proveedor-Cliente
        Me.SubLineas_Documentos.Text = Traduc(22328) 'Subf.

    End Sub

End Class
