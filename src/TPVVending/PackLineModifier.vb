' Builds the button data for one group of a pack's selection screen and handles the unit and
' delete buttons for the pack lines of an order. BuildPluVisualizationGroups reads the group's
' line definitions in two passes. Department lines become top-level buttons, and each one's
' articles are listed under its department code. Article lines become top-level buttons directly,
' and all top-level buttons go under key 0. The IModificadorLinea members work on Comandas_Packs
' rows: increment and decrement read the count through UnidadesDeLaLinea and write it through
' AsignarUnidades, which recomputes the line total.
Imports CapaDatos.DsDefinicionPacks
Imports CapaUtil
Imports CapaDatos

Partial Public Class PackLineModifier
    Inherits PackLineAdapter
    Implements CapaUtil.IModificadorLinea

    ''' <summary>
    ''' Example: a group with department 5 holding three articles plus an article line for article
    ''' 12 returns {5: [three article buttons], 0: [department 5 button, article 12 button]}.
    ''' Department buttons come first in key 0.
    ''' </summary>
    Public Function BuildPluVisualizationGroups(ByVal iIndiceGrupo As Integer) As Dictionary(Of Integer, List(Of CapaUtil.IPluTPVVisualizacion))
        Dim retorno As New Dictionary(Of Integer, List(Of CapaUtil.IPluTPVVisualizacion))
        Dim temp As New List(Of CapaUtil.IPluTPVVisualizacion)

        ' Indice_grupo is compared as a quoted literal, and only lines that carry a department are
        ' taken in this pass.
        Dim drPlusPadre() As DataRow = PlatosPack_Lineas.Select(String.Format("Indice_grupo= '{0}' AND Codigo_Departamento>0", iIndiceGrupo))

        For index = 0 To drPlusPadre.Length - 1
            Dim drPLUPadre As DefinicionPacks_LineasRow = drPlusPadre(index)
            Dim item As CapaUtil.IPluTPVVisualizacion = New CapaUtil.PluTpvVisuaizacionNeutro
            ' A department missing from the vending profile is skipped entirely, so it gives no
            ' button and no map entry.
            Dim DeptoPluPadre As DsArticulosTPVVending.VistaVendingDepartamentosPerfilRow = TpvRuntime.clsCarga.Departamentos_VendingPerfil(drPLUPadre.Codigo_Departamento)
            If DeptoPluPadre Is Nothing Then
                Continue For
            End If

            ' A fully transparent department colour counts as unset and is replaced by the general
            ' pack screen background.
            If ColorTranslator.FromOle(DeptoPluPadre.Color_Fondo_Vending_Packs).A = 0 Then
                item.ColorFondoOLE = TpvRuntime.General.Color_Fondo_PantallaPacks
            Else
                item.ColorFondoOLE = DeptoPluPadre.Color_Fondo_Vending_Packs
            End If
            item.ColorLetraOLE = DeptoPluPadre.Color_Letra1_Vending_Packs
            item.ColorLetraPrecioOLE = DeptoPluPadre.Color_Letra1_Vending_Packs
            item.ColorSubtituloOLE = ColorSubtitulos
            item.Descripcion = DeptoPluPadre.Descripcion
            item.LinGraf1 = DeptoPluPadre.Desc_Grafico_Lin1_Vending
            item.LinGraf2 = DeptoPluPadre.Desc_Grafico_Lin2_Vending
            item.LinGraf3 = DeptoPluPadre.Desc_Grafico_Lin3_Vending
            ' Department buttons never show a price.
            item.Precio = ""
            item.RutaImagen = DeptoPluPadre.Ruta_Grafico_Vending
            item.TamanyoBorde = If(TpvRuntime.General.Articulos_Con_Borde, 1, 0)
            item.ColorBordeOLE = DeptoPluPadre.Color_Borde_Vending_Packs
            ' Department and top-level article buttons carry the pack line row, while nested
            ' article buttons carry the article view row.
            item.drDatos = drPLUPadre

            Dim temp2 As New List(Of CapaUtil.IPluTPVVisualizacion)
            Dim dtArticulos() As DsArticulosTPVVending.VistaVendingArticulosPerfilRow = TpvRuntime.clsCarga.VistaVendingArticulos_PerfilDepartamento(drPLUPadre.Codigo_Departamento)
            For index2 = 0 To dtArticulos.Length - 1
                Dim drArticulo As DsArticulosTPVVending.VistaVendingArticulosPerfilRow = dtArticulos(index2)

                Dim item_Articulo As CapaUtil.IPluTPVVisualizacion = New CapaUtil.PluTpvVisuaizacionNeutro
                ' Background colour precedence: a null colour takes the style default, a
                ' transparent colour takes the line screen background, and any other colour is
                ' used as is.
                If drArticulo.IsColor_Fondo_VendingNull Then
                    item_Articulo.ColorFondoOLE = ClsEstiloVending.ObtenEstilo.PLUColor
                ElseIf ColorTranslator.FromOle(drArticulo.Color_Fondo_Vending).A = 0 Then
                    item_Articulo.ColorFondoOLE = Color_Fondo_PantallaLinea
                Else
                    item_Articulo.ColorFondoOLE = drArticulo.Color_Fondo_Vending
                End If
                If Not drArticulo.IsColor_Letra1_VendingNull Then
                    item_Articulo.ColorLetraOLE = drArticulo.Color_Letra1_Vending
                Else
                    item_Articulo.ColorLetraOLE = ClsEstiloVending.ObtenEstilo.PLUColorLetra
                End If
                ' The price text uses the same Color_Letra1 column as the description. Only the
                ' fallback, used when that column is null, differs.
                If Not drArticulo.IsColor_Letra1_VendingNull Then
                    item_Articulo.ColorLetraPrecioOLE = drArticulo.Color_Letra1_Vending
                Else
                    item_Articulo.ColorLetraPrecioOLE = ClsEstiloVending.ObtenEstilo.PLUColorLetraPrecio
                End If
                item_Articulo.ColorSubtituloOLE = ColorSubtitulos
                item_Articulo.Descripcion = drArticulo.Descripcion
                If Not drArticulo.IsDesc_Grafico_Lin1_VendingNull Then
                    item_Articulo.LinGraf1 = drArticulo.Desc_Grafico_Lin1_Vending
                End If
                If Not drArticulo.IsDesc_Grafico_Lin2_VendingNull Then
                    item_Articulo.LinGraf2 = drArticulo.Desc_Grafico_Lin2_Vending
                End If
                If Not drArticulo.IsDesc_Grafico_Lin3_VendingNull Then
                    item_Articulo.LinGraf3 = drArticulo.Desc_Grafico_Lin3_Vending
                End If
                ' Prices appear only when the pack header mode is 2 and this pack line applies its
                ' price. With no price column name, dbPrecio stays 0 and no price is shown.
                If Pack.Cabecera.PrecioFijo_SumasPrecio = 2 AndAlso drPLUPadre.Aplicar_Precio Then
                    Dim dbPrecio As Decimal = 0
                    If NombreColumnaPrecio.Length > 0 Then
                        dbPrecio = CType(drArticulo(NombreColumnaPrecio), Decimal)
                    End If
                    ' Zero or negative prices leave Precio unset.
                    If dbPrecio > 0 Then
                        item_Articulo.Precio = zDecimales.bDecPrecioParaTotal(dbPrecio) & " " & ClsEstiloVending.ObtenEstilo.Moneda
                    End If
                End If

                If Not drArticulo.IsRuta_Grafico_VendingNull Then
                    item_Articulo.RutaImagen = drArticulo.Ruta_Grafico_Vending
                End If
                item_Articulo.TamanyoBorde = If(TpvRuntime.General.Articulos_Con_Borde, 1, 0)
                If Not drArticulo.IsColor_Borde_VendingNull Then
                    item_Articulo.ColorBordeOLE = drArticulo.Color_Borde_Vending
                Else
                    item_Articulo.ColorBordeOLE = ClsEstiloVending.ObtenEstilo.PLUColorBorde
                End If
                item_Articulo.drDatos = drArticulo

                temp2.Add(item_Articulo)
            Next

            ' A department with no articles is dropped from both key 0 and the map.
            If temp2.Count > 0 Then
                temp.Add(item)
                ' If the same department appears twice in the group, Dictionary.Add throws on the
                ' second one.
                retorno.Add(CInt(DeptoPluPadre.Cod_Departamento), temp2)
            End If

        Next

        'BUSCAR DE LOS ARTICULOS
        Dim drPlusPadreArts() As DataRow = PlatosPack_Lineas.Select(String.Format("Indice_grupo= '{0}' AND Codigo_Articulo > 0", iIndiceGrupo))
        ' Second pass: pack lines that name a single article become top-level buttons with no
        ' nested list.
        For index3 = 0 To drPlusPadreArts.Length - 1
            Dim drPLUPadreArt As DefinicionPacks_LineasRow = drPlusPadreArts(index3)
            Dim item As CapaUtil.IPluTPVVisualizacion = New CapaUtil.PluTpvVisuaizacionNeutro

            Dim art_padre As DsArticulosTPVVending.VistaVendingArticulosPerfilRow = TpvRuntime.clsCarga.VistaVendingArticulos_PerfilArticulo(drPLUPadreArt.Codigo_Articulo)
            If art_padre Is Nothing Then
                Continue For
            End If

            If art_padre.IsColor_Fondo_VendingNull Then
                item.ColorFondoOLE = ClsEstiloVending.ObtenEstilo.PLUColor
            ElseIf ColorTranslator.FromOle(art_padre.Color_Fondo_Vending).A = 0 Then
                ' Here a transparent colour falls back to the main screen background, not to the
                ' line screen background used for nested articles.
                item.ColorFondoOLE = TpvRuntime.General.Color_Fondo_PantallaPrincipal
            Else
                item.ColorFondoOLE = art_padre.Color_Fondo_Vending
            End If
            If Not art_padre.IsColor_Letra1_VendingNull Then
                item.ColorLetraOLE = art_padre.Color_Letra1_Vending
            Else
                item.ColorLetraOLE = ClsEstiloVending.ObtenEstilo.PLUColorLetra
            End If
            If Not art_padre.IsColor_Letra1_VendingNull Then
                item.ColorLetraPrecioOLE = art_padre.Color_Letra1_Vending
            Else
                item.ColorLetraPrecioOLE = ClsEstiloVending.ObtenEstilo.PLUColorLetraPrecio
            End If
            item.ColorSubtituloOLE = ColorSubtitulos
            item.Descripcion = art_padre.Descripcion
            If Not art_padre.IsDesc_Grafico_Lin1_VendingNull Then
                item.LinGraf1 = art_padre.Desc_Grafico_Lin1_Vending
            End If
            If Not art_padre.IsDesc_Grafico_Lin2_VendingNull Then
                item.LinGraf2 = art_padre.Desc_Grafico_Lin2_Vending
            End If
            If Not art_padre.IsDesc_Grafico_Lin3_VendingNull Then
                item.LinGraf3 = art_padre.Desc_Grafico_Lin3_Vending
            End If
            ' Unlike the nested articles, there is no positive-price check here, so a zero price
            ' is still displayed.
            If Pack.Cabecera.PrecioFijo_SumasPrecio = 2 AndAlso drPLUPadreArt.Aplicar_Precio AndAlso NombreColumnaPrecio.Length > 0 Then
                item.Precio = zDecimales.bDecPrecioParaTotal(CType(art_padre(NombreColumnaPrecio), Decimal)) & " " & ClsEstiloVending.ObtenEstilo.Moneda
            End If
            If Not art_padre.IsRuta_Grafico_VendingNull Then
                item.RutaImagen = art_padre.Ruta_Grafico_Vending
            End If
            item.TamanyoBorde = If(TpvRuntime.General.Articulos_Con_Borde, 1, 0)
            If Not art_padre.IsColor_Borde_VendingNull Then
                item.ColorBordeOLE = art_padre.Color_Borde_Vending
            Else
                item.ColorBordeOLE = ClsEstiloVending.ObtenEstilo.PLUColorBorde
            End If
            item.drDatos = drPLUPadreArt

            temp.Add(item)
        Next

        ' Key 0 is added only when there is at least one top-level button. A group with nothing to
        ' show returns an empty dictionary.
        If temp.Count > 0 Then
            retorno.Add(0, temp)
        End If

        Return retorno
    End Function

#Region "IModificadorLinea: the pack screen's line buttons"
    ''' <summary>
    ''' A pack's article has no breakdown of its own.
    ''' </summary>
    Default Public ReadOnly Property DesgloseHabilitado(dr As DataRow) As Boolean Implements IModificadorLinea.DesgloseHabilitado
        Get
            Return False
        End Get
    End Property

    Public Sub IncrementarUnidades(dr As DataRow) Implements IModificadorLinea.IncrementarUnidades
        ' Going through AsignarUnidades also recalculates the total. Null units count as 0, so the
        ' first press gives 1.
        AsignarUnidades(dr, UnidadesDeLaLinea(dr) + 1)
    End Sub

    ''' <summary>
    ''' One unit less; the last unit takes the article out of the pack.
    ''' </summary>
    Public Sub DecrementarUnidades(dr As DataRow) Implements IModificadorLinea.DecrementarUnidades
        ' Null or zero units also lead to deletion, because UnidadesDeLaLinea reads null as 0.
        If UnidadesDeLaLinea(dr) <= 1 Then
            BorrarLinea(dr)
        Else
            AsignarUnidades(dr, UnidadesDeLaLinea(dr) - 1)
        End If
    End Sub

    Public Sub AsignarUnidades(dr As DataRow, unidades As Decimal) Implements IModificadorLinea.AsignarUnidades
        ' The row must be a Comandas_Packs row, otherwise the cast throws.
        Dim Fila As DsComandas.Comandas_PacksRow = CType(dr, DsComandas.Comandas_PacksRow)
        Fila.Unidades = unidades
        ' The supplement is added once per line, not per unit, and a null price or supplement
        ' counts as 0. Example: 3 units × 2.50 + 0.40 = 7.90, before FPrecioParaTotal is applied.
        Fila.Total_Linea = CapaUtil.zDecimales.FPrecioParaTotal(Fila.Unidades * If(Fila.IsNull("Precio"), 0D, Fila.Precio) + If(Fila.IsNull("Suplemento"), 0D, Fila.Suplemento))
    End Sub

    Public Sub BorrarLinea(dr As DataRow) Implements IModificadorLinea.BorrarLinea
        ' DataRow.Delete removes a newly added row at once and only marks an existing one as
        ' deleted until changes are accepted.
        dr.Delete()
    End Sub

    ''' <summary>
    ''' Left empty; this matches DesgloseHabilitado returning False and the breakdown button never
    ''' being offered.
    ''' </summary>
    Public Sub EditarDesglose(dr As DataRow) Implements IModificadorLinea.EditarDesglose
    End Sub

    Public Function ConfigurarVisibilidad(dr As DataRow) As List(Of IModificadorLinea.enumBotonesOpciones) Implements IModificadorLinea.ConfigurarVisibilidad
        ' Only the increment, decrement and cancel buttons are shown for a pack line.
        Return New List(Of IModificadorLinea.enumBotonesOpciones) From {IModificadorLinea.enumBotonesOpciones.UnidadesIncrementar, IModificadorLinea.enumBotonesOpciones.UnidadesDecrementar, IModificadorLinea.enumBotonesOpciones.Anular}
    End Function

    Public Function UnidadesDeLaLinea(dr As DataRow) As Decimal Implements IModificadorLinea.UnidadesDeLaLinea
        ' A null Unidades value reads as 0 rather than throwing.
        Return If(dr.IsNull("Unidades"), 0D, CDec(dr("Unidades")))
    End Function
#End Region

    ''' <summary>
    ''' Maps three specific codes to fixed negative values, and any other code to -1.
    ''' </summary>
    Friend Shared Function ResolveCodeConstant(ByVal code As Integer) As Integer
        Select Case code
            Case 80
                Return -31
            Case 86
                Return -20
            Case 93
                Return -102
            Case Else
                Return -1
        End Select
    End Function

End Class
