''' <summary>
''' Turns the pack lines of one group into the tile descriptions a vending PLU grid draws, through
''' the single method that implements ModificaVisualizacion. A line that names a department becomes
''' a department tile, and that department's articles are listed under the department code. A line
''' that names an article becomes a tile on its own. Every tile starts as a PluTpvVisuaizacionNeutro
''' and takes its colors, texts, image and price from the department or article row, falling back to
''' the vending style or screen colors when a value is null or has zero alpha. The returned
''' dictionary keeps the top-level tiles under key 0 and each department's article tiles under that
''' department's code.
''' </summary>
Public Class VendingPluBuilder
    Inherits PluGridBase
    Implements CapaUtil.IModificadorLinea

    ''' <summary>
    ''' Department tiles come first in the key 0 list, then direct article tiles, each in the order
    ''' Select returns the rows; a group with no usable lines yields an empty dictionary.
    ''' </summary>
    Public Function BuildVisualizationsByGroup(indiceGrupo As Integer) As Dictionary(Of Integer, List(Of CapaUtil.IPluTPVVisualizacion)) Implements CapaUtil.IModificadorLinea.ModificaVisualizacion
        Dim items As New Dictionary(Of Integer, List(Of CapaUtil.IPluTPVVisualizacion))
        Dim FamiliaVisualizar As New List(Of CapaUtil.IPluTPVVisualizacion)

        Dim aDRs() As DataRow
        ' With indiceGrupo 3 the filter reads "Indice_grupo= '3' AND Codigo_Departamento>0", so
        ' this pass takes only the department lines of that group.
        aDRs = dtLineas.Select(String.Format("Indice_grupo= '{0}' AND Codigo_Departamento>0", indiceGrupo))
        For i As Integer = 0 To aDRs.Length - 1
            Dim dr As CapaDatos.DsDefinicionPacks.DefinicionPacks_LineasRow = aDRs(i)
            Dim famLinea As CapaUtil.IPluTPVVisualizacion = New CapaUtil.PluTpvVisuaizacionNeutro
            Dim dep = VendingDataHub.Vending.ObtenDepartamentoPNCxID(dr.Codigo_Departamento)
            ' A line whose department cannot be found is skipped, so it leaves no tile and no key.
            If dep Is Nothing Then Continue For
            ' A background color whose translated alpha is zero falls back to the pack screen
            ' background.
            If Drawing.ColorTranslator.FromOle(dep.Color_Fondo_Vending_Packs).A = 0 Then
                famLinea.ColorFondoOLE = VendingDataHub.FP.Color_Fondo_PantallaPacks
            Else
                famLinea.ColorFondoOLE = dep.Color_Fondo_Vending_Packs
            End If
            ' Text and price both use the department's first letter color, while the price text
            ' itself is set empty.
            famLinea.ColorLetraOLE = dep.Color_Letra1_Vending_Packs
            famLinea.ColorLetraPrecioOLE = dep.Color_Letra1_Vending_Packs
            famLinea.ColorSubtituloOLE = ColorSubtitulo
            famLinea.Descripcion = dep.Descripcion
            famLinea.LinGraf1 = dep.Desc_Grafico_Lin1_Vending
            famLinea.LinGraf2 = dep.Desc_Grafico_Lin2_Vending
            famLinea.LinGraf3 = dep.Desc_Grafico_Lin3_Vending
            famLinea.Precio = ""
            famLinea.RutaImagen = dep.Ruta_Grafico_Vending
            ' Border width is 1 when the front-end configuration asks for bordered articles,
            ' otherwise 0.
            famLinea.TamanyoBorde = If(VendingDataHub.FP.Articulos_Con_Borde, 1, 0)
            famLinea.ColorBordeOLE = dep.Color_Borde_Vending_Packs
            famLinea.drDatos = dr

            Dim depVisualizar As New List(Of CapaUtil.IPluTPVVisualizacion)
            For Each drArticulo In VendingDataHub.Vending.ObtenPNCs(dr.Codigo_Departamento)
                Dim e As CapaUtil.IPluTPVVisualizacion = New CapaUtil.PluTpvVisuaizacionNeutro
                ' Background order: null uses the style's PLU color, zero alpha uses the main
                ' screen background, and anything else uses the article's own color.
                If drArticulo.IsColor_Fondo_VendingNull Then
                    e.ColorFondoOLE = TPVVending.ClsEstiloVending.ObtenEstilo.PLUColor
                ElseIf Drawing.ColorTranslator.FromOle(drArticulo.Color_Fondo_Vending).A = 0 Then
                    e.ColorFondoOLE = ColorFondoPantallaPrincipal
                Else
                    e.ColorFondoOLE = drArticulo.Color_Fondo_Vending
                End If
                ' Text and price colors share the article's first letter color when it is set;
                ' only their fallbacks differ.
                If Not (drArticulo.IsColor_Letra1_VendingNull) Then
                    e.ColorLetraOLE = drArticulo.Color_Letra1_Vending
                Else
                    e.ColorLetraOLE = TPVVending.ClsEstiloVending.ObtenEstilo.PLUColorLetra
                End If
                If Not (drArticulo.IsColor_Letra1_VendingNull) Then
                    e.ColorLetraPrecioOLE = drArticulo.Color_Letra1_Vending
                Else
                    e.ColorLetraPrecioOLE = TPVVending.ClsEstiloVending.ObtenEstilo.PLUColorLetraPrecio
                End If
                e.ColorSubtituloOLE = ColorSubtitulo
                e.Descripcion = drArticulo.Descripcion
                If Not (drArticulo.IsDesc_Grafico_Lin1_VendingNull) Then e.LinGraf1 = drArticulo.Desc_Grafico_Lin1_Vending
                If Not (drArticulo.IsDesc_Grafico_Lin2_VendingNull) Then e.LinGraf2 = drArticulo.Desc_Grafico_Lin2_Vending
                If Not (drArticulo.IsDesc_Grafico_Lin3_VendingNull) Then e.LinGraf3 = drArticulo.Desc_Grafico_Lin3_Vending
                ' Prices are shown only when the price mode setting is 2 and the pack line allows
                ' a price. CampoPrecio names the article column to read, and an empty name leaves
                ' the price blank.
                If AppPriceHost.Cfg.PrecioFijo_SumasPrecio = 2 AndAlso
                    dr.Aplicar_Precio Then
                    Dim decPrecio As Decimal = 0
                    If CampoPrecio.Length > 0 Then decPrecio = drArticulo(CampoPrecio)
                    ' A zero or negative price is left blank; a positive one is formatted and
                    ' followed by the style's currency text.
                    If decPrecio > 0 Then e.Precio = CapaUtil.zDecimales.bDecPrecioParaTotal(decPrecio) & " " & TPVVending.ClsEstiloVending.ObtenEstilo.Moneda
                End If
                If Not (drArticulo.IsRuta_Grafico_VendingNull) Then e.RutaImagen = drArticulo.Ruta_Grafico_Vending
                e.TamanyoBorde = If(VendingDataHub.FP.Articulos_Con_Borde, 1, 0)
                If Not (drArticulo.IsColor_Borde_VendingNull) Then
                    e.ColorBordeOLE = drArticulo.Color_Borde_Vending
                Else
                    e.ColorBordeOLE = TPVVending.ClsEstiloVending.ObtenEstilo.PLUColorBorde
                End If
                ' Article tiles under a department carry the article row, while the direct article
                ' tiles built below carry the pack line.
                e.drDatos = drArticulo
                depVisualizar.Add(e)
            Next
            ' A department with no articles gets neither a tile nor a key. Dictionary.Add throws
            ' if two lines of the group resolve to the same department code.
            If depVisualizar.Count > 0 Then
                FamiliaVisualizar.Add(famLinea)
                items.Add(Convert.ToInt32(dep.Cod_Departamento), depVisualizar)
            End If
        Next


        ' The second pass takes lines of the same group that name a single article instead of a
        ' department.
        aDRs = dtLineas.Select(String.Format("Indice_grupo= '{0}' AND Codigo_Articulo > 0", indiceGrupo))
        For Each dr As CapaDatos.DsDefinicionPacks.DefinicionPacks_LineasRow In aDRs
            Dim famLinea As CapaUtil.IPluTPVVisualizacion = New CapaUtil.PluTpvVisuaizacionNeutro
            Dim art = VendingDataHub.Vending.ObtenPNC(dr.Codigo_Articulo)
            If art Is Nothing Then Continue For
            If (art.IsColor_Fondo_VendingNull) Then
                famLinea.ColorFondoOLE = TPVVending.ClsEstiloVending.ObtenEstilo.PLUColor
            ElseIf Drawing.ColorTranslator.FromOle(art.Color_Fondo_Vending).A = 0 Then
                famLinea.ColorFondoOLE = VendingDataHub.FP.Color_Fondo_PantallaPrincipal
            Else
                famLinea.ColorFondoOLE = art.Color_Fondo_Vending
            End If
            If Not (art.IsColor_Letra1_VendingNull) Then
                famLinea.ColorLetraOLE = art.Color_Letra1_Vending
            Else
                famLinea.ColorLetraOLE = TPVVending.ClsEstiloVending.ObtenEstilo.PLUColorLetra
            End If
            If Not (art.IsColor_Letra1_VendingNull) Then
                famLinea.ColorLetraPrecioOLE = art.Color_Letra1_Vending
            Else
                famLinea.ColorLetraPrecioOLE = TPVVending.ClsEstiloVending.ObtenEstilo.PLUColorLetraPrecio
            End If
            famLinea.ColorSubtituloOLE = ColorSubtitulo
            famLinea.Descripcion = art.Descripcion
            If Not (art.IsDesc_Grafico_Lin1_VendingNull) Then famLinea.LinGraf1 = art.Desc_Grafico_Lin1_Vending
            If Not (art.IsDesc_Grafico_Lin2_VendingNull) Then famLinea.LinGraf2 = art.Desc_Grafico_Lin2_Vending
            If Not (art.IsDesc_Grafico_Lin3_VendingNull) Then famLinea.LinGraf3 = art.Desc_Grafico_Lin3_Vending
            If AppPriceHost.Cfg.PrecioFijo_SumasPrecio = 2 AndAlso
                dr.Aplicar_Precio Then
                ' Here the price is shown whenever CampoPrecio is set, including a zero value, and
                ' the column value is converted with CDec.
                If CampoPrecio.Length > 0 Then famLinea.Precio = CapaUtil.zDecimales.bDecPrecioParaTotal(CDec(art(CampoPrecio))) & " " & TPVVending.ClsEstiloVending.ObtenEstilo.Moneda
            End If
            If Not (art.IsRuta_Grafico_VendingNull) Then famLinea.RutaImagen = art.Ruta_Grafico_Vending
            famLinea.TamanyoBorde = If(VendingDataHub.FP.Articulos_Con_Borde, 1, 0)
            If Not (art.IsColor_Borde_VendingNull) Then
                famLinea.ColorBordeOLE = art.Color_Borde_Vending
            Else
                famLinea.ColorBordeOLE = TPVVending.ClsEstiloVending.ObtenEstilo.PLUColorBorde
            End If
            ' drDatos holds the pack line, not the article row.
            famLinea.drDatos = dr
            FamiliaVisualizar.Add(famLinea)
        Next
        ' Key 0 is added only when at least one department or direct article tile exists.
        If FamiliaVisualizar.Count > 0 Then items.Add(0, FamiliaVisualizar)

        Return items
    End Function

End Class
