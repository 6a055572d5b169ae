' Shows a modal dialog where the user moves units of an order's lines into a second order, then
' rewrites both orders to match that split. The method works on private copies. _comandaEditada is
' copied from the incoming order and bound to OrdersDataSet, and _preciosSeparados is copied from
' it with its surcharge, discount and tip reset. After the dialog closes, each row of
' GridOriginal, paired with the GridSeparado row at the same index, decides whether its order line
' is deleted or scaled in comanda and in comandaSeparada, along with that line's child rows.
' CalculaImporteLineasSegunProporcion scales one line's supplements by a ratio of units, and both
' orders are then retotalled.
Imports CapaDatos
Imports CapaDatos.DsComandas
Imports CapaUtil

Partial Public Class ComandaForm
    Inherits Form

    ''' <summary>
    ''' Results come back through the ByRef parameters. comandaSeparada, isDirty, isSearching and
    ''' parteComanda are written only when the split is applied, while isLoading is written at the
    ''' end in both cases. The three amounts are displayed only when tipoDocumento is not
    ''' Indistinto.
    ''' </summary>
    Public Sub EditAndSplit(ByRef comanda As Order2, _
                   ByVal notifier As OrderEntry, _
                   ByRef comandaSeparada As Order2, _
                   ByRef isDirty As Boolean, _
                   ByRef isSearching As Boolean, _
                   ByRef parteComanda As Order2, _
                   ByRef isLoading As Boolean, _
                   Optional ByVal tipoDocumento As ModTiposTpv.TiposDocumento = ModTiposTpv.TiposDocumento.Indistinto, _
                   Optional ByVal productAmount As Decimal = 0, _
                   Optional ByVal totalAmount As Decimal = 0, _
                   Optional ByVal taxAmount As Decimal = 0)

        ' _isLoading starts False. After ShowDialog, a value that is still False means the split
        ' is applied. Any other value skips the whole rewrite and leaves comanda as it was.
        _isLoading = False
        _isDirty = isDirty
        _isSearching = isSearching
        _comandaEditada = New Order2(True, True, True, True, True, True, True, True, True)
        _notifier = notifier
        ' The edited copy is bound to the form's OrdersDataSet before any data is copied into it.
        _comandaEditada.EnlazaConDataSet(OrdersDataSet)

        'CopiaMto préstamo carácterísticas, puntos, recargo y dtos.
        Call zDatos.CopiaMtoParaEditar(_comandaEditada, comanda)

        ' A nonzero surcharge total that is not flagged as percentage-based is re-flagged as one,
        ' but only in the edited copy. The same rule follows for the discount, and comanda itself
        ' is not changed here.
        If _comandaEditada.Cabecera.Recargo_Total <> 0 AndAlso Not _comandaEditada.Cabecera.Recargo_De_Pct Then
            _comandaEditada.Cabecera.Recargo_De_Pct = True
        End If
        If _comandaEditada.Cabecera.Dto_Total <> 0 AndAlso Not _comandaEditada.Cabecera.Dto_De_Pct Then
            _comandaEditada.Cabecera.Dto_De_Pct = True
        End If

        ' These three flags record whether the surcharge, discount and tip totals of the edited
        ' copy are nonzero. They are read before _preciosSeparados zeroes its own copy of those
        ' values.
        _isReadOnly = _comandaEditada.Cabecera.Recargo_Total <> 0
        _isConfirmed = _comandaEditada.Cabecera.Dto_Total <> 0
        _isEditing = _comandaEditada.Cabecera.Propina <> 0

        ' The second copy is taken from the edited copy rather than from comanda, so it carries
        ' the percentage flags set just above.
        _preciosSeparados = New Order2(True, True, True, True, True, True, True, True, True)
        Call zDatos.CopiaMtoParaEditar(_preciosSeparados, _comandaEditada)
        _preciosSeparados.AsignarRecargo(0, True) 'Reseteamos Recargo y Descuento para que se inicie el cálculo de su peso sobre las líneas.
        ' The percentage is restored after AsignarRecargo, so only the amount starts from zero.
        ' The discount follows the same pattern on the next two lines.
        _preciosSeparados.Cabecera.Recargo_Pct = _comandaEditada.Cabecera.Recargo_Pct
        _preciosSeparados.AsignarDescuento(0, True)
        _preciosSeparados.Cabecera.Dto_Pct = _comandaEditada.Cabecera.Dto_Pct
        _preciosSeparados.[mod](0) 'Reseteamos la Propina ya que debido a que salimos con el cambio en Euros en vez de Pesetas se pierde precisión y cuando volvemos a INSERTAR nos lo reclama

        ' For catering orders the title adds the catering name after the reference number.
        ' Otherwise it shows the reference number alone.
        If _notifier.EsCatering Then
            TitleLabel.Text = $"{_comandaEditada.Cabecera.Numero_Referencia} - {_notifier.NombreCatering}"
            'Catering
        Else
            TitleLabel.Text = _comandaEditada.Cabecera.Numero_Referencia.ToString
        End If
        ' Despite their names, TotalLabel shows the header's Salon_Barra value and TaxLabel shows
        ' its Comensales value, not amounts.
        TotalLabel.Text = _comandaEditada.Cabecera.Salon_Barra.ToString
        TaxLabel.Text = _comandaEditada.Cabecera.Comensales.ToString

        'Si en la comanda hay lineas con otros IVAS, no permitimos la separaciones que fragmenten los precios. Por eliminar la columna Sustituto.
        If FeatureFlags.SeparacionSimple() Then

            ' With simple separation, the items and payment panels are hidden and their neighbours
            ' shift into the freed slots. ItemRowPanel takes QuantityPanel's old Left before
            ' QuantityPanel takes ItemsPanel's, so the assignment order matters.
            ItemsPanel.Visible = False
            ItemRowPanel.Left = QuantityPanel.Left
            QuantityPanel.Left = ItemsPanel.Left

            PaymentPanel.Visible = False
            ShippingPanel.Left = NotesPanel.Left
            NotesPanel.Left = PaymentPanel.Left

        ElseIf Not FeatureFlags.SeparacionAvanzada() Then

            ' Without advanced separation, even more is hidden. SaveButton goes and NumberButton8
            ' moves up to its row, and ItemRowPanel and ShippingPanel are hidden along with the
            ' items and payment panels.
            SaveButton.Visible = False
            NumberButton8.Top = SaveButton.Top
            ItemsPanel.Visible = False
            ItemRowPanel.Visible = False
            ' QuantityPanel is placed left of DiscountPanel with the same gap that ItemRowPanel
            ' had. For example, DiscountPanel.Left 500, QuantityPanel.Width 100 and
            ' ItemRowPanel.Right 480 give a gap of 20 and a Left of 500 - 100 - 20 = 380.
            QuantityPanel.Left = DiscountPanel.Left - QuantityPanel.Width - (DiscountPanel.Left - ItemRowPanel.Right)

            PaymentPanel.Visible = False
            ShippingPanel.Visible = False
            ' NotesPanel is placed left of SummaryPanel using the same gap that ShippingPanel had,
            ' just as QuantityPanel was placed above.
            NotesPanel.Left = SummaryPanel.Left - NotesPanel.Width - (SummaryPanel.Left - ShippingPanel.Right)

        End If

        ' This test is made on the incoming comanda, not on the copy. Comparing with Nothing
        ' matches the default value of Tipo's type. In that case printing is disabled, two
        ' captions get translated texts, and the title, diners and Salon_Barra labels are hidden.
        If comanda.Cabecera.Tipo = Nothing Then
            PrintButton.Enabled = False
            ClientLabel.Text = Traducs.Traducs.Traduc(21678)
            SubtotalLabel.Text = Traducs.Traducs.Traduc(4398)

            TitleLabel.Visible = False
            Label2.Visible = False
            TotalLabel.Visible = False
            Label3.Visible = False
            TaxLabel.Visible = False

        End If

        'En caso que el tipo de documento sea TiposDocumento.No_Hay No mostramos el detalle de los totales, y en el caso que si mostramos los datos que nos hemos pasado.
        If tipoDocumento = ModTiposTpv.TiposDocumento.Indistinto Then
            ' With no document type, the header panel is hidden and the form is shortened by the
            ' panel's height, so no empty band is left where it was.
            HeaderPanel.Visible = False
            Me.Height = Me.Height - HeaderPanel.Height
        Else
            HeaderPanel.Visible = True
            ' The subtitle depends on the document type: table and simplified invoices share one
            ' text, the draft and pending or proforma types share another, the bar ticket has its
            ' own, and every other type gets a fourth.
            Select Case tipoDocumento
                Case ModTiposTpv.TiposDocumento.FacturaMesa, ModTiposTpv.TiposDocumento.FacturaSimplificada
                    HeaderSubtitleLabel.Text = Traducs.Traducs.Traduc(4891)
                Case ModTiposTpv.TiposDocumento.Factura_En_Borrador, ModTiposTpv.TiposDocumento.Factura_Esperando_Cobro_Nule, ModTiposTpv.TiposDocumento.Factura_Proforma_Nule
                    HeaderSubtitleLabel.Text = Traducs.Traducs.Traduc(4892)
                Case ModTiposTpv.TiposDocumento.TicketBarra
                    HeaderSubtitleLabel.Text = Traducs.Traducs.Traduc(4889)
                Case Else
                    HeaderSubtitleLabel.Text = Traducs.Traducs.Traduc(4890)
            End Select


            ' These amounts are shown exactly as the caller passed them. Nothing here computes
            ' them from the order.
            ProductFormatter.Value = productAmount
            TaxFormatter.Value = taxAmount
            TotalFormatter.Value = totalAmount
        End If

        ' The confirm button depends on whether the device can run the comments function.
        ConfirmButton.Enabled = _notifier.Device.CanRunFunction(ModTiposTpv.FuncionesTpv.TpvComentarios, False)

        RemoveButton.Visible = False


        'Lanzamos el mtto para que el usuario cambie los artículos de lugar.
        ShowDialog()
        ' ShowDialog blocks until the form closes. Refresh and DoEvents then let the screen
        ' repaint before the long row rewrite below runs.
        Call Me.Refresh()
        Call Application.DoEvents()

        If Not _isLoading Then
            'Si se acepta la separación, primero cargamos la comanda que tenemos ahora con el resto de artículos con la información que hay en el preciosSeparados
            Call zDatos.CopiaMtoParaEditar(comandaSeparada, _preciosSeparados)

            Dim fila As Infragistics.Win.UltraWinGrid.UltraGridRow

            ' Each GridOriginal row stands for one order line. Its Linea cell is the key used to
            ' find that line and its child rows in both orders.
            For Each fila In GridOriginal.Rows

                ' visibleAntes is True when the row's Visible cell is False. Such a line leaves
                ' comanda entirely, and the rows that move to the other order come from
                ' comandaSeparada's copy.
                Dim visibleAntes As Boolean = Not CBool(fila.Cells("Visible").Value)
                Dim udsDisponibles As Decimal = fila.Cells("Unidades").Value
                Dim udsRestantes As Decimal = fila.Cells("UdsRestantes").Value
                ' Units moved to the separated order equal available units minus remaining units.
                ' For example, Unidades 5 and UdsRestantes 2 give udsPorDesglosar 3.
                Dim udsPorDesglosar As Decimal = udsDisponibles - udsRestantes
                Dim udsDesglosadas As Decimal = fila.Cells("Uds_Impre_Cocina").Value
                Dim udsNoClonar As Decimal
                Dim udsClonar As Decimal

                ' Kitchen-printed units go to the separated order up to the number of units moved,
                ' and any extra stays behind. With 3 moved and 4 printed, 3 are cloned and 1
                ' stays. With 3 moved and 2 printed, 2 are cloned and 0 stay.
                If udsPorDesglosar < udsDesglosadas Then
                    udsClonar = udsPorDesglosar
                    udsNoClonar = udsDesglosadas - udsClonar
                Else
                    udsClonar = udsDesglosadas
                    udsNoClonar = 0
                End If

                'Miramos si tenemos que pasar los suplementos separados o los hemos de poner a 0.
                Dim suplementosSeparados As Boolean = fila.Cells("SuplementosSeparadosAutomaticamente_Falso").Value

                'Buscamos la línea correspondiente
                Dim Linea As Decimal = fila.Cells("Linea").Value
                ' Lin(1) holds the Comandas_LineasRow rows. DataTable.Select returns only current
                ' rows, so rows already deleted are not matched again.
                Dim filas1() As DataRow = comanda.Lin(1).Select("Linea = " & Linea)


                For i As Integer = 0 To filas1.Length - 1

                    Dim fila1 As Comandas_LineasRow = filas1(i)

                    ' A line being removed from comanda takes its child rows with it. Those are
                    ' the menu, fastfood, comment, supplement, lot and pack rows, found by
                    ' Linea_Comanda, Linea_Comandas or Linea depending on the table.
                    If visibleAntes Then

                        'Lineas por separar
                        fila1.Delete()


                        'Y sus suplementos y comentarios
                        Dim filasMenu() As DataRow = comanda.Lin(3).Select("Linea_Comanda = " & Linea)

                        For h As Integer = 0 To filasMenu.Length - 1
                            Dim filaMenu As Comandas_MenusRow = filasMenu(h)

                            filaMenu.Delete()
                        Next
                        Dim filasAlmacen() As DataRow = comanda.Lin(5).Select("Linea_Comanda = " & Linea)
                        For h As Integer = 0 To filasAlmacen.Length - 1
                            Dim filaAlmacen As Comandas_FastfoodRow = filasAlmacen(h)

                            filaAlmacen.Delete()
                        Next
                        Dim filasCmt() As DataRow = comanda.Lin(2).Select("Linea_Comandas = " & Linea)
                        For h As Integer = 0 To filasCmt.Length - 1
                            Dim filaCmt As Comandas_ComentariosRow = filasCmt(h)

                            filaCmt.Delete()
                        Next
                        Dim filasSup() As DataRow = comanda.Lin(4).Select("Linea_Comandas = " & Linea)
                        For h As Integer = 0 To filasSup.Length - 1
                            Dim filaSup As Comandas_SuplementosRow = filasSup(h)

                            filaSup.Delete()
                        Next
                        Dim filasLoteNSerie() As DataRow = comanda.Lin(7).Select("Linea = " & Linea)
                        For h As Integer = 0 To filasLoteNSerie.Length - 1
                            Dim filaLoteNSerie As Comandas_LotesNSerieRow = filasLoteNSerie(h)

                            filaLoteNSerie.Delete()
                        Next
                        Dim filasPacks() As DataRow = comanda.Lin(8).Select("Linea_Comanda = " & Linea)
                        For h As Integer = 0 To filasPacks.Length - 1
                            Dim filaPacks As Comandas_PacksRow = filasPacks(h)

                            filaPacks.Delete()
                        Next



                    Else

                        'Lineas separadas
                        fila1.Unidades = udsRestantes
                        ' The proportion and the three point fields scale by remaining over
                        ' available units. With 2 of 5 units remaining, a Uds_Proporcion of 5
                        ' becomes 2.
                        fila1.Uds_Proporcion = fila1.Uds_Proporcion * (udsRestantes / udsDisponibles)
                        ' Supplement, totals and discount are taken from the grid's computed
                        ' columns rather than being recalculated here.
                        fila1.Suplemento = fila.Cells("SuplementoRestante").Value
                        fila1.Total_Sin_Dto_Linea = fila.Cells("Total_Sin_Dto_Falso").Value
                        fila1.Dto1_Importe = fila.Cells("DescuentoTraspasado").Value
                        fila1.Total_Linea = fila.Cells("Total_Linea_Falso").Value
                        fila1.Uds_Impre_Cocina = udsNoClonar
                        fila1.Puntos_PLU = fila1.Puntos_PLU * (udsRestantes / udsDisponibles)
                        fila1.Total_Puntos_Linea = fila1.Total_Puntos_Linea * (udsRestantes / udsDisponibles)
                        fila1.Total_Puntos_Regalo = fila1.Total_Puntos_Regalo * (udsRestantes / udsDisponibles)
                        ' Inside this branch visibleAntes is False, so this always sets
                        ' VieneDeLaSeparacion to True.
                        fila1.VieneDeLaSeparacion = Not visibleAntes
                        fila1.LinMenuSupSeparadosAuto = suplementosSeparados


                        ' When Tipo_Desglose is 1, supplements depend on how units were moved,
                        ' manually or automatically. Every other value just scales all supplements
                        ' by remaining over available units.
                        If fila1.Tipo_Desglose = 1 Then

                            'Buscamos los suplementos que se han traspasado automáticamente.
                            'Buscamos el valor del traspaso automático y manual
                            Dim fila3 As Infragistics.Win.UltraWinGrid.UltraGridRow = GridSeparado.Rows(fila.Index)
                            Dim udsTraspasadasManualmente As Decimal = fila3.Cells("UdsTraspasadasManualmente").Value
                            Dim udsTraspasadasAutomaticamente As Decimal = fila3.Cells("UdsTraspasadasAutomaticamente").Value
                            ' Each supplement row loses the units and amount recorded on the child
                            ' row of GridSeparado's supplement band that has the same Linea. The
                            ' search stops at the first match, and a supplement with no matching
                            ' child row is left unchanged.
                            If udsTraspasadasManualmente > 0 Then
                                Dim filasSup() As DataRow = comanda.Lin(4).Select("Linea_Comandas = " & Linea)
                                For j As Integer = 0 To filasSup.Length - 1
                                    Dim filaSup As Comandas_SuplementosRow = filasSup(j)

                                    'Buscamos la línea original de los suplementos.
                                    Dim filasHija As Infragistics.Win.UltraWinGrid.RowEnumerator = fila3.ChildBands("FK_Comandas_Suplementos_Comandas_Lineas").Rows.GetEnumerator()
                                    While filasHija.MoveNext()
                                        Dim filaHija As Infragistics.Win.UltraWinGrid.UltraGridRow = filasHija.Current
                                        If CDec(filaHija.Cells("Linea").Value) = filaSup.Linea Then
                                            filaSup.Unidades = filaSup.Unidades - CDec(filaHija.Cells("UdsTraspasadas").Value)
                                            filaSup.Total_Linea = filaSup.Total_Linea - CDec(filaHija.Cells("ImporteTraspasado").Value)
                                            filaSup.Uds_Proporcion = filaSup.Uds_Proporcion - CDec(filaHija.Cells("UdsTraspasadas").Value)
                                            filaSup.Uds_Impre_Cocina = filaSup.Uds_Impre_Cocina - CDec(filaHija.Cells("UdsTraspasadas").Value)
                                            Exit While
                                        End If
                                    End While

                                Next

                                ' When units were also moved automatically, the supplements
                                ' remaining after the manual subtraction are scaled by
                                ' udsRestantes over the units that were not moved manually.
                                If udsTraspasadasAutomaticamente > 0 Then
                                    'Recalculamos Suplementos
                                    Call CalculaImporteLineasSegunProporcion(comanda, Linea,
                                                                                                            udsRestantes, udsDisponibles - udsTraspasadasManualmente)
                                End If


                            Else
                                'Recalculamos Suplementos
                                Call CalculaImporteLineasSegunProporcion(comanda, Linea,
                                                                                                            udsRestantes, udsDisponibles)
                            End If
                        Else
                            'Recalculamos Suplementos
                            Call CalculaImporteLineasSegunProporcion(comanda, Linea,
                                                                                        udsRestantes, udsDisponibles)
                        End If

                        ' Lot and serial rows scale by the remaining share, with no rounding. With
                        ' 2 of 5 units remaining, 5 lot units become 2.
                        Dim filas3() As DataRow = comanda.Lin(7).Select("Linea = " & Linea)
                        For h As Integer = 0 To filas3.Length - 1
                            Dim filaLoteNSerie As Comandas_LotesNSerieRow = filas3(h)
                            filaLoteNSerie.Unidades = filaLoteNSerie.Unidades * (udsRestantes / udsDisponibles)
                        Next

                    End If

                Next

                ' The same Linea is now handled in the separated order, which still holds the full
                ' copy made before the loop.
                Dim filas2() As DataRow = comandaSeparada.Lin(1).Select("Linea=" & Linea)

                For Each fila2 As Comandas_LineasRow In filas2

                    ' When no units were moved, the line and all its child rows, comments
                    ' included, are deleted from the separated order.
                    If udsPorDesglosar = 0 Then
                        'Lineas por separar
                        fila2.Delete()

                        'Y sus suplementos
                        Dim filasMenu() As DataRow = comandaSeparada.Lin(3).Select("Linea_Comanda = " & Linea)

                        For h As Integer = 0 To filasMenu.Length - 1
                            Dim filaMenu As Comandas_MenusRow = filasMenu(h)

                            filaMenu.Delete()
                        Next
                        Dim filasAlmacen() As DataRow = comandaSeparada.Lin(5).Select("Linea_Comanda = " & Linea)
                        For h As Integer = 0 To filasAlmacen.Length - 1
                            Dim filaAlmacen As Comandas_FastfoodRow = filasAlmacen(h)

                            filaAlmacen.Delete()
                        Next
                        Dim filasSup() As DataRow = comandaSeparada.Lin(4).Select("Linea_Comandas = " & Linea)


                        For h As Integer = 0 To filasSup.Length - 1
                            Dim filaSup As Comandas_SuplementosRow = filasSup(h)

                            filaSup.Delete()
                        Next
                        'Y también sus comentarios de venta.
                        Dim filasCmt() As DataRow = comandaSeparada.Lin(2).Select("Linea_Comandas = " & Linea)

                        For h As Integer = 0 To filasCmt.Length - 1
                            Dim filaCmt As Comandas_ComentariosRow = filasCmt(h)

                            filaCmt.Delete()
                        Next
                        Dim filasLoteNSerie() As DataRow = comandaSeparada.Lin(7).Select("Linea = " & Linea)

                        For h As Integer = 0 To filasLoteNSerie.Length - 1
                            Dim filaLoteNSerie As Comandas_LotesNSerieRow = filasLoteNSerie(h)

                            filaLoteNSerie.Delete()
                        Next
                        Dim filasPacks() As DataRow = comandaSeparada.Lin(8).Select("Linea_Comanda = " & Linea)

                        For h As Integer = 0 To filasPacks.Length - 1
                            Dim filaPacks As Comandas_PacksRow = filasPacks(h)

                            filaPacks.Delete()
                        Next

                    Else

                        'Lineas separadas
                        fila2.Unidades = udsPorDesglosar
                        ' The separated copy scales by the moved share. With 3 of 5 units moved, a
                        ' Uds_Proporcion of 5 becomes 3, and the points fields scale the same way.
                        fila2.Uds_Proporcion = fila2.Uds_Proporcion * (udsPorDesglosar / udsDisponibles)
                        ' The amounts come from the GridSeparado row at the same index, in its
                        ' transferred and computed columns.
                        fila2.Suplemento = GridSeparado.Rows(fila.Index).Cells("SuplementoTraspasado").Value
                        fila2.Total_Sin_Dto_Linea = GridSeparado.Rows(fila.Index).Cells("Total_Sin_Dto_Falso").Value
                        fila2.Dto1_Importe = GridSeparado.Rows(fila.Index).Cells("DescuentoTraspasado").Value
                        fila2.Total_Linea = GridSeparado.Rows(fila.Index).Cells("Total_Linea_Falso").Value
                        ' The separated line takes the cloned kitchen-printed units worked out
                        ' before the first loop.
                        fila2.Uds_Impre_Cocina = udsClonar
                        fila2.Puntos_PLU = fila2.Puntos_PLU * (udsPorDesglosar / udsDisponibles)
                        fila2.Total_Puntos_Linea = fila2.Total_Puntos_Linea * (udsPorDesglosar / udsDisponibles)
                        fila2.Total_Puntos_Regalo = fila2.Total_Puntos_Regalo * (udsPorDesglosar / udsDisponibles)
                        fila2.VieneDeLaSeparacion = Not visibleAntes
                        fila2.LinMenuSupSeparadosAuto = suplementosSeparados

                        'Ahora miramos los suplementos separados
                        If fila2.Tipo_Desglose = 1 Then
                            'Buscamos los suplementos que se han traspasado automáticamente.
                            'Buscamos el valor del traspaso automático y manual
                            Dim fila3 As Infragistics.Win.UltraWinGrid.UltraGridRow = GridSeparado.Rows(fila.Index)
                            Dim udsTraspasadasManualmente As Decimal = fila3.Cells("UdsTraspasadasManualmente").Value
                            Dim udsTraspasadasAutomaticamente As Decimal = fila3.Cells("UdsTraspasadasAutomaticamente").Value

                            If udsTraspasadasManualmente > 0 Then
                                ' The manual units are removed first, the rest is scaled, and the
                                ' manual units are added back. For example, a supplement of 5
                                ' units with 1 moved manually, 3 moved in all and 5 available:
                                ' subtracting gives 4, scaling by (3-1)/(5-1) gives 2, and adding
                                ' back gives 3.
                                If udsTraspasadasAutomaticamente > 0 Then
                                    'Separar, tanto los Traspasados manualmente como los automáticamente
                                    Dim filasSup() As DataRow = comandaSeparada.Lin(4).Select("Linea_Comandas = " & Linea)
                                    For j As Integer = 0 To filasSup.Length - 1
                                        Dim filaSup As Comandas_SuplementosRow = filasSup(j)

                                        'Buscamos la línea original de los suplementos.
                                        Dim filasHija As Infragistics.Win.UltraWinGrid.RowEnumerator = fila3.ChildBands("FK_Comandas_Suplementos_Comandas_Lineas").Rows.GetEnumerator()
                                        While filasHija.MoveNext()
                                            Dim filaHija As Infragistics.Win.UltraWinGrid.UltraGridRow = filasHija.Current
                                            If CDec(filaHija.Cells("Linea").Value) = filaSup.Linea Then
                                                filaSup.Unidades = filaSup.Unidades - CDec(filaHija.Cells("UdsTraspasadas").Value)
                                                filaSup.Total_Linea = filaSup.Total_Linea - CDec(filaHija.Cells("ImporteTraspasado").Value)
                                                filaSup.Uds_Proporcion = filaSup.Uds_Proporcion - CDec(filaHija.Cells("UdsTraspasadas").Value)
                                                filaSup.Uds_Impre_Cocina = filaSup.Uds_Impre_Cocina - CDec(filaHija.Cells("UdsTraspasadas").Value)
                                                Exit While
                                            End If
                                        End While
                                    Next

                                    ' The scaling uses the units moved and the units available
                                    ' with the manual ones left out of both.
                                    ' CalculaImporteLineasSegunProporcion rounds only the amount.
                                    Call CalculaImporteLineasSegunProporcion(comandaSeparada, Linea,
                                                                             udsPorDesglosar - udsTraspasadasManualmente, udsDisponibles - udsTraspasadasManualmente)


                                    ' The supplements are selected again after the scaling, and
                                    ' the manually moved units and amount are added back to each
                                    ' matching row.
                                    Dim filasSup2() As DataRow = comandaSeparada.Lin(4).Select("Linea_Comandas = " & Linea)
                                    For j As Integer = 0 To filasSup2.Length - 1
                                        Dim filaSup As Comandas_SuplementosRow = filasSup2(j)

                                        'Buscamos la línea original de los suplementos.
                                        Dim filasHija As Infragistics.Win.UltraWinGrid.RowEnumerator = fila3.ChildBands("FK_Comandas_Suplementos_Comandas_Lineas").Rows.GetEnumerator()
                                        While filasHija.MoveNext()
                                            Dim filaHija As Infragistics.Win.UltraWinGrid.UltraGridRow = filasHija.Current
                                            If CDec(filaHija.Cells("Linea").Value) = filaSup.Linea Then
                                                filaSup.Unidades = filaSup.Unidades + CDec(filaHija.Cells("UdsTraspasadas").Value)
                                                filaSup.Total_Linea = filaSup.Total_Linea + CDec(filaHija.Cells("ImporteTraspasado").Value)
                                                filaSup.Uds_Proporcion = filaSup.Uds_Proporcion + CDec(filaHija.Cells("UdsTraspasadas").Value)
                                                filaSup.Uds_Impre_Cocina = filaSup.Uds_Impre_Cocina + CDec(filaHija.Cells("UdsTraspasadas").Value)
                                                Exit While
                                            End If
                                        End While
                                    Next

                                Else

                                    ' When units were moved only by hand, each matched supplement
                                    ' in the separated order is set to exactly the moved units and
                                    ' amount, not scaled.
                                    Dim filasSup() As DataRow = comandaSeparada.Lin(4).Select("Linea_Comandas = " & Linea)
                                    For j As Integer = 0 To filasSup.Length - 1
                                        Dim filaSup As Comandas_SuplementosRow = filasSup(j)

                                        'Buscamos la línea original de los suplementos.
                                        Dim filasHija As Infragistics.Win.UltraWinGrid.RowEnumerator = fila3.ChildBands("FK_Comandas_Suplementos_Comandas_Lineas").Rows.GetEnumerator()
                                        While filasHija.MoveNext()
                                            Dim filaHija As Infragistics.Win.UltraWinGrid.UltraGridRow = filasHija.Current
                                            If CDec(filaHija.Cells("Linea").Value) = filaSup.Linea Then
                                                filaSup.Unidades = filaHija.Cells("UdsTraspasadas").Value
                                                filaSup.Total_Linea = filaHija.Cells("ImporteTraspasado").Value
                                                filaSup.Uds_Proporcion = filaHija.Cells("UdsTraspasadas").Value
                                                filaSup.Uds_Impre_Cocina = filaHija.Cells("UdsTraspasadas").Value
                                                Exit While
                                            End If
                                        End While
                                    Next

                                End If
                            Else
                                ' With no manual moves, the supplements are scaled by the moved
                                ' share alone.
                                Call CalculaImporteLineasSegunProporcion(comandaSeparada, Linea,
                                                                     udsPorDesglosar, udsDisponibles)
                            End If
                        Else
                            Call CalculaImporteLineasSegunProporcion(comandaSeparada, Linea,
                                                             udsPorDesglosar, udsDisponibles)
                        End If

                        ' Lot and serial rows scale by the moved share. With 3 of 5 units moved, 5
                        ' lot units become 3 here, against 2 left in comanda.
                        Dim filas4() As DataRow = comandaSeparada.Lin(7).Select("Linea = " & Linea)
                        For h As Integer = 0 To filas4.Length - 1
                            Dim filaLoteNSerie As Comandas_LotesNSerieRow = filas4(h)
                            filaLoteNSerie.Unidades = filaLoteNSerie.Unidades * (udsPorDesglosar / udsDisponibles)
                        Next


                        'Borramos lo que haya podido quedar de la comanda A que pueda ocupar la B.

                        Dim filasMenu2() As DataRow = comanda.Lin(3).Select("Linea_Comanda = " & Linea)
                        ' These deletions act on comanda, not on the separated order. For a split
                        ' line, its menu, fastfood, comment and pack rows stay only in
                        ' comandaSeparada, while comanda keeps its supplements and lots.
                        For h As Integer = 0 To filasMenu2.Length - 1
                            Dim filaMenu As Comandas_MenusRow = filasMenu2(h)

                            filaMenu.Delete()
                        Next
                        Dim filasAlmacen2() As DataRow = comanda.Lin(5).Select("Linea_Comanda = " & Linea)
                        For h As Integer = 0 To filasAlmacen2.Length - 1
                            Dim filaAlmacen As Comandas_FastfoodRow = filasAlmacen2(h)

                            filaAlmacen.Delete()
                        Next
                        Dim filasCmt2() As DataRow = comanda.Lin(2).Select("Linea_Comandas = " & Linea)
                        For h As Integer = 0 To filasCmt2.Length - 1
                            Dim filaCmt As Comandas_ComentariosRow = filasCmt2(h)

                            filaCmt.Delete()
                        Next
                        Dim filasPacks2() As DataRow = comanda.Lin(8).Select("Linea_Comanda = " & Linea)
                        For h As Integer = 0 To filasPacks2.Length - 1
                            Dim filaPacks As Comandas_PacksRow = filasPacks2(h)

                            filaPacks.Delete()
                        Next

                    End If


                Next
            Next


            'Ya que al hacer el ACEPTAR actualizamos los aspectosGenerales que hay en p con los de la Separación.

            comanda.Cabecera.Recargo_Pct = _comandaEditada.Cabecera.Recargo_Pct
            ' The surcharge, discount and tip as they stand in the edited copy after the dialog
            ' are written onto comanda before it is retotalled.
            comanda.Cabecera.Recargo_Base = _comandaEditada.Cabecera.Recargo_Base
            comanda.Cabecera.Recargo_Total = _comandaEditada.Cabecera.Recargo_Total

            comanda.Cabecera.Dto_Pct = _comandaEditada.Cabecera.Dto_Pct
            comanda.Cabecera.Dto_Base = _comandaEditada.Cabecera.Dto_Base
            comanda.Cabecera.Dto_Total = _comandaEditada.Cabecera.Dto_Total

            comanda.Cabecera.Propina = _comandaEditada.Cabecera.Propina
            ' Both orders are retotalled only after every line and child row has been rewritten,
            ' so the totals reflect the split.
            comanda.TotalizarComanda_Ajustes()

            comandaSeparada.TotalizarComanda_Ajustes()

            'Nos aseguramos que en caso que la factura no tenga comensales la ponemos a cero.

            If comanda.Cabecera.Comensales <> 0 Then
                ' The separated order ends up with the same diner count as comanda, zero included.
                comandaSeparada.Cabecera.Comensales = comanda.Cabecera.Comensales
            Else
                comandaSeparada.Cabecera.Comensales = 0
            End If

            ' These values go back to the caller only when the split is applied.
            isDirty = _isDirty
            isSearching = _isSearching
            parteComanda = _orderPart
        End If
        ' isLoading goes back on both paths, so the caller can tell whether the split was applied.
        isLoading = _isLoading

    End Sub

    ''' <summary>
    ''' The supplements of a line follow the units its bill keeps: units, proportion, kitchen units and
    ''' amount are scaled by uds over udsBase (2 of 5 units keep two fifths of each supplement).
    ''' </summary>
    Private Sub CalculaImporteLineasSegunProporcion(ByVal comanda As Order2, ByVal Linea As Decimal,
                                                    ByVal uds As Decimal, ByVal udsBase As Decimal)
        ' A zero base would mean dividing by zero. In that case every supplement of the line is
        ' left unchanged.
        If udsBase = 0 Then Exit Sub
        For Each filaSup As Comandas_SuplementosRow In comanda.Lin(4).Select("Linea_Comandas = " & Linea)
            ' Units, proportion and kitchen units are scaled by the ratio without rounding. For
            ' example, 5 units with uds 2 and udsBase 5 give 2.
            filaSup.Unidades = filaSup.Unidades * (uds / udsBase)
            filaSup.Uds_Proporcion = filaSup.Uds_Proporcion * (uds / udsBase)
            filaSup.Uds_Impre_Cocina = filaSup.Uds_Impre_Cocina * (uds / udsBase)
            ' Only the amount is passed through FPrecioParaTotal after scaling.
            filaSup.Total_Linea = CapaUtil.zDecimales.FPrecioParaTotal(filaSup.Total_Linea * (uds / udsBase))
        Next
    End Sub

End Class
