' Edits an existing pack line of an order as a modal screen. The line's components are loaded into
' the pack line adapter and its table is bound to the command grid. The form, grid, scroll, total
' and footer controls are then styled from the colour and graphic settings of the terminal's
' client. After the dialog closes, the PackEditado flag decides whether the adapter's changes are
' undone and the pack restored through the processor, or confirmed and, for a validated pack,
' written back. The adapter's pack is closed last, unless the line had no components or the form
' was disposed.
Imports CapaUtil

Partial Public Class PackVendingForm
    ''' <summary>
    ''' Set True when editing starts and read only after ShowDialog returns, so if it is False when
    ''' the dialog closes, the adapter's changes are undone rather than confirmed.
    ''' </summary>
    Private PackEditado As Boolean
    Private Const AltoMinimoLinea = 28
    Private ColorDeFondoAUsar As Color
    Private ColorLetraAUsar As Color
    Private SeModificaronSuplementosAlAbrirPack As Boolean
    ''' <summary>
    ''' Terminal passed to EditPackLine; every colour and graphic path used for styling comes from
    ''' its Cliente.
    ''' </summary>
    Private StruDatosEditado As VendingTerminal
    Private StruDatosRecursos As Dictionary(Of Integer, GroupState)
    Private ReadOnly AnchoBotonCalculado As Integer
    Private Const AnchoBotonGrupo As Integer = 165
    ''' <summary>
    ''' ReadOnly, so the same adapter instance, with its line and supplement tables, serves every
    ''' call on this form.
    ''' </summary>
    Private ReadOnly AdaptadorLineasPack As New PackLineModifier

    ''' <summary>
    ''' A pack group's choice: how many articles it takes and how many are chosen.
    ''' </summary>
    Private Class GroupState
        Public Elementos As Integer
        Public Elegidos As Integer
    End Class

    ''' <summary>
    ''' The supplements panel in the pack screen's colours.
    ''' </summary>
    Private Sub EstablecerEstiloDeSuplementos()
        SupplementInfoPanel.BackColor = ColorDeFondoAUsar
        SupplementInfoLabel.ForeColor = ColorLetraAUsar
        SupplementSignLabel.ForeColor = ColorLetraAUsar
    End Sub

    Public Sub EditPackLine(Procesador As PrepaidCardSaleProcessor, CMComandasOcupada As CapaDatos.DsComandas.Comandas_LineasRow, PackValidado As Boolean, StruDatos As VendingTerminal)
        PackEditado = True
        StruDatosEditado = StruDatos

        Dim PrecioBase As Decimal = CMComandasOcupada.Precio
        Dim PrecioTeorico As Decimal = CMComandasOcupada.Precio_Teorico_Venta
        Dim PrecioSinInvita As Decimal = CMComandasOcupada.Precio_Sin_Invita

        ' If the line yields no components, the method returns here without styling or showing the
        ' form, and without undoing, confirming or closing the pack.
        AdaptadorLineasPack.CargarLineas(Procesador, CMComandasOcupada, StruDatosEditado)
        If Not AdaptadorLineasPack.HayLineas Then Exit Sub

        ' Binding must come before the column loop further down, because band 0's columns come
        ' from the bound table.
        CommandGrid.DataSource = AdaptadorLineasPack.TablaLineas
        '---------------------------------
        'establecemos su apariencia....
        '----------------------------------
        ColorDeFondoAUsar = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Fondo_PantallaPacks)
        ColorLetraAUsar = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Letra_Articulos_SubTitulos_Packs)
        ' These two colours are kept in fields because EstablecerEstiloDeSuplementos reuses them,
        ' so they must be set before that call.
        Me.BackColor = ColorDeFondoAUsar
        TitleLabel.ForeColor = ColorLetraAUsar

        GroupsFlowPanel.BackColor = System.Drawing.Color.Transparent

        Dim ColumnasVisibles As List(Of String)
        With CommandGrid.DisplayLayout
            .Appearance.BorderColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Borde_Comanda)
            ' Solid border only when the client's Comanda_Con_Borde is set, otherwise none.
            .BorderStyle = If(StruDatosEditado.Cliente.Comanda_Con_Borde, Infragistics.Win.UIElementBorderStyle.Solid, Infragistics.Win.UIElementBorderStyle.None)
            .Appearance.BackColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Fondo_Comanda)
            .Override.RowAppearance.ForeColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Letra_Comanda)
            .Override.RowAppearance.BackColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_FondoRow_Comanda)
            .Override.RowAlternateAppearance.BackColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_FondoRowAlternate_Comanda)
            .Override.SelectedRowAppearance.BackColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_FondoRowSelected_Comanda)
            .Override.SelectedRowAppearance.ForeColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_LetraRowSelected_Comanda)
            .Override.GroupByRowAppearance.BackColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_FondoGroupRow_GridPacks)
            .Override.GroupByRowAppearance.ForeColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_LetraGroupRow_GridPacks)
        End With

        ' Only these four keys stay visible; the loop hides every other column and never unhides
        ' one already hidden.
        ColumnasVisibles = New List(Of String) From {"Unidades", "Descripcion", "Total_Linea", "ImgDesglose"}
        With CommandGrid.DisplayLayout.Bands(0)
            ' ImgDesglose is added to band 0 when the bound table lacks it, so it can be shown.
            If Not .Columns.Exists("ImgDesglose") Then .Columns.Add("ImgDesglose")
            For n As Integer = 0 To .Columns.Count - 1
                If Not ColumnasVisibles.Contains(.Columns(n).Key) Then .Columns(n).Hidden = True
            Next
        End With

        ScrollUpButton.ColorBoton = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Boton_Scroll_Packs)
        ScrollUpButton.ColorBotonPulsado = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Boton_Scroll_Packs_Pulsado)
        ScrollUpButton.ColorBorde = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Boton_Scroll_Packs_Borde)
        ScrollUpButton.Imagen = zClsGraf.bCargarImagen(StruDatosEditado.Cliente.Ruta_Grafico_Scroll_Packs_Up)
        ' When the configured image cannot be loaded and Nothing is returned, the built-in default
        ' image is used instead.
        If ScrollUpButton.Imagen Is Nothing Then ScrollUpButton.Imagen = TPVVending.ClsEstiloVending.DefaultImageScrollUp

        ' The down button reuses the up button's colours; only its image path differs.
        ScrollDownButton.ColorBoton = ScrollUpButton.ColorBoton
        ScrollDownButton.ColorBotonPulsado = ScrollUpButton.ColorBotonPulsado
        ScrollDownButton.ColorBorde = ScrollUpButton.ColorBorde
        ScrollDownButton.Imagen = zClsGraf.bCargarImagen(StruDatosEditado.Cliente.Ruta_Grafico_Scroll_Packs_Down)
        If ScrollDownButton.Imagen Is Nothing Then ScrollDownButton.Imagen = TPVVending.ClsEstiloVending.DefaultImageScrollDown

        'Las gráficas del Total
        TotalLabel.BackColor = System.Drawing.Color.Transparent
        TotalLabel.ColorInterior = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_TotalPack_Fondo)
        TotalLabel.ForeColor = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_TotalPack_Texto)
        TotalLabel.ColorBorde = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_TotalPack_Borde)
        TotalLabel.Borde = True

        '-- Botones del pie --

        AcceptButton.ColorBoton = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Botones_PantallaPacks)
        AcceptButton.ColorBotonPulsado = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Botones_PantallaPacks_Pulsado)
        AcceptButton.ColorBorde = ColorTranslator.FromOle(StruDatosEditado.Cliente.Color_Botones_PantallaPacks_Borde)

        ' Cancel and group exit buttons copy the accept button's colours.
        CancelButton.ColorBoton = AcceptButton.ColorBoton
        CancelButton.ColorBotonPulsado = AcceptButton.ColorBotonPulsado
        CancelButton.ColorBorde = AcceptButton.ColorBorde

        GroupExitButton.ColorBoton = AcceptButton.ColorBoton
        GroupExitButton.ColorBotonPulsado = AcceptButton.ColorBotonPulsado
        GroupExitButton.ColorBorde = AcceptButton.ColorBorde

        EstablecerEstiloDeSuplementos()

        '---------------------------------

        LineOptionsGrid.establecerGrid(CommandGrid, AdaptadorLineasPack)

        TitleLabel.Text = CMComandasOcupada.Descripcion

        PulseHintPanel.Visible = False

        ' Blocks until the form closes; everything below runs only after that.
        Me.ShowDialog()

        Me.Refresh()
        System.Windows.Forms.Application.DoEvents()
        ' Pending messages are processed first; if the form was disposed meanwhile, the method
        ' returns without undoing, confirming or closing the pack.
        If Me.IsDisposed Then Exit Sub

        If Not PackEditado Then
            AdaptadorLineasPack.DeshacerCambios()
            ' After undoing, the processor gets back the adapter's line and supplement tables and
            ' its parked group to restore the pack.
            Procesador.RestaurarPack(CMComandasOcupada, AdaptadorLineasPack.TablaLineas, AdaptadorLineasPack.TablaSuplementos, AdaptadorLineasPack.GrupoAparcado)
        Else
            AdaptadorLineasPack.ConfirmarCambios()
            If PackValidado Then
                ' For a validated pack, the original line is deleted before GrabarLinea writes it
                ' again.
                Procesador.Borrar_Linea(CMComandasOcupada)
                Procesador.GrabarLinea()
            End If
        End If

        ' Runs after either branch, so the pack is closed whether changes were kept or discarded.
        AdaptadorLineasPack.CerrarPack()

    End Sub


End Class
