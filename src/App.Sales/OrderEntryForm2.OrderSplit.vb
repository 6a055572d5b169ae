' Shows a modal form for splitting one order into several parts, then builds one new order per
' source order from that form's per-part grids. Before the dialog, the incoming order is copied
' into `_workingOrder`, its header labels are filled, and panels are hidden, moved or widened
' according to the layout flags and the device's permissions. After the dialog, unless `_isLoaded`
' is True, each source order is copied and trimmed to the units its grid transferred. Dependent
' rows are scaled by the same ratio, and menus, fastfood, comments, packs and similar rows of
' transferred lines are deleted from `pr_zmComanda` and from lower-indexed sources. The new
' orders, `_orderParts` and `_amounts` are reversed and returned through the ByRef parameters,
' together with the `Comensales` split across the bills.
Imports Infragistics.Win.UltraWinGrid

Partial Public Class OrderEntryForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' `pr_zmComanda` is both the input and an object whose dependent rows are deleted in place
    ''' after the dialog. `pr_Codigo_Nueva_Comanda`, `pr_Partes`, `pr_Importes`, `pr_Modificado` and
    ''' `pr_Calculando` are only assigned when the build path runs. `pr_Cancelado` is assigned on
    ''' every path.
    ''' </summary>
    Public Sub SplitOrderIntoParts(ByRef pr_zmComanda As Order2, ByVal pr_Notificador As CapaDatosProcesos.OrderEntry, ByRef pr_Codigo_Nueva_Comanda() As Order2, ByRef pr_Modificado As Boolean, ByRef pr_Calculando As Boolean, ByRef pr_Partes() As OrderPart, ByRef pr_Importes() As Decimal, ByRef pr_Cancelado As Boolean)
        ' `_isLoaded` starts False. After `ShowDialog` returns, its value alone decides whether
        ' any new order is built, and it is also what `pr_Cancelado` finally receives.
        _isLoaded = False
        ' The caller's flags are copied into fields so the form can change them while it is open.
        ' They are written back to `pr_Modificado` and `pr_Calculando` only at the end of the
        ' build path.
        _isDirty = pr_Modificado
        _isCalculating = pr_Calculando
        _workingOrder = New Order2(True, True, True, True, True, True, True, True, True)
        _notifier = pr_Notificador
        _orderTable = _notifier.OrderSource.LoadOrders(False, New OrderOptions.Defaults())
        ' The working order is linked to `OrdersData` before data is copied into it, so the copy
        ' lands in the order already attached to that data set.
        _workingOrder.EnlazaConDataSet(OrdersData)
        ' The form edits `_workingOrder`, not `pr_zmComanda` directly. The post-dialog code,
        ' however, deletes rows from `pr_zmComanda` itself.
        CapaUtil.zDatos.CopiaMtoParaEditar(_workingOrder, pr_zmComanda)

        ' `Recargo_De_Pct` is cleared only when `Recargo_Total` is nonzero. A zero total with the
        ' flag set is left as it is, and the working order keeps that flag.
        If _workingOrder.Cabecera.Recargo_Total <> 0 AndAlso _workingOrder.Cabecera.Recargo_De_Pct Then
            _workingOrder.Cabecera.Recargo_De_Pct = False
        End If
        ' Same rule for the discount: `Dto_De_Pct` is cleared only when `Dto_Total` is nonzero.
        If _workingOrder.Cabecera.Dto_Total <> 0 AndAlso _workingOrder.Cabecera.Dto_De_Pct Then
            _workingOrder.Cabecera.Dto_De_Pct = False
        End If

        ' With `ShowTerminal` on, the label joins the reference and terminal name. For example,
        ' reference 57 and terminal BAR give "57 - BAR". Otherwise it shows only the reference
        ' number.
        If _notifier.ShowTerminal Then
            SectionLabel48.Text = String.Format("{0} - {1}", _workingOrder.Cabecera.Numero_Referencia, _notifier.CurrentSession.TerminalName)
        Else
            SectionLabel48.Text = _workingOrder.Cabecera.Numero_Referencia.ToString()
        End If
        SectionLabel46.Text = _workingOrder.Cabecera.Salon_Barra.ToString()
        SectionLabel45.Text = _workingOrder.Cabecera.Comensales.ToString()

        ' Three layouts are handled. Simple layout hides one column of panels and slides the rest
        ' into freed slots. Any layout that is neither simple nor full also widens the remaining
        ' panels and shifts their format controls. Full layout keeps the positions set in the
        ' designer.
        If FeatureFlags.IsSimpleLayout() Then
            SectionPanel11.Visible = False
            ' `SectionPanel05` takes `SectionPanel08`'s old Left before `SectionPanel08` moves to
            ' the hidden `SectionPanel11`'s position. Swapping these two lines would put both
            ' panels on the same spot.
            SectionPanel05.Left = SectionPanel08.Left
            SectionPanel08.Left = SectionPanel11.Left
            SectionPanel27.Visible = False
            SectionPanel59.Visible = False
            SectionPanel89.Visible = False
            SectionPanel74.Visible = False
            ItemPanel10.Visible = False
            ItemPanel5.Visible = False
            ' As above, each panel takes its neighbour's Left before that neighbour moves into the
            ' hidden panel's slot. That is why the first six assignments must come before the
            ' second six.
            SectionPanel21.Left = SectionPanel24.Left
            SectionPanel53.Left = SectionPanel56.Left
            SectionPanel83.Left = SectionPanel86.Left
            SectionPanel68.Left = SectionPanel71.Left
            ItemPanel8.Left = ItemPanel9.Left
            ItemPanel3.Left = ItemPanel4.Left
            SectionPanel24.Left = SectionPanel27.Left
            SectionPanel56.Left = SectionPanel59.Left
            SectionPanel86.Left = SectionPanel89.Left
            SectionPanel71.Left = SectionPanel74.Left
            ItemPanel9.Left = ItemPanel10.Left
            ItemPanel4.Left = ItemPanel5.Left
        ElseIf Not FeatureFlags.IsFullLayout() Then
            ' `Margen` is 50 scaled by the width proportion. For example, a proportion of 1.2
            ' gives `CInt(60.0)`, which is 60.
            Dim Margen As Integer = CInt(50.0F * CapaUtil.ClsAutoScale.ProporcionWidth())
            ' The scaled gap between `SectionPanel08` and `SectionPanel11`, minus the margin. For
            ' example, Lefts of 400 and 250 at proportion 1 give 150 - 50 = 100. That amount is
            ' added to the width of `SectionPanel08` and to the Left of its format control.
            Dim Desplazamiento As Integer = CInt((SectionPanel08.Left - SectionPanel11.Left) * CapaUtil.ClsAutoScale.ProporcionWidth()) - Margen

            ' `SectionPanel08` moves into the hidden `SectionPanel11`'s slot and grows by the
            ' offset. `SectionFormat10` moves right by the same amount, so it keeps its position
            ' relative to the panel's right edge.
            SectionPanel11.Visible = False
            SectionPanel08.Left = SectionPanel11.Left
            SectionPanel08.Width += Desplazamiento
            ' Text 1723 from the translation table replaces the label of the widened panel. The
            ' same text is reused for the other widened columns below.
            SectionLabel09.Text = Traducs.Traducs.Traduc(1723)
            SectionFormat10.Left += Desplazamiento

            ' From here the offset is the plain, unscaled Left difference, with no margin
            ' subtracted. The margin is instead added to the new Left of `SectionPanel02`.
            Desplazamiento = SectionPanel02.Left - SectionPanel05.Left
            SectionPanel05.Visible = False
            SectionPanel02.Left = SectionPanel05.Left + Margen
            SectionPanel02.Width += Desplazamiento
            SectionFormat04.Left += Desplazamiento

            ' Six rows of panels (`SectionPanel24`/56/86/71 and `ItemPanel9`/4) are handled as one
            ' column. The column at the `SectionPanel27` position is hidden, and every panel in
            ' the remaining column moves into its slot.
            Desplazamiento = SectionPanel24.Left - SectionPanel27.Left
            SectionPanel27.Visible = False
            SectionPanel59.Visible = False
            SectionPanel89.Visible = False
            SectionPanel74.Visible = False
            ItemPanel10.Visible = False
            ItemPanel5.Visible = False
            SectionPanel24.Left = SectionPanel27.Left
            SectionPanel56.Left = SectionPanel59.Left
            SectionPanel86.Left = SectionPanel89.Left
            SectionPanel71.Left = SectionPanel74.Left
            ItemPanel9.Left = ItemPanel10.Left
            ItemPanel4.Left = ItemPanel5.Left
            ' Only `SectionPanel24` is widened by the offset. The other five panels copy its final
            ' width, so all six end up equal even if they started with different widths.
            SectionPanel24.Width += Desplazamiento
            SectionPanel56.Width = SectionPanel24.Width
            SectionPanel86.Width = SectionPanel24.Width
            SectionPanel71.Width = SectionPanel24.Width
            ItemPanel9.Width = SectionPanel24.Width
            ItemPanel4.Width = SectionPanel24.Width
            ' The translated text is looked up once and copied to the five other labels of the
            ' same column.
            SectionLabel25.Text = Traducs.Traducs.Traduc(1723)
            SectionLabel57.Text = SectionLabel25.Text
            SectionLabel87.Text = SectionLabel25.Text
            SectionLabel72.Text = SectionLabel25.Text
            ItemLabel7.Text = SectionLabel25.Text
            ItemLabel3.Text = SectionLabel25.Text
            ' Each format control moves right by the same offset its panel grew by, keeping it
            ' aligned with the panel's right side.
            SectionFormat26.Left += Desplazamiento
            SectionFormat58.Left += Desplazamiento
            SectionFormat88.Left += Desplazamiento
            SectionFormat73.Left += Desplazamiento
            LabelFormat7.Left += Desplazamiento
            LabelFormat3.Left += Desplazamiento

            ' The same pattern is applied to the column at the `SectionPanel18` position. Its
            ' neighbours at `SectionPanel21` are hidden, and the six remaining panels move into
            ' that slot plus `Margen` and take the width of `SectionPanel18`.
            Desplazamiento = SectionPanel18.Left - SectionPanel21.Left
            SectionPanel21.Visible = False
            SectionPanel53.Visible = False
            SectionPanel83.Visible = False
            SectionPanel68.Visible = False
            ItemPanel8.Visible = False
            ItemPanel3.Visible = False
            SectionPanel18.Left = SectionPanel21.Left + Margen
            SectionPanel50.Left = SectionPanel53.Left + Margen
            SectionPanel80.Left = SectionPanel83.Left + Margen
            SectionPanel65.Left = SectionPanel68.Left + Margen
            ItemPanel7.Left = ItemPanel8.Left + Margen
            ItemPanel2.Left = ItemPanel3.Left + Margen
            SectionPanel18.Width += Desplazamiento
            SectionPanel50.Width = SectionPanel18.Width
            SectionPanel80.Width = SectionPanel18.Width
            SectionPanel65.Width = SectionPanel18.Width
            ItemPanel7.Width = SectionPanel18.Width
            ItemPanel2.Width = SectionPanel18.Width
            SectionFormat20.Left += Desplazamiento
            SectionFormat52.Left += Desplazamiento
            SectionFormat82.Left += Desplazamiento
            SectionFormat67.Left += Desplazamiento
            LabelFormat5.Left += Desplazamiento
            LabelFormat1.Left += Desplazamiento
        End If

        ' When the device refuses the `TpvTicketFactura` function, `SectionButton32` is disabled
        ' and one panel in each pair is hidden. The panel beside it is stretched to cover the
        ' freed space.
        If Not _notifier.Device.CanRunFunction(CapaUtil.ModTiposTpv.FuncionesTpv.TpvTicketFactura, False) Then
            SectionButton32.Enabled = False
            ItemPanel15.Visible = False
            ' A hidden control keeps its bounds, so `ItemPanel15.Right` still gives the edge to
            ' stretch to. For example, `ItemPanel12` at Left 100 and `ItemPanel15` ending at 400
            ' make the width 300. The other four kept panels copy that width.
            ItemPanel12.Width = ItemPanel15.Right - ItemPanel12.Left
            ItemPanel16.Visible = False
            ItemPanel17.Width = ItemPanel12.Width
            ItemPanel20.Visible = False
            ItemPanel13.Width = ItemPanel12.Width
            ItemPanel18.Visible = False
            ItemPanel19.Width = ItemPanel12.Width
            ItemPanel23.Visible = False
            ItemPanel14.Width = ItemPanel12.Width
            ItemPanel21.Visible = False
            ItemPanel22.Width = ItemPanel12.Width
        End If
        NoFocusButton8.Visible = False

        ' `ShowDialog` blocks until the form closes. Everything after it reads state the form left
        ' behind: `_isLoaded`, `_selectedIndex`, `_sourceOrders`, the target grids, `_orderParts`
        ' and `_amounts`.
        ShowDialog()
        ' Repaints and pumps pending messages after the dialog closes, before the wait splash
        ' appears and the long build starts.
        Me.Refresh()
        Application.DoEvents()

        ' The build runs only when `_isLoaded` is still False. Otherwise the method skips straight
        ' to setting `pr_Cancelado`, and the other ByRef outputs keep the caller's values.
        If Not _isLoaded Then
            Dim Espere As New CapaUtil.SplashEspere
            ' The wait splash with text 4496 stays up for the whole build and is hidden just
            ' before the outputs are returned.
            Espere.zMostrar(Traducs.Traducs.Traduc(4496))

            ' Se trata de crear nuevas comandas con las líneas seleccionadas
            ReDim pr_Codigo_Nueva_Comanda(UBound(_sourceOrders))

            ' Up to six means each part has its own grid, TargetGrid1 to TargetGrid6. Higher values
            ' take the other branch, where the last bill is built from TargetGrid1 and the rest from
            ' TargetGrid2.
            If _selectedIndex <= 6 Then
                Dim PartesUsadas As Integer
                Dim ComensalesPorParte As Integer
                Dim Grid As CapaUtil.TellaNoGrid
                Dim Unidades, UdsTraspasadas, UdsCocina, UdsCocinaNuevas As Decimal
                Dim Oculta, Completa As Boolean
                Dim NumLinea As Decimal
                Dim Lineas_Originales() As DataRow

                ' Counts the parts from 1 to `_selectedIndex` for which `IsPartActive` is True.
                ' Only this count, not `_selectedIndex`, divides `Comensales` in this branch.
                PartesUsadas = 0
                For n As Integer = 1 To _selectedIndex
                    If IsPartActive(n) Then
                        PartesUsadas += 1
                    End If
                Next
                ' Integer share of `Comensales`, rounded down. For example, 7 with 3 active parts
                ' gives 2. At least one active part is needed: with none, the division or
                ' conversion throws.
                ComensalesPorParte = Convert.ToInt32(Math.Floor(_workingOrder.Cabecera.Comensales / PartesUsadas))

                ' Sources are processed from the highest index down. Each part deletes dependent
                ' rows of its transferred lines from every lower source. When a lower source is
                ' copied in a later pass, those rows are therefore already deleted in it. Indices
                ' above 5 have no grid and are skipped, leaving their entry in
                ' `pr_Codigo_Nueva_Comanda` as Nothing.
                For i As Integer = UBound(_sourceOrders) To 0 Step -1
                    Select Case i
                        Case 0
                            Grid = TargetGrid1
                        Case 1
                            Grid = TargetGrid2
                        Case 2
                            Grid = TargetGrid3
                        Case 3
                            Grid = TargetGrid4
                        Case 4
                            Grid = TargetGrid5
                        Case 5
                            Grid = TargetGrid6
                        Case Else
                            Continue For
                    End Select

                    ' The new order starts as a copy of source `i`. Each row of the matching grid
                    ' then either removes a line from it or rewrites that line to the transferred
                    ' units.
                    pr_Codigo_Nueva_Comanda(i) = New Order2(True, True, True, True, True, True, True, True, True)
                    CapaUtil.zDatos.CopiaMtoParaEditar(pr_Codigo_Nueva_Comanda(i), _sourceOrders(i))

                    ' Each grid row stands for one line number of the source order. Cells supply
                    ' the total units, the transferred units, the kitchen-printed units, the
                    ' visibility flag and the already computed amounts.
                    For Each FilaClase_Gr As UltraGridRow In Grid.Rows
                        Unidades = CDec(FilaClase_Gr.Cells("Unidades").Value)
                        UdsTraspasadas = CDec(FilaClase_Gr.Cells("UdsTraspasadas").Value)
                        UdsCocina = CDec(FilaClase_Gr.Cells("Uds_Impre_Cocina").Value)
                        ' Kitchen print units for the new line. If nothing was printed, the result
                        ' is 0. If all units were printed, every transferred unit counts as
                        ' printed. Otherwise the transferred units count as printed up to the
                        ' printed count. Example: 4 units, 2 printed, 1 transferred gives 1, and 3
                        ' transferred gives 2.
                        If UdsCocina = 0 Then
                            UdsCocinaNuevas = 0
                        ElseIf UdsCocina >= Unidades Then
                            UdsCocinaNuevas = UdsTraspasadas
                        Else
                            UdsCocinaNuevas = Math.Min(UdsCocina, UdsTraspasadas)
                        End If
                        ' A row whose `Visible` cell is False marks a line that stays out of this
                        ' bill. The line and all its dependent rows are deleted from the new
                        ' order.
                        Oculta = Not CBool(FilaClase_Gr.Cells("Visible").Value)
                        ' `Completa` is True only when every unit moved. For example, 3 of 3 gives
                        ' True, and `VieneDeLaDivision` becomes False. 1 of 3 marks the line as
                        ' coming from the split.
                        Completa = (Unidades = UdsTraspasadas)
                        NumLinea = CDec(FilaClase_Gr.Cells("Linea").Value)

                        ' The filter matches every line row with this number in table 1. The loop
                        ' handles any number of matches, including none, in which case the grid
                        ' row has no effect.
                        Lineas_Originales = pr_Codigo_Nueva_Comanda(i).Lin(1).Select("Linea = " & NumLinea)
                        For k As Integer = 0 To Lineas_Originales.Length - 1
                            Dim Linea_Original As CapaDatos.DsComandas.Comandas_LineasRow = Lineas_Originales(k)
                            If Oculta Then
                                ' Removing a line also removes its rows in tables 3, 5, 4, 2, 7
                                ' and 8. The filter column differs by table: `Linea_Comanda` for
                                ' menus, fastfood and packs, `Linea_Comandas` for supplements and
                                ' comments, and `Linea` for lots. Table 6 is not touched.
                                Linea_Original.Delete()
                                Dim Lineas_Menus() As DataRow = pr_Codigo_Nueva_Comanda(i).Lin(3).Select("Linea_Comanda = " & NumLinea)
                                For l As Integer = 0 To Lineas_Menus.Length - 1
                                    Dim Linea_Menu As CapaDatos.DsComandas.Comandas_MenusRow = Lineas_Menus(l)
                                    Linea_Menu.Delete()
                                Next
                                Dim Lineas_Fastfood() As DataRow = pr_Codigo_Nueva_Comanda(i).Lin(5).Select("Linea_Comanda = " & NumLinea)
                                For l As Integer = 0 To Lineas_Fastfood.Length - 1
                                    Dim Linea_Fastfood As CapaDatos.DsComandas.Comandas_FastfoodRow = Lineas_Fastfood(l)
                                    Linea_Fastfood.Delete()
                                Next
                                Dim Lineas_Suplementos() As DataRow = pr_Codigo_Nueva_Comanda(i).Lin(4).Select("Linea_Comandas = " & NumLinea)
                                For l As Integer = 0 To Lineas_Suplementos.Length - 1
                                    Dim Linea_Suplemento As CapaDatos.DsComandas.Comandas_SuplementosRow = Lineas_Suplementos(l)
                                    Linea_Suplemento.Delete()
                                Next
                                Dim Lineas_Comentarios() As DataRow = pr_Codigo_Nueva_Comanda(i).Lin(2).Select("Linea_Comandas = " & NumLinea)
                                For l As Integer = 0 To Lineas_Comentarios.Length - 1
                                    Dim Linea_Comentario As CapaDatos.DsComandas.Comandas_ComentariosRow = Lineas_Comentarios(l)
                                    Linea_Comentario.Delete()
                                Next
                                Dim Lineas_LotesNSerie() As DataRow = pr_Codigo_Nueva_Comanda(i).Lin(7).Select("Linea = " & NumLinea)
                                For l As Integer = 0 To Lineas_LotesNSerie.Length - 1
                                    Dim Linea_LotesNSerie As CapaDatos.DsComandas.Comandas_LotesNSerieRow = Lineas_LotesNSerie(l)
                                    Linea_LotesNSerie.Delete()
                                Next
                                Dim Lineas_Packs() As DataRow = pr_Codigo_Nueva_Comanda(i).Lin(8).Select("Linea_Comanda = " & NumLinea)
                                For l As Integer = 0 To Lineas_Packs.Length - 1
                                    Dim Linea_Packs As CapaDatos.DsComandas.Comandas_PacksRow = Lineas_Packs(l)
                                    Linea_Packs.Delete()
                                Next
                            Else
                                ' Units become the transferred count, and proportional fields
                                ' scale by `UdsTraspasadas / Unidades`. For example, 4 units with
                                ' 1 transferred gives a factor of 0.25: `Uds_Proporcion` 2 becomes
                                ' 0.5 and `Puntos_PLU` 10 becomes 2.5. These are Decimal operands,
                                ' so a row with `Unidades` 0 throws `DivideByZeroException` here.
                                Linea_Original.Unidades = UdsTraspasadas
                                Linea_Original.Uds_Proporcion = Linea_Original.Uds_Proporcion * (UdsTraspasadas / Unidades)
                                ' Money fields are not scaled. They are taken from the grid's
                                ' transferred columns, reading the same row again by its index, so
                                ' the bill carries exactly the amounts the form showed.
                                Linea_Original.Suplemento = CDec(Grid.Rows(FilaClase_Gr.Index).Cells("SuplementoTraspasado").Value)
                                Linea_Original.Total_Sin_Dto_Linea = CDec(Grid.Rows(FilaClase_Gr.Index).Cells("Total_Sin_Dto_Falso").Value)
                                Linea_Original.Dto1_Importe = CDec(Grid.Rows(FilaClase_Gr.Index).Cells("DescuentoTraspasado").Value)
                                Linea_Original.Total_Linea = CDec(Grid.Rows(FilaClase_Gr.Index).Cells("Total_Linea_Falso").Value)
                                ' Kitchen-printed units use the rule worked out above. The
                                ' supplements below instead scale their own `Uds_Impre_Cocina` by
                                ' the unit ratio.
                                Linea_Original.Uds_Impre_Cocina = UdsCocinaNuevas
                                Linea_Original.Puntos_PLU = Linea_Original.Puntos_PLU * (UdsTraspasadas / Unidades)
                                Linea_Original.Total_Puntos_Linea = Linea_Original.Total_Puntos_Linea * (UdsTraspasadas / Unidades)
                                Linea_Original.Total_Puntos_Regalo = Linea_Original.Total_Puntos_Regalo * (UdsTraspasadas / Unidades)
                                Linea_Original.VieneDeLaDivision = Not Completa

                                ' Resto de tablas que dependen de las líneas
                                Dim Lineas_Suplementos() As DataRow = pr_Codigo_Nueva_Comanda(i).Lin(4).Select("Linea_Comandas = " & NumLinea)
                                For j As Integer = 0 To Lineas_Suplementos.Length - 1
                                    Dim FilaClase_Su As CapaDatos.DsComandas.Comandas_SuplementosRow = Lineas_Suplementos(j)
                                    With FilaClase_Su
                                        .Unidades = .Unidades * (UdsTraspasadas / Unidades)
                                        .Total_Linea = .Total_Linea * (UdsTraspasadas / Unidades)
                                        .Uds_Proporcion = .Uds_Proporcion * (UdsTraspasadas / Unidades)
                                        .Uds_Impre_Cocina = .Uds_Impre_Cocina * (UdsTraspasadas / Unidades)
                                    End With
                                Next
                                ' Lot and serial rows scale only `Unidades`.
                                Dim Lineas_LotesNSerie() As DataRow = pr_Codigo_Nueva_Comanda(i).Lin(7).Select("Linea = " & NumLinea)
                                For j As Integer = 0 To Lineas_LotesNSerie.Length - 1
                                    Dim FilaClase_Lo As CapaDatos.DsComandas.Comandas_LotesNSerieRow = Lineas_LotesNSerie(j)
                                    With FilaClase_Lo
                                        .Unidades = .Unidades * (UdsTraspasadas / Unidades)
                                    End With
                                Next

                                ' De los pedidos origen se han eliminado las líneas traspasadas
                                Dim Lineas_Menus_M() As DataRow = pr_zmComanda.Lin(3).Select("Linea_Comanda = " & NumLinea)
                                For j As Integer = 0 To Lineas_Menus_M.Length - 1
                                    Dim Linea_Menu As CapaDatos.DsComandas.Comandas_MenusRow = Lineas_Menus_M(j)
                                    Linea_Menu.Delete()
                                Next
                                Dim Lineas_Fastfood_M() As DataRow = pr_zmComanda.Lin(5).Select("Linea_Comanda = " & NumLinea)
                                For j As Integer = 0 To Lineas_Fastfood_M.Length - 1
                                    Dim Linea_Fastfood As CapaDatos.DsComandas.Comandas_FastfoodRow = Lineas_Fastfood_M(j)
                                    Linea_Fastfood.Delete()
                                Next
                                Dim Lineas_Comentarios_M() As DataRow = pr_zmComanda.Lin(2).Select("Linea_Comandas = " & NumLinea)
                                For j As Integer = 0 To Lineas_Comentarios_M.Length - 1
                                    Dim Linea_Comentario As CapaDatos.DsComandas.Comandas_ComentariosRow = Lineas_Comentarios_M(j)
                                    Linea_Comentario.Delete()
                                Next
                                Dim Lineas_Suplementos_M() As DataRow = pr_zmComanda.Lin(4).Select("Linea_Comandas = " & NumLinea)
                                For j As Integer = 0 To Lineas_Suplementos_M.Length - 1
                                    Dim Linea_Suplementos_M As CapaDatos.DsComandas.Comandas_SuplementosRow = Lineas_Suplementos_M(j)
                                    Linea_Suplementos_M.Delete()
                                Next
                                Dim Lineas_LotesNSerie_M() As DataRow = pr_zmComanda.Lin(7).Select("Linea = " & NumLinea)
                                For j As Integer = 0 To Lineas_LotesNSerie_M.Length - 1
                                    Dim Linea_LotesNSerie_M As CapaDatos.DsComandas.Comandas_LotesNSerieRow = Lineas_LotesNSerie_M(j)
                                    Linea_LotesNSerie_M.Delete()
                                Next
                                Dim Lineas_Packs_M() As DataRow = pr_zmComanda.Lin(8).Select("Linea_Comanda = " & NumLinea)
                                For Pk As Integer = 0 To Lineas_Packs_M.Length - 1
                                    Dim Linea_Packs As CapaDatos.DsComandas.Comandas_PacksRow = Lineas_Packs_M(Pk)
                                    Linea_Packs.Delete()
                                Next

                                ' Lower sources lose only menus, fastfood, comments and packs of
                                ' this line. Their supplements and lots stay, and are scaled when
                                ' that source's own grid is processed.
                                For j As Integer = i - 1 To 0 Step -1
                                    Dim Lineas_Menus2() As DataRow = _sourceOrders(j).Lin(3).Select("Linea_Comanda = " & NumLinea)
                                    For m As Integer = 0 To Lineas_Menus2.Length - 1
                                        Dim Linea_Menu As CapaDatos.DsComandas.Comandas_MenusRow = Lineas_Menus2(m)
                                        Linea_Menu.Delete()
                                    Next
                                    Dim Lineas_FastFood2() As DataRow = _sourceOrders(j).Lin(5).Select("Linea_Comanda = " & NumLinea)
                                    For m As Integer = 0 To Lineas_FastFood2.Length - 1
                                        Dim Linea_FastFood As CapaDatos.DsComandas.Comandas_FastfoodRow = Lineas_FastFood2(m)
                                        Linea_FastFood.Delete()
                                    Next
                                    Dim Lineas_Comentarios2() As DataRow = _sourceOrders(j).Lin(2).Select("Linea_Comandas = " & NumLinea)
                                    For m As Integer = 0 To Lineas_Comentarios2.Length - 1
                                        Dim Linea_Comentario As CapaDatos.DsComandas.Comandas_ComentariosRow = Lineas_Comentarios2(m)
                                        Linea_Comentario.Delete()
                                    Next
                                    Dim Lineas_Packs2() As DataRow = _sourceOrders(j).Lin(8).Select("Linea_Comanda = " & NumLinea)
                                    For m As Integer = 0 To Lineas_Packs2.Length - 1
                                        Dim Linea_Packs As CapaDatos.DsComandas.Comandas_PacksRow = Lineas_Packs2(m)
                                        Linea_Packs.Delete()
                                    Next
                                Next
                            End If
                        Next
                    Next

                    ' Runs once per bill, after all its lines have been rewritten or removed.
                    pr_Codigo_Nueva_Comanda(i).QuitarUnidadesATodasLasAnuladas()
                    ' The highest source takes the remainder of `Comensales`, so the counts add
                    ' up. For example, 7 with 3 parts at 2 each gives 7 - 2*2 = 3 for that bill
                    ' and 2 for each of the others.
                    If i = UBound(_sourceOrders) Then
                        pr_Codigo_Nueva_Comanda(i).Cabecera.Comensales = _workingOrder.Cabecera.Comensales - (PartesUsadas - 1) * ComensalesPorParte
                    Else
                        pr_Codigo_Nueva_Comanda(i).Cabecera.Comensales = ComensalesPorParte
                    End If
                Next
            Else
                ' This branch divides by `_selectedIndex` itself, not by an active-part count. For
                ' example, 10 with `_selectedIndex` 8 gives 1 each and 10 - 7*1 = 3 for the last
                ' bill.
                Dim ComensalesPorParte As Integer = Convert.ToInt32(Math.Floor(_workingOrder.Cabecera.Comensales / _selectedIndex))
                Dim Indice As Integer = UBound(_sourceOrders)
                Dim Unidades, UdsTraspasadas, UdsCocina, UdsCocinaNuevas As Decimal
                Dim Completa As Boolean
                Dim NumLinea As Decimal
                Dim Lineas_Originales() As DataRow

                ' The last source is built from TargetGrid1. It is also the only one whose lines
                ' trigger deletions in pr_zmComanda and in the lower sources.
                pr_Codigo_Nueva_Comanda(Indice) = New Order2(True, True, True, True, True, True, True, True, True)
                CapaUtil.zDatos.CopiaMtoParaEditar(pr_Codigo_Nueva_Comanda(Indice), _sourceOrders(Indice))

                ' Same per-row handling as the first branch, but without the `Visible` check and
                ' its deletions.
                For Each FilaClase_Gr As UltraGridRow In TargetGrid1.Rows
                    Unidades = CDec(FilaClase_Gr.Cells("Unidades").Value)
                    UdsTraspasadas = CDec(FilaClase_Gr.Cells("UdsTraspasadas").Value)
                    UdsCocina = CDec(FilaClase_Gr.Cells("Uds_Impre_Cocina").Value)
                    If UdsCocina = 0 Then
                        UdsCocinaNuevas = 0
                    ElseIf UdsCocina >= Unidades Then
                        UdsCocinaNuevas = UdsTraspasadas
                    Else
                        UdsCocinaNuevas = Math.Min(UdsCocina, UdsTraspasadas)
                    End If
                    ' No hidden-row check in this branch: every row of TargetGrid1 is kept with its
                    ' transferred units.
                    Completa = (Unidades = UdsTraspasadas)
                    NumLinea = CDec(FilaClase_Gr.Cells("Linea").Value)

                    ' Same lookup as in the first branch. Every matching line is rewritten to the
                    ' transferred units, and no line is deleted.
                    Lineas_Originales = pr_Codigo_Nueva_Comanda(Indice).Lin(1).Select("Linea=" & NumLinea)
                    For k As Integer = 0 To Lineas_Originales.Length - 1
                        Dim Linea_Original As CapaDatos.DsComandas.Comandas_LineasRow = Lineas_Originales(k)
                        Linea_Original.Unidades = UdsTraspasadas
                        ' Same ratio as above. For example, 6 units with 2 transferred gives a
                        ' factor of 1/3 for proportion and points, while money fields again come
                        ' from `TargetGrid1` cells.
                        Linea_Original.Uds_Proporcion = Linea_Original.Uds_Proporcion * (UdsTraspasadas / Unidades)
                        Linea_Original.Suplemento = CDec(TargetGrid1.Rows(FilaClase_Gr.Index).Cells("SuplementoTraspasado").Value)
                        Linea_Original.Total_Sin_Dto_Linea = CDec(TargetGrid1.Rows(FilaClase_Gr.Index).Cells("Total_Sin_Dto_Falso").Value)
                        Linea_Original.Dto1_Importe = CDec(TargetGrid1.Rows(FilaClase_Gr.Index).Cells("DescuentoTraspasado").Value)
                        Linea_Original.Total_Linea = CDec(TargetGrid1.Rows(FilaClase_Gr.Index).Cells("Total_Linea_Falso").Value)
                        Linea_Original.Uds_Impre_Cocina = UdsCocinaNuevas
                        Linea_Original.Puntos_PLU = Linea_Original.Puntos_PLU * (UdsTraspasadas / Unidades)
                        Linea_Original.Total_Puntos_Linea = Linea_Original.Total_Puntos_Linea * (UdsTraspasadas / Unidades)
                        Linea_Original.Total_Puntos_Regalo = Linea_Original.Total_Puntos_Regalo * (UdsTraspasadas / Unidades)
                        Linea_Original.VieneDeLaDivision = Not Completa

                        ' Resto de tablas que dependen de las líneas
                        Dim Lineas_Suplementos() As DataRow = pr_Codigo_Nueva_Comanda(Indice).Lin(4).Select("Linea_Comandas = " & NumLinea)
                        For j As Integer = 0 To Lineas_Suplementos.Length - 1
                            Dim FilaClase_Su As CapaDatos.DsComandas.Comandas_SuplementosRow = Lineas_Suplementos(j)
                            With FilaClase_Su
                                .Unidades = .Unidades * (UdsTraspasadas / Unidades)
                                .Total_Linea = .Total_Linea * (UdsTraspasadas / Unidades)
                                .Uds_Proporcion = .Uds_Proporcion * (UdsTraspasadas / Unidades)
                                .Uds_Impre_Cocina = .Uds_Impre_Cocina * (UdsTraspasadas / Unidades)
                            End With
                        Next
                        Dim Lineas_LotesNSerie() As DataRow = pr_Codigo_Nueva_Comanda(Indice).Lin(7).Select("Linea = " & NumLinea)
                        For j As Integer = 0 To Lineas_LotesNSerie.Length - 1
                            Dim FilaClase_Lo As CapaDatos.DsComandas.Comandas_LotesNSerieRow = Lineas_LotesNSerie(j)
                            With FilaClase_Lo
                                .Unidades = .Unidades * (UdsTraspasadas / Unidades)
                            End With
                        Next

                        ' De los pedidos origen se han eliminado las líneas traspasadas
                        Dim Lineas_Menus_M() As DataRow = pr_zmComanda.Lin(3).Select("Linea_Comanda = " & NumLinea)
                        For j As Integer = 0 To Lineas_Menus_M.Length - 1
                            Dim Linea_Menu As CapaDatos.DsComandas.Comandas_MenusRow = Lineas_Menus_M(j)
                            Linea_Menu.Delete()
                        Next
                        Dim Lineas_Fastfood_M() As DataRow = pr_zmComanda.Lin(5).Select("Linea_Comanda = " & NumLinea)
                        For j As Integer = 0 To Lineas_Fastfood_M.Length - 1
                            Dim Linea_Fastfood As CapaDatos.DsComandas.Comandas_FastfoodRow = Lineas_Fastfood_M(j)
                            Linea_Fastfood.Delete()
                        Next
                        Dim Lineas_Comentarios_M() As DataRow = pr_zmComanda.Lin(2).Select("Linea_Comandas = " & NumLinea)
                        For j As Integer = 0 To Lineas_Comentarios_M.Length - 1
                            Dim Linea_Comentario As CapaDatos.DsComandas.Comandas_ComentariosRow = Lineas_Comentarios_M(j)
                            Linea_Comentario.Delete()
                        Next
                        Dim Lineas_Suplementos_M() As DataRow = pr_zmComanda.Lin(4).Select("Linea_Comandas = " & NumLinea)
                        For j As Integer = 0 To Lineas_Suplementos_M.Length - 1
                            Dim Linea_Suplementos_M As CapaDatos.DsComandas.Comandas_SuplementosRow = Lineas_Suplementos_M(j)
                            Linea_Suplementos_M.Delete()
                        Next
                        Dim Lineas_LotesNSerie_M() As DataRow = pr_zmComanda.Lin(7).Select("Linea = " & NumLinea)
                        For j As Integer = 0 To Lineas_LotesNSerie_M.Length - 1
                            Dim Linea_LotesNSerie_M As CapaDatos.DsComandas.Comandas_LotesNSerieRow = Lineas_LotesNSerie_M(j)
                            Linea_LotesNSerie_M.Delete()
                        Next
                        Dim Lineas_Packs_M() As DataRow = pr_zmComanda.Lin(8).Select("Linea_Comanda = " & NumLinea)
                        For Pk As Integer = 0 To Lineas_Packs_M.Length - 1
                            Dim Linea_Packs As CapaDatos.DsComandas.Comandas_PacksRow = Lineas_Packs_M(Pk)
                            Linea_Packs.Delete()
                        Next

                        ' Because the last source was processed first, every lower source, from
                        ' `Indice - 1` down to 0, loses the menus, fastfood, comments and packs of
                        ' lines moved by `TargetGrid1` before bill 0 is copied.
                        For j As Integer = Indice - 1 To 0 Step -1
                            Dim Lineas_Menus2() As DataRow = _sourceOrders(j).Lin(3).Select("Linea_Comanda = " & NumLinea)
                            For m As Integer = 0 To Lineas_Menus2.Length - 1
                                Dim Linea_Menu As CapaDatos.DsComandas.Comandas_MenusRow = Lineas_Menus2(m)
                                Linea_Menu.Delete()
                            Next
                            Dim Lineas_FastFood2() As DataRow = _sourceOrders(j).Lin(5).Select("Linea_Comanda = " & NumLinea)
                            For m As Integer = 0 To Lineas_FastFood2.Length - 1
                                Dim Linea_FastFood As CapaDatos.DsComandas.Comandas_FastfoodRow = Lineas_FastFood2(m)
                                Linea_FastFood.Delete()
                            Next
                            Dim Lineas_Comentarios2() As DataRow = _sourceOrders(j).Lin(2).Select("Linea_Comandas = " & NumLinea)
                            For m As Integer = 0 To Lineas_Comentarios2.Length - 1
                                Dim Linea_Comentario As CapaDatos.DsComandas.Comandas_ComentariosRow = Lineas_Comentarios2(m)
                                Linea_Comentario.Delete()
                            Next
                            Dim Lineas_Packs2() As DataRow = _sourceOrders(j).Lin(8).Select("Linea_Comanda = " & NumLinea)
                            For m As Integer = 0 To Lineas_Packs2.Length - 1
                                Dim Linea_Packs As CapaDatos.DsComandas.Comandas_PacksRow = Lineas_Packs2(m)
                                Linea_Packs.Delete()
                            Next
                        Next
                    Next
                Next

                ' The bill from the last source gets the remainder of `Comensales`, computed with
                ' `_selectedIndex` parts.
                pr_Codigo_Nueva_Comanda(Indice).QuitarUnidadesATodasLasAnuladas()
                pr_Codigo_Nueva_Comanda(Indice).Cabecera.Comensales = _workingOrder.Cabecera.Comensales - (_selectedIndex - 1) * ComensalesPorParte

                ' Bill 0 comes from TargetGrid2 and deletes nothing from other bills.
                Indice = 0
                pr_Codigo_Nueva_Comanda(Indice) = New Order2(True, True, True, True, True, True, True, True, True)
                CapaUtil.zDatos.CopiaMtoParaEditar(pr_Codigo_Nueva_Comanda(Indice), _sourceOrders(Indice))

                ' `TargetGrid2` rows rewrite lines and scale supplements and lots exactly as
                ' above. This loop deletes nothing from `pr_zmComanda` or from other sources.
                For Each FilaClase_Gr As UltraGridRow In TargetGrid2.Rows
                    Unidades = CDec(FilaClase_Gr.Cells("Unidades").Value)
                    UdsTraspasadas = CDec(FilaClase_Gr.Cells("UdsTraspasadas").Value)
                    UdsCocina = CDec(FilaClase_Gr.Cells("Uds_Impre_Cocina").Value)
                    If UdsCocina = 0 Then
                        UdsCocinaNuevas = 0
                    ElseIf UdsCocina >= Unidades Then
                        UdsCocinaNuevas = UdsTraspasadas
                    Else
                        UdsCocinaNuevas = Math.Min(UdsCocina, UdsTraspasadas)
                    End If
                    Completa = (Unidades = UdsTraspasadas)
                    NumLinea = CDec(FilaClase_Gr.Cells("Linea").Value)

                    Lineas_Originales = pr_Codigo_Nueva_Comanda(Indice).Lin(1).Select("Linea=" & NumLinea)
                    For k As Integer = 0 To Lineas_Originales.Length - 1
                        Dim Linea_Original As CapaDatos.DsComandas.Comandas_LineasRow = Lineas_Originales(k)
                        Linea_Original.Unidades = UdsTraspasadas
                        Linea_Original.Uds_Proporcion = Linea_Original.Uds_Proporcion * (UdsTraspasadas / Unidades)
                        Linea_Original.Suplemento = CDec(TargetGrid2.Rows(FilaClase_Gr.Index).Cells("SuplementoTraspasado").Value)
                        Linea_Original.Dto1_Importe = CDec(TargetGrid2.Rows(FilaClase_Gr.Index).Cells("DescuentoTraspasado").Value)
                        Linea_Original.Total_Sin_Dto_Linea = CDec(TargetGrid2.Rows(FilaClase_Gr.Index).Cells("Total_Sin_Dto_Falso").Value)
                        Linea_Original.Total_Linea = CDec(TargetGrid2.Rows(FilaClase_Gr.Index).Cells("Total_Linea_Falso").Value)
                        Linea_Original.Uds_Impre_Cocina = UdsCocinaNuevas
                        Linea_Original.Puntos_PLU = Linea_Original.Puntos_PLU * (UdsTraspasadas / Unidades)
                        Linea_Original.Total_Puntos_Linea = Linea_Original.Total_Puntos_Linea * (UdsTraspasadas / Unidades)
                        Linea_Original.Total_Puntos_Regalo = Linea_Original.Total_Puntos_Regalo * (UdsTraspasadas / Unidades)
                        Linea_Original.VieneDeLaDivision = Not Completa

                        ' Resto de tablas que dependen de las líneas
                        Dim Lineas_Suplementos() As DataRow = pr_Codigo_Nueva_Comanda(Indice).Lin(4).Select("Linea_Comandas = " & NumLinea)
                        For j As Integer = 0 To Lineas_Suplementos.Length - 1
                            Dim FilaClase_Su As CapaDatos.DsComandas.Comandas_SuplementosRow = Lineas_Suplementos(j)
                            With FilaClase_Su
                                .Unidades = .Unidades * (UdsTraspasadas / Unidades)
                                .Total_Linea = .Total_Linea * (UdsTraspasadas / Unidades)
                                .Uds_Proporcion = .Uds_Proporcion * (UdsTraspasadas / Unidades)
                                .Uds_Impre_Cocina = .Uds_Impre_Cocina * (UdsTraspasadas / Unidades)
                            End With
                        Next
                        Dim Lineas_LotesNSerie() As DataRow = pr_Codigo_Nueva_Comanda(Indice).Lin(7).Select("Linea = " & NumLinea)
                        For j As Integer = 0 To Lineas_LotesNSerie.Length - 1
                            Dim FilaClase_Lo As CapaDatos.DsComandas.Comandas_LotesNSerieRow = Lineas_LotesNSerie(j)
                            With FilaClase_Lo
                                .Unidades = .Unidades * (UdsTraspasadas / Unidades)
                            End With
                        Next
                    Next
                Next

                pr_Codigo_Nueva_Comanda(Indice).QuitarUnidadesATodasLasAnuladas()
                ' Bill 0 gets the plain per-part share of `Comensales`.
                pr_Codigo_Nueva_Comanda(Indice).Cabecera.Comensales = ComensalesPorParte

                ' Every middle bill, from 1 to `UBound - 1`, starts as a copy of finished bill 0,
                ' with the same lines, amounts and `Comensales`. For example, with `UBound` 7,
                ' bills 1 to 6 all copy bill 0.
                For Indice = 1 To UBound(_sourceOrders) - 1
                    pr_Codigo_Nueva_Comanda(Indice) = New Order2(True, True, True, True, True, True, True, True, True)
                    CapaUtil.zDatos.CopiaMtoParaEditar(pr_Codigo_Nueva_Comanda(Indice), pr_Codigo_Nueva_Comanda(0))
                Next

                ' Customer and delivery fields are then taken from each source's header, so
                ' identical copies can differ in customer data. Only indices 0 through 5 get this.
                ' With `UBound` 7, index 6 keeps bill 0's customer fields.
                For Indice = 0 To Math.Min(5, UBound(_sourceOrders) - 1)
                    With pr_Codigo_Nueva_Comanda(Indice).Cabecera
                        .Codigo_Cliente = _sourceOrders(Indice).Cabecera.Codigo_Cliente
                        .Codigo_Cliente_Pago = _sourceOrders(Indice).Cabecera.Codigo_Cliente_Pago
                        .Codigo_Cliente_SD = _sourceOrders(Indice).Cabecera.Codigo_Cliente_SD
                        .Nombre_Cliente = _sourceOrders(Indice).Cabecera.Nombre_Cliente
                        .Nombre_Fiscal_Largo = _sourceOrders(Indice).Cabecera.Nombre_Fiscal_Largo
                        .Codigo_Zona = _sourceOrders(Indice).Cabecera.Codigo_Zona
                        .Codigo_Calle_Entrega = _sourceOrders(Indice).Cabecera.Codigo_Calle_Entrega
                        .Direccion_Entrega = _sourceOrders(Indice).Cabecera.Direccion_Entrega
                        .Numero_Puerta_Entrega = _sourceOrders(Indice).Cabecera.Numero_Puerta_Entrega
                        .CP_Cliente = _sourceOrders(Indice).Cabecera.CP_Cliente
                        .Poblacion_Cliente = _sourceOrders(Indice).Cabecera.Poblacion_Cliente
                        .Provincia_Cliente = _sourceOrders(Indice).Cabecera.Provincia_Cliente
                        .Pais_Cliente = _sourceOrders(Indice).Cabecera.Pais_Cliente
                        .Tel_Fijo_Cliente = _sourceOrders(Indice).Cabecera.Tel_Fijo_Cliente
                        .Tel_Movil_Cliente = _sourceOrders(Indice).Cabecera.Tel_Movil_Cliente
                        .CIF_Cliente = _sourceOrders(Indice).Cabecera.CIF_Cliente
                        .Email_Cliente = _sourceOrders(Indice).Cabecera.Email_Cliente
                        .Provincia_Cliente = _sourceOrders(Indice).Cabecera.Provincia_Cliente
                        .Pais_Cliente = _sourceOrders(Indice).Cabecera.Pais_Cliente
                        .SubCliente = _sourceOrders(Indice).Cabecera.SubCliente
                        .Nombre_SubCliente = _sourceOrders(Indice).Cabecera.Nombre_SubCliente
                    End With
                Next
            End If

            ' Reversing puts the bill built from the highest source first. For example, three
            ' bills built as indices 0, 1, 2 are returned in the order 2, 1, 0.
            Array.Reverse(pr_Codigo_Nueva_Comanda)
            ' `_orderParts` grows, keeping its existing entries, only when there are more than six
            ' bills. It is then reversed together with `_amounts` so both line up with the
            ' reversed bills.
            If pr_Codigo_Nueva_Comanda.Length > 6 Then
                ReDim Preserve _orderParts(pr_Codigo_Nueva_Comanda.Length - 1)
            End If
            Array.Reverse(_orderParts)
            Array.Reverse(_amounts)

            pr_Modificado = _isDirty
            pr_Calculando = _isCalculating
            ' `pr_Partes` and `pr_Importes` receive the field arrays themselves, so they share
            ' elements with `_orderParts` and `_amounts`.
            pr_Partes = _orderParts
            pr_Importes = _amounts
            Espere.zOcultar()
        End If

        ' Set on both paths. When the build ran, `_isLoaded` was False, so `pr_Cancelado` is
        ' False.
        pr_Cancelado = _isLoaded
    End Sub

End Class
