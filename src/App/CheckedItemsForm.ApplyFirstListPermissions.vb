Partial Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies row x of _firstListStates into AccessRights.CurrentUser, using the column-to-right map
    ''' for the current _profileKind. Only the rights listed in that profile's block are written.
    ''' Every other right keeps the value it already had, so this lays one row over the current
    ''' rights rather than resetting them. Any _profileKind other than 1, 2, 3, 5, 6, 7, 8, 9, 12 or
    ''' 19 changes nothing. x must be a valid first index of the array.
    ''' </summary>
    Private Sub ApplyFirstListPermissions(ByVal x As Integer)

        ' Column numbers are positions, not keys. Inserting an option in the middle of a map moves
        ' every later right up by one. The same right sits at different columns in different
        ' profiles. For example, ModifPrecioUNArticulo is column 28 here, 19 for kind 2 and 31 for
        ' kind 19. Alergias is column 24 here, 29 for kind 9 and 30 for kind 19.
        If _profileKind = 1 Then
            ' Turns one row of the two-dimensional _firstListStates grid into individual
            ' permission settings on AccessRights.CurrentUser, and _profileKind picks the column
            ' layout. The method holds ten hard-coded blocks, one per profile constant. These make
            ' up eight distinct layouts because kinds 1, 3 and 5 share one. It reads two form
            ' fields, _profileKind and _firstListStates, and writes only through
            ' AccessRights.CurrentUser, so both fields must be set before the call. The grid's
            ' second dimension must cover the chosen layout, which ranges from 8 columns for kind
            ' 6 to 32 for kind 19; columns beyond the layout are never read.
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Comentarios = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_GruposComentarios = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_PerfilComentarios = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_GruposMenu = _firstListStates(x, 6)
            AccessRights.CurrentUser.DepArt_Menus = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_FastFood = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 10)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 11)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 12)
            ' ArticulosCartaElectronica is written only by the three 29-column layouts, kinds 1, 3
            ' and 5; under every other kind it keeps its previous value.
            AccessRights.CurrentUser.DepArt_ArticulosCartaElectronica = _firstListStates(x, 13)
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 14)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_Sugerencias = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_AvisosCocina = _firstListStates(x, 18)
            ' Packs is written by kinds 1, 2, 3, 5, 9, 12 and 19, from columns 19, 11, 19, 19, 19,
            ' 12 and 20 respectively; kinds 6, 7 and 8 leave it unchanged.
            AccessRights.CurrentUser.DepArt_Packs = _firstListStates(x, 19)
            AccessRights.CurrentUser.DepArt_PerfilSuplementos = _firstListStates(x, 20)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 21)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 22)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 23)
            AccessRights.CurrentUser.DepArt_Alergias = _firstListStates(x, 24)
            ' Almacenes_Virtuales stays at column 25 in kinds 1, 3, 5 and 9. Kind 9 inserts
            ' ModManualOfertas at 20 but moves Alergias from 24 to 29, and the two shifts cancel
            ' for columns 25 to 27. Kind 19 reads it from 26, kind 2 from 16 and kind 12 from 17;
            ' kinds 6, 7 and 8 never write it.
            AccessRights.CurrentUser.DepArt_Almacenes_Virtuales = _firstListStates(x, 25)
            AccessRights.CurrentUser.DepArt_Perfil_FastFoods = _firstListStates(x, 26)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 27)
            ' This is the highest column kind 1 reads, so the grid needs at least 29 columns. If
            ' it has fewer, the first out-of-range read throws IndexOutOfRangeException, and every
            ' right assigned earlier in the block stays changed because nothing here rolls the
            ' assignments back. For example, with only 25 columns the rights for columns 0 to 24
            ' are written, then the read of column 25 throws.
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 28)
        End If

        ' Same 29-column map as kinds 1 and 5. Editing one of these three blocks leaves the other
        ' two on the previous mapping.
        If _profileKind = 3 Then
            ' Each profile has its own If rather than an ElseIf chain, so all ten comparisons are
            ' made on every call. Because the constants are distinct, only the block equal to the
            ' current _profileKind writes anything, and the order of the blocks in the method does
            ' not change the result.
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Comentarios = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_GruposComentarios = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_PerfilComentarios = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_GruposMenu = _firstListStates(x, 6)
            AccessRights.CurrentUser.DepArt_Menus = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_FastFood = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 10)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 11)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 12)
            AccessRights.CurrentUser.DepArt_ArticulosCartaElectronica = _firstListStates(x, 13)
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 14)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_Sugerencias = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_AvisosCocina = _firstListStates(x, 18)
            AccessRights.CurrentUser.DepArt_Packs = _firstListStates(x, 19)
            AccessRights.CurrentUser.DepArt_PerfilSuplementos = _firstListStates(x, 20)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 21)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 22)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 23)
            AccessRights.CurrentUser.DepArt_Alergias = _firstListStates(x, 24)
            AccessRights.CurrentUser.DepArt_Almacenes_Virtuales = _firstListStates(x, 25)
            AccessRights.CurrentUser.DepArt_Perfil_FastFoods = _firstListStates(x, 26)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 27)
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 28)
        End If

        ' Kind 2 uses 20 columns, 0 to 19. It writes none of Comentarios, GruposComentarios,
        ' PerfilComentarios, GruposMenu, Menus, FastFood, Sugerencias, AvisosCocina,
        ' PerfilSuplementos, Alergias or Perfil_FastFoods. Those rights keep whatever value they
        ' held before the call.
        If _profileKind = 2 Then
            ' Kind 2 also leaves ArticulosCartaElectronica untouched. It writes three offer rights
            ' that kinds 1, 3 and 5 never set: ModMasivaOfertas at 7, ModManualOfertas at 12 and
            ' ModifOfertasTda at 18.
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 6)
            ' Column 7 feeds a different right depending on the kind. With _profileKind = 2 and x
            ' = 3, _firstListStates(3, 7) sets ModMasivaOfertas. Under kind 12 or 7 the same cell
            ' sets ModifTarifas, and under kinds 1, 3, 5, 9 and 19 it sets Menus.
            AccessRights.CurrentUser.DepArt_ModMasivaOfertas = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 10)
            AccessRights.CurrentUser.DepArt_Packs = _firstListStates(x, 11)
            AccessRights.CurrentUser.DepArt_ModManualOfertas = _firstListStates(x, 12)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 13)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 14)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_Almacenes_Virtuales = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_ModifOfertasTda = _firstListStates(x, 18)
            ' Column 19 is the last one kind 2 reads, so a 20-column grid is enough here. The same
            ' grid applied under kind 12 writes all rights up to column 19, ModifOfertasTda
            ' included, then throws on column 20 before ModifPrecioUNArticulo is set.
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 19)
        End If

        ' Kind 12 is kind 2's map with ModifTarifas inserted at column 7. Columns 0 to 6 match
        ' kind 2, and every later right is one column further on. For example, ModMasivaOfertas is
        ' 7 in kind 2 and 8 here, giving 21 columns instead of 20.
        If _profileKind = 12 Then
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 6)
            ' ModifTarifas is written only by kinds 7, 8, 12 and 19. In kinds 7, 12 and 19 it
            ' comes directly before ModMasivaOfertas. Kind 8 instead reads it at 14, after its
            ' three Gestion_ rights and seven columns after ModMasivaOfertas at 7.
            AccessRights.CurrentUser.DepArt_ModifTarifas = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_ModMasivaOfertas = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 10)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 11)
            AccessRights.CurrentUser.DepArt_Packs = _firstListStates(x, 12)
            AccessRights.CurrentUser.DepArt_ModManualOfertas = _firstListStates(x, 13)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 14)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_Almacenes_Virtuales = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 18)
            AccessRights.CurrentUser.DepArt_ModifOfertasTda = _firstListStates(x, 19)
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 20)
        End If

        ' Compared with kinds 1, 3 and 5, this map drops ArticulosCartaElectronica and adds
        ' ModMasivaOfertas at 13, ModManualOfertas at 20 and ModifOfertasTda at 28. Columns 20 to
        ' 23 of those kinds therefore move up by one here. Alergias moves from 24 to 29. The map
        ' uses 31 columns, 0 to 30.
        If _profileKind = 9 Then
            ' Compared with the 29-column layout of kinds 1, 3 and 5, only columns 13, 20 to 24
            ' and 28 feed different rights. Columns 0 to 12, 14 to 19 and 25 to 27 carry the same
            ' rights, and columns 29 and 30 exist only here.
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Comentarios = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_GruposComentarios = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_PerfilComentarios = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_GruposMenu = _firstListStates(x, 6)
            AccessRights.CurrentUser.DepArt_Menus = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_FastFood = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 10)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 11)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 12)
            AccessRights.CurrentUser.DepArt_ModMasivaOfertas = _firstListStates(x, 13)
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 14)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_Sugerencias = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_AvisosCocina = _firstListStates(x, 18)
            AccessRights.CurrentUser.DepArt_Packs = _firstListStates(x, 19)
            AccessRights.CurrentUser.DepArt_ModManualOfertas = _firstListStates(x, 20)
            AccessRights.CurrentUser.DepArt_PerfilSuplementos = _firstListStates(x, 21)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 22)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 23)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 24)
            AccessRights.CurrentUser.DepArt_Almacenes_Virtuales = _firstListStates(x, 25)
            AccessRights.CurrentUser.DepArt_Perfil_FastFoods = _firstListStates(x, 26)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 27)
            ' Column 28 holds ModifOfertasTda here but ModifPrecioUNArticulo in kinds 1, 3 and 5.
            ' A 29-column grid laid out for kind 1 but applied under kind 9 would therefore set
            ' ModifOfertasTda from that last column. It would then throw on column 29 before
            ' Alergias and ModifPrecioUNArticulo are written.
            AccessRights.CurrentUser.DepArt_ModifOfertasTda = _firstListStates(x, 28)
            AccessRights.CurrentUser.DepArt_Alergias = _firstListStates(x, 29)
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 30)
        End If

        ' Kind 19 is kind 9's map with ModifTarifas inserted at column 13. Columns 0 to 12 match
        ' kind 9, and every later right is one column further on. For example, ModMasivaOfertas is
        ' 13 in kind 9 and 14 here, giving 32 columns instead of 31.
        If _profileKind = 19 Then
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Comentarios = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_GruposComentarios = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_PerfilComentarios = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_GruposMenu = _firstListStates(x, 6)
            AccessRights.CurrentUser.DepArt_Menus = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_FastFood = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 10)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 11)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 12)
            ' Column 13 is where the layouts split. With x = 0, the cell _firstListStates(0, 13)
            ' sets ModifTarifas under kind 19, ModMasivaOfertas under kind 9 and
            ' ArticulosCartaElectronica under kinds 1, 3 and 5.
            AccessRights.CurrentUser.DepArt_ModifTarifas = _firstListStates(x, 13)
            AccessRights.CurrentUser.DepArt_ModMasivaOfertas = _firstListStates(x, 14)
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_Sugerencias = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 18)
            AccessRights.CurrentUser.DepArt_AvisosCocina = _firstListStates(x, 19)
            AccessRights.CurrentUser.DepArt_Packs = _firstListStates(x, 20)
            ' ModManualOfertas sits at a different column in every layout that writes it: 12 for
            ' kind 2, 13 for kind 12, 14 for kind 7, 18 for kind 8, 20 for kind 9 and 21 here.
            ' Kinds 1, 3, 5 and 6 leave it unchanged.
            AccessRights.CurrentUser.DepArt_ModManualOfertas = _firstListStates(x, 21)
            AccessRights.CurrentUser.DepArt_PerfilSuplementos = _firstListStates(x, 22)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 23)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 24)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 25)
            AccessRights.CurrentUser.DepArt_Almacenes_Virtuales = _firstListStates(x, 26)
            AccessRights.CurrentUser.DepArt_Perfil_FastFoods = _firstListStates(x, 27)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 28)
            AccessRights.CurrentUser.DepArt_ModifOfertasTda = _firstListStates(x, 29)
            ' Alergias is written only by kinds 1, 3, 5, 9 and 19; each of the other five kinds
            ' leaves it at its previous value.
            AccessRights.CurrentUser.DepArt_Alergias = _firstListStates(x, 30)
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 31)
        End If

        ' Same 29-column map as kinds 1 and 3.
        If _profileKind = 5 Then
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Comentarios = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_GruposComentarios = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_PerfilComentarios = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_GruposMenu = _firstListStates(x, 6)
            AccessRights.CurrentUser.DepArt_Menus = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_FastFood = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 10)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 11)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 12)
            AccessRights.CurrentUser.DepArt_ArticulosCartaElectronica = _firstListStates(x, 13)
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 14)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_Sugerencias = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_AvisosCocina = _firstListStates(x, 18)
            AccessRights.CurrentUser.DepArt_Packs = _firstListStates(x, 19)
            AccessRights.CurrentUser.DepArt_PerfilSuplementos = _firstListStates(x, 20)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 21)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 22)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 23)
            AccessRights.CurrentUser.DepArt_Alergias = _firstListStates(x, 24)
            AccessRights.CurrentUser.DepArt_Almacenes_Virtuales = _firstListStates(x, 25)
            AccessRights.CurrentUser.DepArt_Perfil_FastFoods = _firstListStates(x, 26)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 27)
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 28)
        End If

        ' Kind 7 uses 21 columns, 0 to 20. It is the only map that writes Bonos and Tratamientos,
        ' at columns 9 and 10. Every right after them is shifted by two compared with kind 12's
        ' map. For example, ConfigPreciosProg is 9 there and 11 here.
        If _profileKind = 7 Then
            ' Columns 0 to 8 match kind 12 exactly, with ModifTarifas at 7 and ModMasivaOfertas at
            ' 8. The layouts split at column 9, where kind 12 has ConfigPreciosProg and this kind
            ' has Bonos.
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 6)
            AccessRights.CurrentUser.DepArt_ModifTarifas = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_ModMasivaOfertas = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_Bonos = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_Tratamientos = _firstListStates(x, 10)
            ' Compared with kind 12, the offset here is two for just three rights:
            ' ConfigPreciosProg, ComentAbonosAnulaciones and ArticulosIdiomas read columns 11, 12
            ' and 13 instead of 9, 10 and 11.
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 11)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 12)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 13)
            ' Kind 7 writes no Packs, so ModManualOfertas is only one column past kind 12's (14
            ' against 13). With no Almacenes_Virtuales either, ModifGraficos, ModifOfertasTda and
            ' ModifPrecioUNArticulo land on 18, 19 and 20, the same columns as in kind 12. A grid
            ' sized for kind 12 is therefore wide enough for kind 7.
            AccessRights.CurrentUser.DepArt_ModManualOfertas = _firstListStates(x, 14)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 18)
            AccessRights.CurrentUser.DepArt_ModifOfertasTda = _firstListStates(x, 19)
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 20)
        End If

        ' Kind 8 uses 24 columns, 0 to 23. It is the only map that writes Temporadas,
        ' DefinicionPlantillas and ActivarRebajas (columns 8 to 10). It is also the only one that
        ' writes rights outside the DepArt_ group: Gestion_Marcas, Gestion_Tarifas and
        ' Gestion_TiposArticulos (columns 11 to 13). For this profile, applying a row therefore
        ' also changes those management rights.
        If _profileKind = 8 Then
            ' Columns 0 to 7 match kind 2 exactly, ending with ModMasivaOfertas at 7. Columns 8 to
            ' 14 hold rights that kind 2 never writes.
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_PerfilDepArt = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 4)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 6)
            AccessRights.CurrentUser.DepArt_ModMasivaOfertas = _firstListStates(x, 7)
            AccessRights.CurrentUser.DepArt_Temporadas = _firstListStates(x, 8)
            AccessRights.CurrentUser.DepArt_DefinicionPlantillas = _firstListStates(x, 9)
            AccessRights.CurrentUser.DepArt_ActivarRebajas = _firstListStates(x, 10)
            AccessRights.CurrentUser.Gestion_Marcas = _firstListStates(x, 11)
            AccessRights.CurrentUser.Gestion_Tarifas = _firstListStates(x, 12)
            AccessRights.CurrentUser.Gestion_TiposArticulos = _firstListStates(x, 13)
            AccessRights.CurrentUser.DepArt_ModifTarifas = _firstListStates(x, 14)
            ' From ConfigPreciosProg on, kind 8 follows kind 2's order but omits Packs,
            ' Almacenes_Virtuales and ModifOfertasTda, so the offset from kind 2 shrinks as it
            ' goes. ConfigPreciosProg is 8 there and 15 here, ModManualOfertas 12 and 18, and
            ' ModifGraficos 17 and 22.
            AccessRights.CurrentUser.DepArt_ConfigPreciosProg = _firstListStates(x, 15)
            AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones = _firstListStates(x, 16)
            AccessRights.CurrentUser.DepArt_ArticulosIdiomas = _firstListStates(x, 17)
            AccessRights.CurrentUser.DepArt_ModManualOfertas = _firstListStates(x, 18)
            AccessRights.CurrentUser.DepArt_EntradaRapidaPlus = _firstListStates(x, 19)
            AccessRights.CurrentUser.DepArt_ModifPreciosPlus = _firstListStates(x, 20)
            AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt = _firstListStates(x, 21)
            AccessRights.CurrentUser.DepArt_ModifGraficos = _firstListStates(x, 22)
            ' Kind 8 reads up to column 23, so the grid needs at least 24 columns.
            ' ModifOfertasTda, which kinds 2, 7, 9, 12 and 19 write, is left unchanged by this
            ' kind.
            AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo = _firstListStates(x, 23)
        End If

        ' Kind 6 is the smallest map, 8 columns from 0 to 7. It skips PerfilDepArt and
        ' Modif_Masiva_PerfilesPlus, so MaxiPantallas, Modif_Masiva_Plus and PerfilPlusGrafico
        ' land on 5, 6 and 7. It does not write ModifPrecioUNArticulo, which every other profile
        ' maps to its last column, so that right keeps its previous value here.
        If _profileKind = 6 Then
            ' Columns 0 to 4, Departamentos through Articulos, carry the same rights as in kinds
            ' 1, 3, 5, 9 and 19; the layouts split at column 5.
            AccessRights.CurrentUser.DepArt_Departamentos = _firstListStates(x, 0)
            AccessRights.CurrentUser.DepArt_Comentarios = _firstListStates(x, 1)
            AccessRights.CurrentUser.DepArt_GruposComentarios = _firstListStates(x, 2)
            AccessRights.CurrentUser.DepArt_PerfilComentarios = _firstListStates(x, 3)
            AccessRights.CurrentUser.DepArt_Articulos = _firstListStates(x, 4)
            ' Kinds 1, 3, 5, 9 and 19 read PerfilDepArt from column 5. So with x = 2, the cell
            ' _firstListStates(2, 5) sets MaxiPantallas here but PerfilDepArt under those kinds,
            ' and PerfilDepArt itself stays unchanged under kind 6.
            AccessRights.CurrentUser.DepArt_MaxiPantallas = _firstListStates(x, 5)
            AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus = _firstListStates(x, 6)
            ' Column 7 is the last one read, so an 8-column grid is enough. A wider grid, such as
            ' one sized for kind 19, is also accepted, and its columns from 8 on are not read.
            ' Every right outside these eight keeps its previous value.
            AccessRights.CurrentUser.DepArt_PerfilPlusGrafico = _firstListStates(x, 7)
        End If

    End Sub

End Class
