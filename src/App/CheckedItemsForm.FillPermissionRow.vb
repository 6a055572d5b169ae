Imports CapaDatos
Imports CapaRecursos.Recursos
Imports FormsBasicos
Imports Newtonsoft.Json

Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies the current user's rights into row x of _firstListStates. Each value is read from
    ''' AccessRights.CurrentUser when this runs, so a later change to those rights does not show in the
    ''' row until the method is called again. x must be a valid first index of the array. Only the
    ''' columns of the matching layout are written, and columns past it keep whatever they held
    ''' before. For example, kind 6 writes columns 0 to 7 and leaves 8 onward as they were.
    ''' </summary>
    Private Sub FillPermissionRow(ByVal x As Integer)

        ' The same right lands at a different column depending on the kind. DepArt_Articulos is
        ' column 4 here but column 1 for kind 2, so each column number must match the order in
        ' which the list for that kind is built. The blocks are separate If statements, but
        ' _profileKind holds one value, so at most one of them runs.
        If _profileKind = 1 Then
            ' Departamentos at column 0 is the only right with the same column under every kind.
            ' Columns 0 to 4 are shared with kinds 3, 5, 9, 19 and 6, while kinds 2, 12, 7 and 8
            ' skip the three comment rights. When _profileKind matches none of the tested values,
            ' nothing is written and row x stays as it was. An x outside the first dimension
            ' throws at the first assignment, before any column changes.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Comentarios
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_GruposComentarios
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_PerfilComentarios
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_GruposMenu
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_Menus
            ' FastFood at 8 and Perfil_FastFoods at 26 are written only under kinds 1, 3, 5, 9 and
            ' 19. The other five kinds have no column for either.
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_FastFood
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 11) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 12) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            ' ArticulosCartaElectronica is written only under kinds 1, 3 and 5, each time at 13.
            ' Kinds 9 and 19 have no such column and hold other rights at 13.
            _firstListStates(x, 13) = AccessRights.CurrentUser.DepArt_ArticulosCartaElectronica
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_Sugerencias
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_AvisosCocina
            ' Packs is 19 here and under kinds 3, 5 and 9. It is 11 under kind 2, 12 under kind 12
            ' and 20 under kind 19. Kinds 7, 8 and 6 have no Packs column.
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_Packs
            _firstListStates(x, 20) = AccessRights.CurrentUser.DepArt_PerfilSuplementos
            _firstListStates(x, 21) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 22) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 23) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            ' Alergias is 24 here, 29 under kind 9 and 30 under kind 19. Kinds 2, 12, 7, 8 and 6
            ' have no Alergias column, so a lookup of it by column needs the kind as well.
            _firstListStates(x, 24) = AccessRights.CurrentUser.DepArt_Alergias
            _firstListStates(x, 25) = AccessRights.CurrentUser.DepArt_Almacenes_Virtuales
            _firstListStates(x, 26) = AccessRights.CurrentUser.DepArt_Perfil_FastFoods
            _firstListStates(x, 27) = AccessRights.CurrentUser.DepArt_ModifGraficos
            ' ModifPrecioUNArticulo closes the layout at 28 here. Under kinds 2, 12, 9, 19, 7 and
            ' 8 it is also the last column, at 19, 20, 30, 31, 20 and 23. For every kind except 6,
            ' the number of columns written is therefore its index plus one; for kind 8 that is 23
            ' + 1 = 24.
            _firstListStates(x, 28) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If

        ' Same 29-column layout as kind 1. Editing this block without also editing the kind 1 and
        ' kind 5 blocks makes the three differ.
        If _profileKind = 3 Then
            ' Kind 3 matches kind 1 only in this array. In _checkedItems kind 3 adds five columns
            ' of its own, while kind 9 matches kind 1 there but not here. Kinds grouped together
            ' in one method cannot be assumed to group the same way in the other.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Comentarios
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_GruposComentarios
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_PerfilComentarios
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_GruposMenu
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_Menus
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_FastFood
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 11) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 12) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            _firstListStates(x, 13) = AccessRights.CurrentUser.DepArt_ArticulosCartaElectronica
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_Sugerencias
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_AvisosCocina
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_Packs
            _firstListStates(x, 20) = AccessRights.CurrentUser.DepArt_PerfilSuplementos
            _firstListStates(x, 21) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 22) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 23) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            _firstListStates(x, 24) = AccessRights.CurrentUser.DepArt_Alergias
            _firstListStates(x, 25) = AccessRights.CurrentUser.DepArt_Almacenes_Virtuales
            _firstListStates(x, 26) = AccessRights.CurrentUser.DepArt_Perfil_FastFoods
            _firstListStates(x, 27) = AccessRights.CurrentUser.DepArt_ModifGraficos
            _firstListStates(x, 28) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If

        ' This layout has 20 columns, from 0 to 19. It has no comment, menu or fast-food rights,
        ' and the offer rights sit at 7, 12 and 18.
        If _profileKind = 2 Then
            ' Kinds 2, 12, 7 and 8 share columns 0 to 6, from Departamentos through
            ' PerfilPlusGrafico, and part ways at 7. Kinds 2 and 8 put ModMasivaOfertas there, and
            ' kinds 12 and 7 put ModifTarifas there.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_ModMasivaOfertas
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            _firstListStates(x, 11) = AccessRights.CurrentUser.DepArt_Packs
            ' ModManualOfertas has no column under kinds 1, 3, 5 and 6. It is 12 here, 13 under
            ' kind 12, 20 under kind 9, 21 under kind 19, 14 under kind 7 and 18 under kind 8.
            _firstListStates(x, 12) = AccessRights.CurrentUser.DepArt_ModManualOfertas
            _firstListStates(x, 13) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_Almacenes_Virtuales
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_ModifGraficos
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_ModifOfertasTda
            ' With 20 entries, the array's second dimension must reach at least 19. This kind
            ' never touches columns 20 onward, so values an earlier fill under a wider kind left
            ' there stay in the row.
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If

        ' This is kind 2's layout with DepArt_ModifTarifas inserted at column 7, so every right
        ' after it moves one column on, giving 21 columns from 0 to 20.
        If _profileKind = 12 Then
            ' Under this kind, ModMasivaOfertas moves from 7 to 8, Packs from 11 to 12 and
            ' ModifPrecioUNArticulo from 19 to 20 compared with kind 2, while columns 0 to 6 stay
            ' put.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_ModifTarifas
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_ModMasivaOfertas
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 11) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            _firstListStates(x, 12) = AccessRights.CurrentUser.DepArt_Packs
            _firstListStates(x, 13) = AccessRights.CurrentUser.DepArt_ModManualOfertas
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_Almacenes_Virtuales
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_ModifGraficos
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_ModifOfertasTda
            _firstListStates(x, 20) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If

        ' This layout has 31 columns, from 0 to 30. Compared with kind 1, DepArt_ModMasivaOfertas
        ' takes column 13 where kind 1 has DepArt_ArticulosCartaElectronica. The extra offer
        ' rights at 20 and 28 push DepArt_Alergias down to 29.
        If _profileKind = 9 Then
            ' Columns 0 to 12 and 14 to 19 match kind 1. Column 13 and everything from 20 on
            ' differ.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Comentarios
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_GruposComentarios
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_PerfilComentarios
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_GruposMenu
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_Menus
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_FastFood
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 11) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 12) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            _firstListStates(x, 13) = AccessRights.CurrentUser.DepArt_ModMasivaOfertas
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_Sugerencias
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_AvisosCocina
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_Packs
            ' ModManualOfertas at 20 moves PerfilSuplementos, EntradaRapidaPlus, ModifPreciosPlus
            ' and EntradaRapidaCodAlt one column on from kind 1, from 20 to 23 there to 21 to 24
            ' here. Alergias also leaves 24 for 29, so Almacenes_Virtuales, Perfil_FastFoods and
            ' ModifGraficos fall back to 25, 26 and 27, the same columns as under kind 1.
            _firstListStates(x, 20) = AccessRights.CurrentUser.DepArt_ModManualOfertas
            _firstListStates(x, 21) = AccessRights.CurrentUser.DepArt_PerfilSuplementos
            _firstListStates(x, 22) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 23) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 24) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            _firstListStates(x, 25) = AccessRights.CurrentUser.DepArt_Almacenes_Virtuales
            _firstListStates(x, 26) = AccessRights.CurrentUser.DepArt_Perfil_FastFoods
            _firstListStates(x, 27) = AccessRights.CurrentUser.DepArt_ModifGraficos
            ' ModifOfertasTda at 28 takes the column where kinds 1, 3 and 5 keep
            ' ModifPrecioUNArticulo.
            _firstListStates(x, 28) = AccessRights.CurrentUser.DepArt_ModifOfertasTda
            _firstListStates(x, 29) = AccessRights.CurrentUser.DepArt_Alergias
            _firstListStates(x, 30) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If

        ' This is the widest layout, with 32 columns from 0 to 31. It is kind 9's layout with
        ' DepArt_ModifTarifas inserted at column 13, so every later right sits one column further
        ' on, and DepArt_ModifPrecioUNArticulo ends at 31.
        If _profileKind = 19 Then
            ' To map a kind 9 column c to kind 19, keep c when c is 12 or less and use c + 1 when
            ' c is 13 or more. For example, ModMasivaOfertas goes from 13 to 14 and Alergias from
            ' 29 to 30.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Comentarios
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_GruposComentarios
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_PerfilComentarios
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_GruposMenu
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_Menus
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_FastFood
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 11) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 12) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            _firstListStates(x, 13) = AccessRights.CurrentUser.DepArt_ModifTarifas
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_ModMasivaOfertas
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_Sugerencias
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_AvisosCocina
            _firstListStates(x, 20) = AccessRights.CurrentUser.DepArt_Packs
            _firstListStates(x, 21) = AccessRights.CurrentUser.DepArt_ModManualOfertas
            _firstListStates(x, 22) = AccessRights.CurrentUser.DepArt_PerfilSuplementos
            _firstListStates(x, 23) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 24) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 25) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            _firstListStates(x, 26) = AccessRights.CurrentUser.DepArt_Almacenes_Virtuales
            _firstListStates(x, 27) = AccessRights.CurrentUser.DepArt_Perfil_FastFoods
            _firstListStates(x, 28) = AccessRights.CurrentUser.DepArt_ModifGraficos
            _firstListStates(x, 29) = AccessRights.CurrentUser.DepArt_ModifOfertasTda
            _firstListStates(x, 30) = AccessRights.CurrentUser.DepArt_Alergias
            ' Writing column 31 needs the array's second dimension to reach at least 31. If it
            ' stops short, this line throws IndexOutOfRangeException after columns 0 to 30 of row
            ' x have already been overwritten.
            _firstListStates(x, 31) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If


        ' Same 29-column layout as kinds 1 and 3.
        If _profileKind = 5 Then
            ' Kind 5 writes no right here that kinds 1 and 3 lack, although in _checkedItems it
            ' has two columns, RelacionesPublicas and ConfigGuardarropa, that no other kind has.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Comentarios
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_GruposComentarios
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_PerfilComentarios
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_GruposMenu
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_Menus
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_FastFood
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 11) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 12) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            _firstListStates(x, 13) = AccessRights.CurrentUser.DepArt_ArticulosCartaElectronica
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_Sugerencias
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_AvisosCocina
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_Packs
            _firstListStates(x, 20) = AccessRights.CurrentUser.DepArt_PerfilSuplementos
            _firstListStates(x, 21) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 22) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 23) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            _firstListStates(x, 24) = AccessRights.CurrentUser.DepArt_Alergias
            _firstListStates(x, 25) = AccessRights.CurrentUser.DepArt_Almacenes_Virtuales
            _firstListStates(x, 26) = AccessRights.CurrentUser.DepArt_Perfil_FastFoods
            _firstListStates(x, 27) = AccessRights.CurrentUser.DepArt_ModifGraficos
            _firstListStates(x, 28) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If

        ' This layout has 21 columns, from 0 to 20. It is the only one with DepArt_Bonos and
        ' DepArt_Tratamientos, at 9 and 10. It has no DepArt_Packs and no
        ' DepArt_Almacenes_Virtuales.
        If _profileKind = 7 Then
            ' Kind 7 matches kind 12 for columns 0 to 8, including ModifTarifas at 7 and
            ' ModMasivaOfertas at 8. It then inserts Bonos and Tratamientos, so ConfigPreciosProg
            ' is 11 here against 9 under kind 12.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_ModifTarifas
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_ModMasivaOfertas
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_Bonos
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_Tratamientos
            _firstListStates(x, 11) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 12) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 13) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            ' The two inserted rights are offset by the missing Packs and Almacenes_Virtuales, so
            ' the row still ends at 20, the same length as kind 12. The rights in between sit at
            ' other columns, though: ModManualOfertas is 14 here and 13 under kind 12.
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_ModManualOfertas
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_ModifGraficos
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_ModifOfertasTda
            _firstListStates(x, 20) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If

        ' This layout has 24 columns, from 0 to 23. The season, template and sale rights sit at 8
        ' to 10, ahead of the Gestion_ rights.
        If _profileKind = 8 Then
            ' Columns 0 to 7 match kind 2 entry for entry, ending with ModMasivaOfertas at 7.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_PerfilDepArt
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_Modif_Masiva_PerfilesPlus
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_ModMasivaOfertas
            ' Temporadas, DefinicionPlantillas and ActivarRebajas are written only under kind 8.
            _firstListStates(x, 8) = AccessRights.CurrentUser.DepArt_Temporadas
            _firstListStates(x, 9) = AccessRights.CurrentUser.DepArt_DefinicionPlantillas
            _firstListStates(x, 10) = AccessRights.CurrentUser.DepArt_ActivarRebajas
            ' Columns 11 to 13 take Gestion_ rights instead of DepArt_ ones. This is the only
            ' layout that mixes the two groups.
            _firstListStates(x, 11) = AccessRights.CurrentUser.Gestion_Marcas
            _firstListStates(x, 12) = AccessRights.CurrentUser.Gestion_Tarifas
            _firstListStates(x, 13) = AccessRights.CurrentUser.Gestion_TiposArticulos
            ' ModifTarifas comes at 14 here, after the Gestion_ rights. Kinds 12 and 7 put it at
            ' 7, and kind 19 puts it at 13.
            _firstListStates(x, 14) = AccessRights.CurrentUser.DepArt_ModifTarifas
            _firstListStates(x, 15) = AccessRights.CurrentUser.DepArt_ConfigPreciosProg
            _firstListStates(x, 16) = AccessRights.CurrentUser.DepArt_ComentAbonosAnulaciones
            _firstListStates(x, 17) = AccessRights.CurrentUser.DepArt_ArticulosIdiomas
            _firstListStates(x, 18) = AccessRights.CurrentUser.DepArt_ModManualOfertas
            _firstListStates(x, 19) = AccessRights.CurrentUser.DepArt_EntradaRapidaPlus
            _firstListStates(x, 20) = AccessRights.CurrentUser.DepArt_ModifPreciosPlus
            _firstListStates(x, 21) = AccessRights.CurrentUser.DepArt_EntradaRapidaCodAlt
            _firstListStates(x, 22) = AccessRights.CurrentUser.DepArt_ModifGraficos
            ' Kind 8 has no Packs, Almacenes_Virtuales or ModifOfertasTda column, so
            ' ModifPrecioUNArticulo follows ModifGraficos directly.
            _firstListStates(x, 23) = AccessRights.CurrentUser.DepArt_ModifPrecioUNArticulo
        End If

        ' This is the shortest layout, with 8 columns from 0 to 7. It has no DepArt_PerfilDepArt,
        ' and unlike every other kind it does not end with DepArt_ModifPrecioUNArticulo. Columns 8
        ' onward of the row are not touched here.
        If _profileKind = 6 Then
            ' Columns 0 to 4 match kinds 1, 3, 5, 9 and 19. From 5 on, MaxiPantallas,
            ' Modif_Masiva_Plus and PerfilPlusGrafico fill 5 to 7, where kind 1 has PerfilDepArt,
            ' GruposMenu and Menus.
            _firstListStates(x, 0) = AccessRights.CurrentUser.DepArt_Departamentos
            _firstListStates(x, 1) = AccessRights.CurrentUser.DepArt_Comentarios
            _firstListStates(x, 2) = AccessRights.CurrentUser.DepArt_GruposComentarios
            _firstListStates(x, 3) = AccessRights.CurrentUser.DepArt_PerfilComentarios
            _firstListStates(x, 4) = AccessRights.CurrentUser.DepArt_Articulos
            _firstListStates(x, 5) = AccessRights.CurrentUser.DepArt_MaxiPantallas
            ' Every other kind writes Modif_Masiva_PerfilesPlus just before PerfilPlusGrafico.
            ' This kind leaves it out, so PerfilPlusGrafico follows Modif_Masiva_Plus directly.
            _firstListStates(x, 6) = AccessRights.CurrentUser.DepArt_Modif_Masiva_Plus
            _firstListStates(x, 7) = AccessRights.CurrentUser.DepArt_PerfilPlusGrafico
        End If

    End Sub

End Class
