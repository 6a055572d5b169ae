Imports Traducs.Traducs

Partial Class ButtonPanelForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Sets every caption from the translation table when it runs, so texts follow the language in
    ''' effect at that moment; a later language change needs another call. List entries are
    ''' overwritten by index and never added, so each list must already hold at least as many
    ''' entries as the highest index used here, or the assignment fails. An override that adds
    ''' captions should still call this one.
    ''' </summary>
    Protected Overridable Sub ApplyTranslatedTexts()
        Me.ActionButton16.Text = Traduc(2222) 'Visualizar pedido
        Me.EditorOption.Text = Traduc(1838) 'Total
        Me.ApplyButton.Text = Traduc(583) 'Cancelar
        Me.ActionButton13.Text = Traduc(702) 'Pan de comanda
        'Descuentos
        Dim Desc As String = Traduc(1843)

        ' One lookup serves the five discount groups, so changing the number above relabels all
        ' five together.
        Me.SectionGroup5.Text = Desc
        Me.SectionGroup6.Text = Desc
        Me.SectionGroup7.Text = Desc
        Me.SectionGroup8.Text = Desc
        Me.SectionGroup9.Text = Desc

        'Cargo a habitacion
        Me.DateGroup.Text = Traduc(1876)
        Me.GroupBox14.Text = Traduc(1876)
        Me.SuffixGroup.Text = Traduc(1876)
        Me.FilterGroup.Text = Traduc(1876)
        Me.GroupBox4.Text = Traduc(1876)

        'Cuenta del cliente
        Me.TimeGroup.Text = Traduc(1877)
        Me.GroupBox15.Text = Traduc(1877)
        Me.SeparatorGroup.Text = Traduc(1877)
        Me.GroupingGroup.Text = Traduc(1877)
        Me.GroupBox6.Text = Traduc(1877)

        'Cuenta de dependiente
        Me.ShortcutGroup.Text = Traduc(1878)
        Me.GroupBox13.Text = Traduc(1878)
        Me.PrefixGroup.Text = Traduc(1878)
        Me.SortGroup.Text = Traduc(1878)
        Me.GroupBox33.Text = Traduc(1878)
        Me.WeekGroup.Text = Traduc(1878)

        'Importes
        Me.ListGroup.Text = Traduc(3)
        Me.UnitGroup.Text = Traduc(3)
        Me.TimeZoneGroup.Text = Traduc(3)
        Me.SectionGroup1.Text = Traduc(3)
        Me.GroupBox7.Text = Traduc(3)

        'Cursos
        Me.TabControl.Tabs(2).Text = Traduc(1879)
        Me.ExportGroup.Text = Traduc(1879)
        Me.QuarterGroup.Text = Traduc(1879)
        Me.AliasGroup.Text = Traduc(1879)
        Me.GroupBox32.Text = Traduc(1879)

        ' Tab titles are set by position in the tab collection, not by key, so moving a tab in the
        ' designer gives it the title of its new index. Indexes 0 to 7 are all used, so the
        ' control needs at least eight tabs.
        Me.TabControl.Tabs(1).Text = Traduc(1880)
        Me.TabControl.Tabs(3).Text = Traduc(1881)
        Me.TabControl.Tabs(4).Text = Traduc(2224)

        Me.TabControl.Tabs(5).Text = Traduc(2225)
        Me.CancelButton.Text = Traduc(2160)

        'Varias
        Me.Text = Traduc(2226) 'Personalizar Botonera Táctil Cliente
        Me.NegativeGroup.Text = Traduc(2227) 'Quitar y modificar botones de la botonera asociada a éste campo: 
        Me.Label2.Text = Traduc(2228) 'Últimos botones modificados o quitados: 
        Me.GroupBox12.Text = Traduc(1642) 'Botonera Táctil

        'Boton de retorno estandar
        Me.TabControl.Tabs(7).Text = Traduc(2229)
        ' Each text number below is shared by many buttons. A button added to the panel needs its
        ' own line in the matching block, or it keeps its designer text.
        Me.ActionButton63.Text = Traduc(263)
        Me.ButtonSlot04.Text = Traduc(263)
        Me.ButtonSlot10.Text = Traduc(263)
        Me.ButtonSlot02.Text = Traduc(263)
        Me.ActionButton61.Text = Traduc(263)
        Me.ActionButton21.Text = Traduc(263)
        Me.ActionButton4.Text = Traduc(263)
        Me.ActionButton8.Text = Traduc(263)
        Me.ActionButton6.Text = Traduc(263)
        Me.ActionButton2.Text = Traduc(263)
        Me.ActionButton24.Text = Traduc(263)
        Me.ActionButton41.Text = Traduc(263)
        Me.ActionButton49.Text = Traduc(263)
        Me.ActionButton28.Text = Traduc(263)
        Me.ActionButton45.Text = Traduc(263)
        Me.ActionButton53.Text = Traduc(263)
        Me.ActionButton37.Text = Traduc(263)
        Me.ActionButton59.Text = Traduc(263)
        Me.ActionButton26.Text = Traduc(263)
        Me.ActionButton43.Text = Traduc(263)
        Me.ActionButton51.Text = Traduc(263)
        Me.ActionButton31.Text = Traduc(263)
        Me.ActionButton39.Text = Traduc(263)
        Me.ActionButton47.Text = Traduc(263)
        Me.TellaNoBotonSinFoco1.Text = Traduc(263)
        Me.ButtonSlot17.Text = Traduc(263)
        Me.ButtonSlot21.Text = Traduc(263)
        Me.ActionButton57.Text = Traduc(263)
        Me.ButtonSlot23.Text = Traduc(263)
        Me.ActionButton35.Text = Traduc(263)
        Me.TellaNoBotonSinFoco3.Text = Traduc(263)
        Me.ButtonSlot08.Text = Traduc(263)
        Me.ButtonSlot13.Text = Traduc(263)
        Me.ButtonSlot15.Text = Traduc(263)

        'Boton de retorno neutro, pero con más ancho:
        Me.ActionButton10.Text = Traduc(721)
        Me.ActionButton17.Text = Traduc(721)
        Me.ActionButton14.Text = Traduc(721)
        Me.ButtonSlot06.Text = Traduc(721)
        Me.ActionButton19.Text = Traduc(721)
        Me.ActionButton33.Text = Traduc(721)
        Me.ActionButton55.Text = Traduc(721)
        Me.ButtonSlot19.Text = Traduc(721)

        Me.TabControl.Tabs(6).Text = Traduc(2230)
        Me.LocaleGroup.Text = Traduc(1644)
        ' The first tab and LocaleGroup share one table entry.
        Me.TabControl.Tabs(0).Text = Traduc(1644)
        Me.InfoLabel.Text = Traduc(2150) 'Para raciones:
        Me.Label3.Text = Traduc(1645) 'Número de veces que admite 0 o negativo:
        Me.AcceptButton.Text = Traduc(608) 'Confirmar
        Dim SinConsumoDescripcion As String = Traduc(1905) 'Consumo "descripción"
        Me.EditorCheck1.Text = SinConsumoDescripcion
        Me.EditorCheck2.Text = SinConsumoDescripcion
        Me.EditorCheck3.Text = SinConsumoDescripcion
        Me.EditorCheck4.Text = SinConsumoDescripcion
        Me.EditorCheck5.Text = SinConsumoDescripcion
        Me.ActionButton12.Text = Traduc(2231) 'Nueva categoría:

        ActionButton42.Text = Traduc(270) 'Botón de entrada consumos: "Entrar consumos "
        ActionButton50.Text = Traduc(270)
        ActionButton46.Text = Traduc(270)
        ActionButton54.Text = Traduc(270)
        ActionButton38.Text = Traduc(270)
        ActionButton60.Text = Traduc(270)
        ActionButton44.Text = Traduc(270)
        ActionButton52.Text = Traduc(270)
        ActionButton40.Text = Traduc(270)
        ActionButton48.Text = Traduc(270)
        ButtonSlot01.Text = Traduc(270)
        ActionButton9.Text = Traduc(270)
        ButtonSlot05.Text = Traduc(270)
        ButtonSlot03.Text = Traduc(270)
        ActionButton22.Text = Traduc(270)
        ActionButton5.Text = Traduc(270)
        ButtonSlot11.Text = Traduc(270)
        ActionButton7.Text = Traduc(270)
        ActionButton3.Text = Traduc(270)
        ActionButton62.Text = Traduc(270)
        ActionButton25.Text = Traduc(270)
        ActionButton29.Text = Traduc(270)
        ActionButton27.Text = Traduc(270)
        ActionButton32.Text = Traduc(270)
        ButtonSlot18.Text = Traduc(270)
        ActionButton58.Text = Traduc(270)
        ButtonSlot22.Text = Traduc(270)
        ButtonSlot24.Text = Traduc(270)
        ActionButton23.Text = Traduc(270)
        ActionButton36.Text = Traduc(270)
        ButtonSlot09.Text = Traduc(270)
        ActionButton30.Text = Traduc(270)
        ButtonSlot12.Text = Traduc(270)
        ButtonSlot14.Text = Traduc(270)
        ButtonSlot16.Text = Traduc(270)

        'Etiquetas categorías trabajadores 2/2:
        Me.Label4.Text = Traduc(2232)
        Me.ActionButton18.Text = Traduc(685)
        Me.ActionButton15.Text = Traduc(685)
        Me.ButtonSlot07.Text = Traduc(685)
        Me.ActionButton20.Text = Traduc(685)
        Me.ActionButton34.Text = Traduc(685)
        Me.ActionButton56.Text = Traduc(685)
        Me.ActionButton11.Text = Traduc(685)
        Me.ButtonSlot20.Text = Traduc(685)

        'Botones Estados mesa
        Me.DateFormatOptions.Items(0).DisplayText = Traduc(807) 'Abierto
        ' Only DisplayText is replaced, here and in the option sets below. Each item's value stays
        ' as set elsewhere, so the value of a selection does not depend on the language.
        Me.DateFormatOptions.Items(1).DisplayText = Traduc(1632) 'Cerrado
        Me.DateFormatOptions.Items(2).DisplayText = Traduc(1643) 'Bloqueado
        Me.DecimalOption.Items(0).DisplayText = Traduc(1179) 'N
        Me.DecimalOption.Items(1).DisplayText = Traduc(1838) 'T
        Me.ThousandsOption.Items(0).DisplayText = Traduc(1179) 'N
        Me.ThousandsOption.Items(1).DisplayText = Traduc(1838) 'T
        Me.PercentOption.Items(0).DisplayText = Traduc(1179) 'N
        Me.PercentOption.Items(1).DisplayText = Traduc(1838) 'T
        Me.ExponentOption.Items(0).DisplayText = Traduc(1179) 'N
        Me.ExponentOption.Items(1).DisplayText = Traduc(1838) 'T
        Me.FilterOption.Items(0).DisplayText = Traduc(1179) 'N
        Me.FilterOption.Items(1).DisplayText = Traduc(1838) 'T

        'Combos mixtos
        Me.DateFormatList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Cobrado
        Me.DateFormatList.Items(1) = Traduc(1426) 'Desglose importes
        Me.DateFormatList.Items(2) = Traduc(1901) 'Pasapalo
        Me.DateFormatList.Items(3) = Traduc(1904) 'Precoste
        Me.DateFormatList.Items(4) = Traduc(237) 'No imprimir
        Me.DateFormatList.Items(5) = Traduc(1840) 'Cupón
        Me.DateFormatList.Items(6) = Traduc(1915) 'No descontar stocks
        Me.DateFormatList.Items(7) = Traduc(14841) 'No (marca invisible)
        ' DateFormatList needs nine entries. ScaleList below repeats its first eight texts and
        ' stops there.
        Me.DateFormatList.Items(8) = Traduc(15764)

        ' Only the first entry of SuffixList is set here.
        Me.SuffixList.Items(0) = Traduc(1902)

        ' The translation is used as a format string with the short tax name as its only argument,
        ' so a "{0}" in it becomes that name. A text without a placeholder shows unchanged. A
        ' stray brace throws FormatException and leaves every later caption in this method unset.
        ' The same applies to the other lists that use this entry.
        Me.WeekStartList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Cobrado
        Me.WeekStartList.Items(1) = Traduc(1426) 'Desglose importes
        Me.WeekStartList.Items(2) = Traduc(1901) 'Pasapalo
        Me.WeekStartList.Items(3) = Traduc(237) 'No imprimir
        Me.WeekStartList.Items(4) = Traduc(14841) 'No (marca invisible)

        Me.ScaleList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Cobrado
        Me.ScaleList.Items(1) = Traduc(1426) 'Desglose importes
        Me.ScaleList.Items(2) = Traduc(1901) 'Pasapalo
        Me.ScaleList.Items(3) = Traduc(1904) 'Precoste
        Me.ScaleList.Items(4) = Traduc(237) 'No imprimir
        Me.ScaleList.Items(5) = Traduc(1840) 'Cupón
        Me.ScaleList.Items(6) = Traduc(1915) 'No descontar stocks
        Me.ScaleList.Items(7) = Traduc(14841) 'No (marca invisible)

        ' WeekStartList and SectionCheckList1 hold the same five texts in the same order. This
        ' list matches them up to index 3, then inserts the manual tax entry at 4, which pushes
        ' the invisible-mark entry to 5.
        Me.TimeZoneList.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Cobrado
        Me.TimeZoneList.Items(1) = Traduc(1426) 'Desglose importes
        Me.TimeZoneList.Items(2) = Traduc(1901) 'Pasapalo
        Me.TimeZoneList.Items(3) = Traduc(237) 'No imprimir
        Me.TimeZoneList.Items(4) = Traduc(1889) 'Impuesto manual
        Me.TimeZoneList.Items(5) = Traduc(14841) 'No (marca invisible)

        Me.SectionCheckList1.Items(0) = String.Format(Traduc(1429), AppState.GeneralParams.Nombre_Impuesto_Corto) 'Cobrado
        Me.SectionCheckList1.Items(1) = Traduc(1426) 'Desglose importes
        Me.SectionCheckList1.Items(2) = Traduc(1901) 'Pasapalo
        Me.SectionCheckList1.Items(3) = Traduc(237) 'No imprimir
        Me.SectionCheckList1.Items(4) = Traduc(14841) 'No (marca invisible)

        ' The five lists from here share three texts at the same positions, so each needs at least
        ' three entries.
        Me.EraList.Items(0) = Traduc(988)
        Me.EraList.Items(1) = Traduc(1914)
        Me.EraList.Items(2) = Traduc(2911)
        Me.WeekdayList.Items(0) = Traduc(988)
        Me.WeekdayList.Items(1) = Traduc(1914)
        Me.WeekdayList.Items(2) = Traduc(2911)
        Me.UnitList.Items(0) = Traduc(988)
        Me.UnitList.Items(1) = Traduc(1914)
        Me.UnitList.Items(2) = Traduc(2911)
        Me.CalendarList.Items(0) = Traduc(988)
        Me.CalendarList.Items(1) = Traduc(1914)
        Me.CalendarList.Items(2) = Traduc(2911)
        Me.ColumnList.Items(0) = Traduc(988)
        Me.ColumnList.Items(1) = Traduc(1914)
        Me.ColumnList.Items(2) = Traduc(2911)

        Me.MonthNameList.Items(0) = Traduc(229) 'En
        Me.MonthNameList.Items(1) = Traduc(242) 'Sobre
        Me.MonthNameList.Items(2) = Traduc(8495) 'y luego
        ' The "|--- " prefix is fixed text outside the translation, so the entry reads as a branch
        ' of the one above in every language.
        Me.MonthNameList.Items(3) = "|--- " & Traduc(1907) 'Y el Precio de los acompañamientos de éste IVA=0, por:
        Me.MonthNameList.Items(4) = Traduc(1567) 'Nombre
        Me.MonthNameList.Items(5) = Traduc(1897) 'Ubicación de las mesas
        Me.MonthNameList.Items(6) = Traduc(1249) 'Precio venta
        Me.MonthNameList.Items(7) = Traduc(1226) 'Precio dependiente
        Me.MonthNameList.Items(8) = Traduc(1717) 'Teclas
        Me.MonthNameList.Items(9) = Traduc(14085) 'reteniendo los totales corregidos por descuentos en %
        ' Only this entry passes through PrimeraEnMayusculas, and MeasureList does the same at its
        ' index 10; keep the two alike.
        Me.MonthNameList.Items(10) = PrimeraEnMayusculas(Traduc(14740)) 'Restaurable
        ' Both branches fill index 11, so the list keeps the same length and the same positions
        ' with or without the manager platform. Only the wording of that one entry differs.
        If FeatureFlags.IsManagerPlatform() Then
            Me.MonthNameList.Items(11) = Traduc(15281) 'Permitir vender a 0€ (botón globalmente)
        Else
            Me.MonthNameList.Items(11) = Traduc(14842) 'No (marca invisible)
        End If
        Me.MonthNameList.Items(12) = Traduc(15224) 'No Visible con Mascara
        Me.MonthNameList.Items(13) = Traduc(13697) 'IVA Producto
        Me.MonthNameList.Items(14) = Traduc(15609) 'Visualizar en Tooltip

        ' RoundingList has five entries. SymbolList, PrefixList, DigitList and FilterList repeat
        ' them and add a sixth at index 5.
        Me.RoundingList.Items(0) = Traduc(240) 'Afecta:
        Me.RoundingList.Items(1) = Traduc(1841) 'Preferente
        Me.RoundingList.Items(2) = Traduc(1886) 'Técnico
        Me.RoundingList.Items(3) = Traduc(199) 'Ambos
        Me.RoundingList.Items(4) = Traduc(1893) 'Sólo con nombres de grupos agrupados.        

        Me.HolidayList.Items(0) = Traduc(229) 'En
        Me.HolidayList.Items(1) = Traduc(242) 'Sobre
        Me.HolidayList.Items(2) = Traduc(8495) 'y luego
        Me.HolidayList.Items(3) = "|--- " & Traduc(1907) 'Y el Precio de los acompañamientos de éste IVA=0, por:
        Me.HolidayList.Items(4) = Traduc(1717) 'Teclas
        Me.HolidayList.Items(5) = Traduc(14085) 'reteniendo los totales corregidos por descuentos en %
        Me.HolidayList.Items(6) = Traduc(14842) 'No. Marca invisible no pierde la alineación después del punto (evita problema en el botón expandir)
        Me.HolidayList.Items(7) = Traduc(15224) 'No Visible con Mascara
        Me.MeasureList.Items(0) = Traduc(229) 'En
        Me.MeasureList.Items(1) = Traduc(242) 'Sobre
        Me.MeasureList.Items(2) = Traduc(8495) 'y luego
        Me.MeasureList.Items(3) = "|--- " & Traduc(1907) 'Y el Precio de los acompañamientos de éste IVA=0, por:
        Me.MeasureList.Items(4) = Traduc(1567) 'Nombre
        Me.MeasureList.Items(5) = Traduc(1897) 'Ubicación de las mesas
        Me.MeasureList.Items(6) = Traduc(1249) 'Precio venta
        Me.MeasureList.Items(7) = Traduc(1226) 'Precio dependiente
        Me.MeasureList.Items(8) = Traduc(1717) 'Teclas
        Me.MeasureList.Items(9) = Traduc(14085) 'reteniendo los totales corregidos por descuentos en %
        Me.MeasureList.Items(10) = PrimeraEnMayusculas(Traduc(14740)) 'Restaurable
        ' Index 11 is written in both branches here too, so the later indexes keep their places.
        If FeatureFlags.IsManagerPlatform() Then
            Me.MeasureList.Items(11) = Traduc(15281) 'Permitir vender a 0€ (botón globalmente)
        Else
            Me.MeasureList.Items(11) = Traduc(14842) 'No (marca invisible)
        End If
        Me.MeasureList.Items(12) = Traduc(15224) 'No Visible con Mascara
        ' MeasureList has no "IVA Producto" entry, so its tooltip entry is at index 13 while
        ' MonthNameList's is at 14. Lines copied between the two lists must be shifted.
        Me.MeasureList.Items(13) = Traduc(15609) 'Visualizar en Tooltip
        ' Indexes 0 to 4 match HolidayList. Two list-specific entries at 5 and 6 push the
        ' discount-retaining and invisible-mark entries to 7 and 8; GroupingList below follows the
        ' same layout.
        Me.SeparatorList.Items(0) = Traduc(229) 'En
        Me.SeparatorList.Items(1) = Traduc(242) 'Sobre
        Me.SeparatorList.Items(2) = Traduc(8495) 'y luego
        Me.SeparatorList.Items(3) = "|--- " & Traduc(1907) 'Y el Precio de los acompañamientos de éste IVA=0, por:
        Me.SeparatorList.Items(4) = Traduc(1717) 'Teclas
        Me.SeparatorList.Items(5) = Traduc(3354) 'del último producto seleccionado
        Me.SeparatorList.Items(6) = Traduc(1913) 'cambiando el importe del último producto seleccionado
        Me.SeparatorList.Items(7) = Traduc(14085) 'reteniendo los totales corregidos por descuentos en %
        Me.SeparatorList.Items(8) = Traduc(14842) 'No. Marca invisible no pierde la alineación después del punto (evita problema en el botón expandir)


        Me.GroupingList.Items(0) = Traduc(229) 'En
        Me.GroupingList.Items(1) = Traduc(242) 'Sobre
        Me.GroupingList.Items(2) = Traduc(8495) 'y luego
        Me.GroupingList.Items(3) = "|--- " & Traduc(1907) 'Y el Precio de los acompañamientos de éste IVA=0, por:
        Me.GroupingList.Items(4) = Traduc(1717) 'Teclas
        Me.GroupingList.Items(5) = Traduc(8496) 'recalculando los precios de los componentes al nuevo precio
        Me.GroupingList.Items(6) = Traduc(3766) 'preguntando si hay cambios en componentes obligatorios o flexibles
        Me.GroupingList.Items(7) = Traduc(14085) 'reteniendo los totales corregidos por descuentos en %
        Me.GroupingList.Items(8) = Traduc(14842) 'No. Marca invisible no pierde la alineación después del punto (evita problema en el botón expandir taquicomandero)

        Me.SymbolList.Items(0) = Traduc(240) 'Afecta:
        Me.SymbolList.Items(1) = Traduc(1841) 'Preferente
        Me.SymbolList.Items(2) = Traduc(1886) 'Técnico
        Me.SymbolList.Items(3) = Traduc(199) 'Ambos
        Me.SymbolList.Items(4) = Traduc(1893) 'Sólo con nombres de grupos agrupados.
        Me.SymbolList.Items(5) = Traduc(1894) 'Ignorar agrupación.

        Me.PrefixList.Items(0) = Traduc(240) 'Afecta:
        Me.PrefixList.Items(1) = Traduc(1841) 'Preferente
        Me.PrefixList.Items(2) = Traduc(1886) 'Técnico
        Me.PrefixList.Items(3) = Traduc(199) 'Ambos
        Me.PrefixList.Items(4) = Traduc(1893) 'Sólo con nombres de grupos agrupados.
        Me.PrefixList.Items(5) = Traduc(1894) 'Ignorar agrupación.

        Me.DigitList.Items(0) = Traduc(240) 'Afecta:
        Me.DigitList.Items(1) = Traduc(1841) 'Preferente
        Me.DigitList.Items(2) = Traduc(1886) 'Técnico
        Me.DigitList.Items(3) = Traduc(199) 'Ambos
        Me.DigitList.Items(4) = Traduc(1893) 'Sólo con nombres de grupos agrupados.
        Me.DigitList.Items(5) = Traduc(1894) 'Ignorar agrupación.

        Me.FilterList.Items(0) = Traduc(240) 'Afecta:
        Me.FilterList.Items(1) = Traduc(1841) 'Preferente
        Me.FilterList.Items(2) = Traduc(1886) 'Técnico
        Me.FilterList.Items(3) = Traduc(199) 'Ambos
        Me.FilterList.Items(4) = Traduc(1893) 'Sólo con nombres de grupos agrupados.
        Me.FilterList.Items(5) = Traduc(1894) 'Ignorar agrupación.


        ' Five lists share these three texts in this order.
        Me.DayNameList.Items(0) = Traduc(1887) 'Que sea:
        Me.DayNameList.Items(1) = Traduc(266) 'Dejar
        Me.DayNameList.Items(2) = Traduc(8498) 'Limpiar y dejar

        Me.MonthList.Items(0) = Traduc(1887) 'Que sea:
        Me.MonthList.Items(1) = Traduc(266) 'Dejar
        Me.MonthList.Items(2) = Traduc(8498) 'Limpiar y dejar

        Me.YearList.Items(0) = Traduc(1887) 'Que sea:
        Me.YearList.Items(1) = Traduc(266) 'Dejar
        Me.YearList.Items(2) = Traduc(8498) 'Limpiar y dejar

        Me.ExponentList.Items(0) = Traduc(1887) 'Que sea:
        Me.ExponentList.Items(1) = Traduc(266) 'Dejar
        Me.ExponentList.Items(2) = Traduc(8498) 'Limpiar y dejar

        Me.SortList.Items(0) = Traduc(1887) 'Que sea:
        Me.SortList.Items(1) = Traduc(266) 'Dejar
        Me.SortList.Items(2) = Traduc(8498) 'Limpiar y dejar


        ' These four lists carry the same ten texts at indexes 0 to 9. A new entry has to go into
        ' all four at the same index to keep them aligned.
        Me.ExportList.Items(0) = Traduc(1836) 'Porcentaje
        Me.ExportList.Items(1) = Traduc(1895) 'Importe a repartir
        Me.ExportList.Items(2) = Traduc(1896) 'Importe fijo actualizable
        Me.ExportList.Items(3) = Traduc(1903) 'Por diferencia
        Me.ExportList.Items(4) = Traduc(1906) 'Regalo de productos
        Me.ExportList.Items(5) = Traduc(1908) 'Importe anterior
        Me.ExportList.Items(6) = Traduc(1910) 'Cliente o Donativo
        Me.ExportList.Items(7) = Traduc(5583) 'Retención %
        Me.ExportList.Items(8) = Traduc(1912) 'Importe para compensar
        Me.ExportList.Items(9) = Traduc(8500) 'Multiproducto

        Me.QuarterList.Items(0) = Traduc(1836) 'Porcentaje
        Me.QuarterList.Items(1) = Traduc(1895) 'Importe a repartir
        Me.QuarterList.Items(2) = Traduc(1896) 'Importe fijo actualizable
        Me.QuarterList.Items(3) = Traduc(1903) 'Por diferencia
        Me.QuarterList.Items(4) = Traduc(1906) 'Regalo de productos
        Me.QuarterList.Items(5) = Traduc(1908) 'Importe anterior
        Me.QuarterList.Items(6) = Traduc(1910) 'Cliente o Donativo
        Me.QuarterList.Items(7) = Traduc(5583) 'Retención %
        Me.QuarterList.Items(8) = Traduc(1912) 'Importe para compensar
        Me.QuarterList.Items(9) = Traduc(8500) 'Multiproducto

        Me.AliasList.Items(0) = Traduc(1836) 'Porcentaje
        Me.AliasList.Items(1) = Traduc(1895) 'Importe a repartir
        Me.AliasList.Items(2) = Traduc(1896) 'Importe fijo actualizable
        Me.AliasList.Items(3) = Traduc(1903) 'Por diferencia
        Me.AliasList.Items(4) = Traduc(1906) 'Regalo de productos
        Me.AliasList.Items(5) = Traduc(1908) 'Importe anterior
        Me.AliasList.Items(6) = Traduc(1910) 'Cliente o Donativo
        Me.AliasList.Items(7) = Traduc(5583) 'Retención %
        Me.AliasList.Items(8) = Traduc(1912) 'Importe para compensar
        Me.AliasList.Items(9) = Traduc(8500) 'Multiproducto

        Me.SectionCheckList2.Items(0) = Traduc(1836) 'Porcentaje
        Me.SectionCheckList2.Items(1) = Traduc(1895) 'Importe a repartir
        Me.SectionCheckList2.Items(2) = Traduc(1896) 'Importe fijo actualizable
        Me.SectionCheckList2.Items(3) = Traduc(1903) 'Por diferencia
        Me.SectionCheckList2.Items(4) = Traduc(1906) 'Regalo de productos
        Me.SectionCheckList2.Items(5) = Traduc(1908) 'Importe anterior
        Me.SectionCheckList2.Items(6) = Traduc(1910) 'Cliente o Donativo
        Me.SectionCheckList2.Items(7) = Traduc(5583) 'Retención %
        Me.SectionCheckList2.Items(8) = Traduc(1912) 'Importe para compensar
        Me.SectionCheckList2.Items(9) = Traduc(8500) 'Multiproducto

        ' Only the first entry of each of these five lists is set here; their other entries keep
        ' their existing text.
        Dim Sin As String = Traduc(1839)
        Me.SectionCheckList3.Items(0) = Sin
        Me.SectionCheckList4.Items(0) = Sin
        Me.SectionCheckList5.Items(0) = Sin
        Me.SectionCheckList6.Items(0) = Sin
        Me.SectionCheckList7.Items(0) = Sin

    End Sub

End Class
