' Sets the display text of this form's labels, check boxes, group boxes, tab headers and list
' items, replacing designer text with strings fetched from the translation lookup by numeric id.
' The override calls the base routine first and then assigns each caption in turn, with no
' branching. Many ids are shared, so parallel sections show identical wording. A few controls copy
' a caption already assigned earlier in the method, and the card-recharge and prepaid-payment
' captions at the end are fixed Spanish literals that the language lookup never changes.
Partial Class PrepaidCardSettingsForm
    Inherits CapaUtil.zFormBase

    Protected Overrides Sub TraducirFormulario()
        ' The base routine runs before any caption below, so if it also sets text on one of these
        ' controls, the assignment here is the one left in place.
        MyBase.TraducirFormulario()
        Me.TerminalLabel.Text = Traducs.Traducs.Traduc(450)
        Me.Label50.Text = Traducs.Traducs.Traduc(1115)
        Me.Nombre_EstablecimientoLabel.Text = Traducs.Traducs.Traduc(13784)
        Me.Label3.Text = Traducs.Traducs.Traduc(13785)
        Me.PrecioValorLabel.Text = Traducs.Traducs.Traduc(940)
        Me.Tipo_PrecioLabel.Text = Traducs.Traducs.Traduc(305)
        Me.EmpleadoLabel.Text = Traducs.Traducs.Traduc(1374)
        Me.FormaPago_TarjetaLabel.Text = Traducs.Traducs.Traduc(71)
        Me.ColorCirculoSeleccionadaLabel.Text = Traducs.Traducs.Traduc(838)
        Me.ColorFondoBotonLabel.Text = Traducs.Traducs.Traduc(839)
        Me.ColorLetraBotonLabel.Text = Traducs.Traducs.Traduc(15534)
        Me.ColorFondoPrecioLabel.Text = Traducs.Traducs.Traduc(15535)
        Me.ColorLetraPrecioLabel.Text = Traducs.Traducs.Traduc(15536)
        Me.ColorCirculoLabel.Text = Traducs.Traducs.Traduc(15537)
        ' Label7 through Label1 receive the same six ids, in the same order, as the six Color
        ' labels just above (838, 839, 15534, 15535, 15536, 15537), so the two colour groups read
        ' alike.
        Me.Label7.Text = Traducs.Traducs.Traduc(838)
        Me.Label6.Text = Traducs.Traducs.Traduc(839)
        Me.Label5.Text = Traducs.Traducs.Traduc(15534)
        Me.Label4.Text = Traducs.Traducs.Traduc(15535)
        Me.Label2.Text = Traducs.Traducs.Traduc(15536)
        Me.Label1.Text = Traducs.Traducs.Traduc(15537)
        Me.MostrarDesc_SelecIdioma.Text = Traducs.Traducs.Traduc(15540)
        ' This third colour group takes only four of those ids (838, 839, 15536, 15537) and skips
        ' 15534 and 15535.
        Me.Label13.Text = Traducs.Traducs.Traduc(838)
        Me.Label12.Text = Traducs.Traducs.Traduc(839)
        Me.Label9.Text = Traducs.Traducs.Traduc(15536)
        Me.Label8.Text = Traducs.Traducs.Traduc(15537)
        Me.OpcionesVendingPrimary.Descripcion = Traducs.Traducs.Traduc(15543)
        Me.OpcionesVendingSecondary.Descripcion = Traducs.Traducs.Traduc(15544)
        Me.VendingOptions.Descripcion = Traducs.Traducs.Traduc(15545)
        ' Tab 0 is addressed by position, while other MainTab headers are addressed by key.
        ' Reordering the tabs changes which one gets id 3, but the keyed tabs keep their captions.
        Me.MainTab.Tabs(0).Text = Traducs.Traducs.Traduc(3)
        Me.CerrarDoc_AlContado.Text = Traducs.Traducs.Traduc(15550)
        Me.CerrarDoc_PagoEnBarra.Text = Traducs.Traducs.Traduc(15551)
        Me.CerrarDoc_ConTarjeta.Text = Traducs.Traducs.Traduc(15552)
        Me.TiempoParaCancelarComandaLabel.Text = Traducs.Traducs.Traduc(15553)
        Me.FondoPantallaLabel.Text = Traducs.Traducs.Traduc(15554)
        Me.Color_Letra_Articulos_SubTitulosLabel.Text = Traducs.Traducs.Traduc(15557)
        Me.Color_Fondo_PantallaPacksLabel.Text = Traducs.Traducs.Traduc(15558)
        Me.Color_Letra_Articulos_SubTitulos_PacksLabel.Text = Traducs.Traducs.Traduc(15559)
        Me.Mostrar_Puntero.Text = Traducs.Traducs.Traduc(15614)
        ' Items are taken by index, so the list must already hold at least two entries when this
        ' runs.
        Me.Tipo_Vending.Items(0).DisplayText = Traducs.Traducs.Traduc(22501)
        Me.Tipo_Vending.Items(1).DisplayText = Traducs.Traducs.Traduc(22502)
        Me.Departamento_Unico.Text = Traducs.Traducs.Traduc(15904)
        Me.Label10.Text = Traducs.Traducs.Traduc(15905)
        Me.Label11.Text = Traducs.Traducs.Traduc(22503)
        Me.MainTab.Tabs("apariencia").Text = Traducs.Traducs.Traduc(22504)
        Me.SecondaryTab.Tabs("general").Text = Traducs.Traducs.Traduc(255)
        Me.SecondaryTab.Tabs("proporciones").Text = Traducs.Traducs.Traduc(1281)
        Me.SecondaryTab.Tabs("suplementos").Text = Traducs.Traducs.Traduc(1298)
        Me.SecondaryTab.Tabs("subdepartamentos").Text = Traducs.Traducs.Traduc(22505)
        Me.MainTab.Tabs("modos").Text = Traducs.Traducs.Traduc(22506)
        Me.Label20.Text = Traducs.Traducs.Traduc(22832)
        Me.Label21.Text = Traducs.Traducs.Traduc(22833)
        Me.Label22.Text = Traducs.Traducs.Traduc(22834)
        Me.Label23.Text = Traducs.Traducs.Traduc(22835)
        Me.Label24.Text = Traducs.Traducs.Traduc(22836)
        Me.Articulos_Con_Borde.Text = Traducs.Traducs.Traduc(22837)
        Me.Departamentos_Con_Borde.Text = Traducs.Traducs.Traduc(22838)
        Me.Label26.Text = Traducs.Traducs.Traduc(22839)
        Me.Label25.Text = Traducs.Traducs.Traduc(22840)
        Me.SecondaryTab.Tabs("packs").Text = Traducs.Traducs.Traduc(15224)
        Me.Label27.Text = Traducs.Traducs.Traduc(22841)
        Me.Label28.Text = Traducs.Traducs.Traduc(22842)
        Me.Label29.Text = Traducs.Traducs.Traduc(22843)
        Me.Label30.Text = Traducs.Traducs.Traduc(22844)
        Me.Label31.Text = Traducs.Traducs.Traduc(22845)
        Me.Label34.Text = Traducs.Traducs.Traduc(22846)
        Me.Label33.Text = Traducs.Traducs.Traduc(22847)
        Me.Label32.Text = Traducs.Traducs.Traduc(22848)
        ' Only this caption passes its looked-up text through PrimeraEnMayusculas. Every other
        ' assignment uses the lookup result as returned.
        Me.PaymentTab.Tabs("efectivo").Text = Traducs.Traducs.PrimeraEnMayusculas(Traducs.Traducs.Traduc(6798))
        Me.PaymentTab.Tabs("tarjeta").Text = Traducs.Traducs.Traduc(1764)
        Me.PaymentTab.Tabs("barra").Text = Traducs.Traducs.Traduc(4398)
        ' Five labels share id 22855, and the next two ids are each shared by a pair of labels, so
        ' each wording is changed in one place for all of them.
        Me.Label38.Text = Traducs.Traducs.Traduc(22855)
        Me.Label39.Text = Traducs.Traducs.Traduc(22855)
        Me.Label40.Text = Traducs.Traducs.Traduc(22855)
        Me.Label70.Text = Traducs.Traducs.Traduc(22855)
        Me.Label71.Text = Traducs.Traducs.Traduc(22855)
        Me.Label41.Text = Traducs.Traducs.Traduc(22856)
        Me.Label36.Text = Traducs.Traducs.Traduc(22856)
        Me.Label42.Text = Traducs.Traducs.Traduc(22857)
        Me.Label37.Text = Traducs.Traducs.Traduc(22857)
        Me.SecondaryTab.Tabs("articulos").Text = Traducs.Traducs.Traduc(229)
        Me.SecondaryTab.Tabs("departamentos").Text = Traducs.Traducs.Traduc(242)
        Me.SecondaryTab.Tabs("comanda").Text = Traducs.Traducs.Traduc(1550)
        ' The group box repeats id 1550, the same text as the "comanda" tab header set on the line
        ' above.
        Me.GroupBox13.Text = Traducs.Traducs.Traduc(1550)
        Me.Color_Fondo_ComandaLabel.Text = Traducs.Traducs.Traduc(838)
        Me.Label64.Text = Traducs.Traducs.Traduc(838)
        Me.Color_Letra_ComandaLabel.Text = Traducs.Traducs.Traduc(839)
        Me.Label63.Text = Traducs.Traducs.Traduc(839)
        ' Ids 22858 to 22861 each go to two labels, one from each of two parallel sets of
        ' settings.
        Me.Label48.Text = Traducs.Traducs.Traduc(22858)
        Me.Label61.Text = Traducs.Traducs.Traduc(22858)
        Me.Label49.Text = Traducs.Traducs.Traduc(22859)
        Me.Label60.Text = Traducs.Traducs.Traduc(22859)
        Me.Label51.Text = Traducs.Traducs.Traduc(22860)
        Me.Label59.Text = Traducs.Traducs.Traduc(22860)
        Me.Label52.Text = Traducs.Traducs.Traduc(22861)
        Me.Label58.Text = Traducs.Traducs.Traduc(22861)
        Me.Label73.Text = Traducs.Traducs.Traduc(22862)
        Me.Label72.Text = Traducs.Traducs.Traduc(22863)
        Me.Label35.Text = Traducs.Traducs.Traduc(22831)
        Me.Label62.Text = Traducs.Traducs.Traduc(22831)
        Me.Comanda_Con_Borde.Text = Traducs.Traducs.Traduc(22850)
        Me.GridPacks_Con_Borde.Text = Traducs.Traducs.Traduc(22850)
        Me.GroupBox12.Text = Traducs.Traducs.Traduc(22864)
        Me.GroupBox15.Text = Traducs.Traducs.Traduc(22864)
        Me.CommandSubtitleLabel.Text = Traducs.Traducs.Traduc(22865)
        Me.Label69.Text = Traducs.Traducs.Traduc(22865)
        Me.Label44.Text = Traducs.Traducs.Traduc(22866)
        Me.Label68.Text = Traducs.Traducs.Traduc(22866)
        Me.Label43.Text = Traducs.Traducs.Traduc(22867)
        Me.PacksScrollHintLabel.Text = Traducs.Traducs.Traduc(22867)
        Me.Label46.Text = Traducs.Traducs.Traduc(22868)
        Me.Label65.Text = Traducs.Traducs.Traduc(22868)
        Me.ScrollButtonLabel.Text = Traducs.Traducs.Traduc(22869)
        Me.PacksScrollLabel.Text = Traducs.Traducs.Traduc(22869)
        ' CommandTabSetting has its own key set ("nombre", "fondos"), separate from MainTab,
        ' SecondaryTab and PaymentTab.
        Me.CommandTabSetting.Tabs("nombre").Text = Traducs.Traducs.Traduc(22870)
        Me.CommandTabSetting.Tabs("fondos").Text = Traducs.Traducs.Traduc(22871)
        Me.Label53.Text = Traducs.Traducs.Traduc(2014)
        Me.Label54.Text = Me.Label53.Text
        Me.PacksGridLabel.Text = Me.Label53.Text
        Me.PacksGridHintLabel.Text = Me.Label53.Text
        Me.PacksGridNoteLabel.Text = Me.Label53.Text
        Me.SecondaryTab.Tabs("gridpack").Text = Traducs.Traducs.Traduc(22872)
        Me.GroupBox14.Text = Traducs.Traducs.Traduc(15307)
        Me.Modo1_PedirReferenciaLabel.Text = Traducs.Traducs.Traduc(22893)
        ' Mode 2 copies Mode 1's caption the same way, so it depends on the assignment just above
        ' running first.
        Me.Modo2_PedirReferenciaLabel.Text = Me.Modo1_PedirReferenciaLabel.Text
        ' From here to the end, captions are literal strings, so they show the same text whatever
        ' language the lookup serves.
        Me.MainTab.Tabs("Recarga").Text = "Recarga de Tarjetas"
        Me.ReloadCardsLabel.Text = "Recarga de Tarjetas"
        Me.Activar_RecargaTarjetas.Text = "Activo"
        Me.Label75.Text = "Descripción"
        Me.Label78.Text = "Imagen"
        Me.Label77.Text = "Color Texto"
        ' Two payment-method check boxes get the identical sentence, one for cash ("AlContado")
        ' and one for card ("ConTarjeta").
        Me.AlContado_DisponibleParaRecargaTarjeta.Text = "Forma de Pago Válida para Recarga de Tarjetas"
        Me.ConTarjeta_DisponibleParaRecargaTarjeta.Text = "Forma de Pago Válida para Recarga de Tarjetas"
        Me.CerrarDoc_TarjetaPrepago.Text = "Trabajar Con Forma de Pago Tarjeta Prepago"
        ' PrepaidPaymentLabel and Label80 repeat the "Imagen" and "Color Texto" captions of
        ' Label78 and Label77, giving the prepaid payment section the same field names as the
        ' recharge section.
        Me.PrepaidPaymentLabel.Text = "Imagen"
        Me.Label80.Text = "Color Texto"
        ' Label81 is the last caption assigned, and nothing after it in the method overwrites any
        ' of the captions set above.
        Me.Label81.Text = "Forma de Pago"
    End Sub

End Class
