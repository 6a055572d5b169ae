Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Fills row x of _checkStates with the permission list for the current _profileKind, one
    ''' permission per column, starting at column 0. A permission's column is its position in the
    ''' list, so the same permission lands in different columns for different profiles. For example,
    ''' Gestion_EnviosPDF is column 29 for profiles 1, 2, 3, 5, 7, 9 and 19, column 27 for profile 8
    ''' and column 31 for profile 12. Only profiles 1, 2, 3, 5, 7, 8, 9, 12 and 19 write anything.
    ''' For any other _profileKind, row x keeps whatever it held before the call. Cells past the end
    ''' of the chosen list are not cleared here either. An x outside the first dimension of
    ''' _checkStates throws IndexOutOfRangeException on the first assignment.
    ''' </summary>
    Private Sub LoadStockItems(ByVal x As Integer)
        ' Each profile has its own If rather than an ElseIf chain. Every test compares the same
        ' field against a different constant, and nothing inside a block changes _profileKind, so
        ' at most one block runs per call. Profile 1 holds the full 38-entry list in columns 0 to
        ' 37. Profiles 2, 3, 5, 7, 9 and 19 repeat it entry for entry.
        If _profileKind = 1 Then
            ' Columns 0 to 7 hold the same eight permissions, Stock_Proveedores through
            ' Stock_Regularizacion, in all nine profiles, profiles 8 and 12 included. Code that
            ' reads only these columns gets the same permission at the same index whichever
            ' profile filled the row. From column 8 on, what a column means depends on which
            ' profile block wrote it.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            ' Every right-hand side is read through AccessRights.CurrentUser, and none of them
            ' uses x. The values written therefore depend only on the current user and on
            ' _profileKind. Two calls with different x and the same _profileKind put identical
            ' values into both rows.
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            ' Column 8 is the first column whose meaning differs between profiles. Here and in
            ' profiles 2, 3, 5, 7, 9, 12 and 19 it holds Stock_Fabricacion. Profile 8 has no
            ' Stock_Fabricacion entry, so it writes a different permission into column 8.
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_Fabricacion
            ' Stock_ResumenVentas is column 9 in this list and column 8 in profile 8. Column 9 of
            ' a profile-8 row holds Stock_TraspasoVentas, which this list places at column 10, so
            ' the same index names a different permission in the two lists.
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_ResumenVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_BorradorTotal
            ' Stock_Regenerador is column 16 here and in profile 12, and column 15 in profile 8.
            ' That is one lower because of the single entry profile 8 drops before this point.
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Regenerador
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            ' Stock_Entrada_Inicial is column 19 here and column 18 in profile 8. Profile 12 keeps
            ' it at 19, because its two extra entries only start after column 28.
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Comprobacion
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Inventario
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_PrePedidos
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_VisorRapports
            ' Stock_PedidosCentral is column 26 here and in profile 12. Profile 8 has no entry for
            ' it, so no column of a profile-8 row carries this permission, and column 26 there
            ' holds something else.
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_PedidosCentral
            _checkStates(x, 27) = AccessRights.CurrentUser.Stock_Trazabilidad
            ' Stock_Etiquetas at column 28 is the last column whose meaning profile 12 shares with
            ' this list. Code that indexes column 29 or higher must know whether the row was
            ' filled for profile 12, because that profile puts its two serial-number entries in
            ' columns 29 and 30.
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_Etiquetas
            ' Gestion_EnviosPDF is the only entry without a Stock prefix, yet every profile places
            ' it in this row. It follows Stock_Etiquetas, or follows the two serial-number entries
            ' in profile 12.
            _checkStates(x, 29) = AccessRights.CurrentUser.Gestion_EnviosPDF
            ' One permission can sit in three different columns depending on the profile.
            ' Stock_ConsultaStockOnLine is column 30 here, 30 − 2 = 28 in profile 8 and 30 + 2 =
            ' 32 in profile 12.
            _checkStates(x, 30) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 31) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            ' Column 32 names three different permissions across the profiles. It is
            ' Stock_ModifMasivaStockMinMax here, Stock_ActPreciosAlbaranes in profile 8 and
            ' Stock_ConsultaStockOnLine in profile 12.
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            ' Stock_PlantillaPedCentral at column 34 is the third entry profile 8 leaves out. In a
            ' profile-8 row, column 34 is that profile's final cell and holds
            ' Stock_PagoFacturasCompra. Profile 12 places Stock_PlantillaPedCentral at 34 + 2 =
            ' 36.
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_PlantillaPedCentral
            _checkStates(x, 35) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            ' Stock_InactivadorArticulos shows the spread at its widest. It is column 36 here, 36
            ' − 3 = 33 in profile 8, which has three fewer entries before it, and 36 + 2 = 38 in
            ' profile 12, which has two more.
            _checkStates(x, 36) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 37 is the last one written for this profile, so the second dimension of
            ' _checkStates needs at least 38 entries here.
            _checkStates(x, 37) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
        ' Same 38 entries in the same columns as profile 1. The lists are written out separately,
        ' so an entry added or removed in one profile shifts only that profile's columns and
        ' leaves the others unchanged.
        If _profileKind = 2 Then
            ' This test, like the other eight, is evaluated on every call even after an earlier
            ' block has run, so each call makes nine comparisons of _profileKind. A value such as
            ' 4 or 6 fails all nine, and the method returns with row x unchanged.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_Fabricacion
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_ResumenVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_BorradorTotal
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Regenerador
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Comprobacion
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Inventario
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_PrePedidos
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_VisorRapports
            ' Column 26 here is Stock_PedidosCentral, but a row last filled for profile 8 holds
            ' Stock_Etiquetas at 26. When a row is refilled under a different profile, each column
            ' takes the new profile's meaning only if that profile writes it.
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_PedidosCentral
            _checkStates(x, 27) = AccessRights.CurrentUser.Stock_Trazabilidad
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_Etiquetas
            _checkStates(x, 29) = AccessRights.CurrentUser.Gestion_EnviosPDF
            _checkStates(x, 30) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 31) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_PlantillaPedCentral
            _checkStates(x, 35) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            _checkStates(x, 36) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 37 is the last cell profile 2 writes. Suppose row x was earlier filled for
            ' profile 12. Its columns 38 and 39 still hold the Stock_InactivadorArticulos and
            ' Stock_PagoFacturasCompra values from that call, because this block never touches
            ' them.
            _checkStates(x, 37) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
        ' Same 38 entries in the same columns as profile 1.
        If _profileKind = 3 Then
            ' In the other direction, suppose row x was last filled for profile 8. This block
            ' overwrites all 35 of that profile's cells and also writes columns 35 to 37, so no
            ' profile-8 value is left anywhere in columns 0 to 37.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_Fabricacion
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_ResumenVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_BorradorTotal
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Regenerador
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Comprobacion
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Inventario
            ' Stock_Entrada is column 22 here, column 21 in profile 8 and column 22 again in
            ' profile 12. Only profile 8 shifts entries in this part of the list.
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_PrePedidos
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_VisorRapports
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_PedidosCentral
            _checkStates(x, 27) = AccessRights.CurrentUser.Stock_Trazabilidad
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_Etiquetas
            _checkStates(x, 29) = AccessRights.CurrentUser.Gestion_EnviosPDF
            _checkStates(x, 30) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 31) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_PlantillaPedCentral
            _checkStates(x, 35) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            _checkStates(x, 36) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 37 is the last cell written for profile 3. Columns 38 and 39, if the array
            ' has them, keep whatever they held before.
            _checkStates(x, 37) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
        ' Same 38 entries in the same columns as profile 1.
        If _profileKind = 5 Then
            ' Each block writes a fixed set of columns, so the number of cells written depends
            ' only on the profile. It is 38 for this one, 35 for profile 8, 40 for profile 12, and
            ' none for a value without a block.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_Fabricacion
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_ResumenVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_BorradorTotal
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Regenerador
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            ' Stock_Entrada_Inicial is column 19 for profile 5, the same index as in profiles 1
            ' and 12.
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Comprobacion
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Inventario
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_PrePedidos
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_VisorRapports
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_PedidosCentral
            _checkStates(x, 27) = AccessRights.CurrentUser.Stock_Trazabilidad
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_Etiquetas
            _checkStates(x, 29) = AccessRights.CurrentUser.Gestion_EnviosPDF
            _checkStates(x, 30) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 31) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_PlantillaPedCentral
            _checkStates(x, 35) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            _checkStates(x, 36) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 37 ends profile 5's list with Stock_PagoFacturasCompra, matching profile 1.
            ' Profile 8 ends at 34 and profile 12 at 39.
            _checkStates(x, 37) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
        ' Same 38 entries in the same columns as profile 1.
        If _profileKind = 7 Then
            ' The assignments run top to bottom with no rollback. If reading one of the
            ' AccessRights.CurrentUser members throws, the columns before it in this block are
            ' already written. Row x is then left with the first part of the new list and the rest
            ' of its old contents.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_Fabricacion
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_ResumenVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_BorradorTotal
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Regenerador
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Comprobacion
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Inventario
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_PrePedidos
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_VisorRapports
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_PedidosCentral
            _checkStates(x, 27) = AccessRights.CurrentUser.Stock_Trazabilidad
            ' Stock_Etiquetas at column 28 is followed here by Gestion_EnviosPDF at 29. In profile
            ' 12 the two serial-number entries come in between.
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_Etiquetas
            _checkStates(x, 29) = AccessRights.CurrentUser.Gestion_EnviosPDF
            _checkStates(x, 30) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 31) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_PlantillaPedCentral
            _checkStates(x, 35) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            _checkStates(x, 36) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 37 is the last cell written for profile 7.
            _checkStates(x, 37) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
        ' Profile 8 has 35 entries in columns 0 to 34. It leaves out Stock_Fabricacion,
        ' Stock_PedidosCentral and Stock_PlantillaPedCentral, so 38 − 3 = 35. Each omission pulls
        ' every later entry one more column to the left of where profile 1 puts it.
        If _profileKind = 8 Then
            ' Callers must not read a profile-8 row by profile-1 positions. For example, column 34
            ' here holds Stock_PagoFacturasCompra, while the same index holds
            ' Stock_PlantillaPedCentral in profile 1 and Stock_ModifMasivaStockMinMax in profile
            ' 12.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            ' Stock_Fabricacion is absent from this profile, so from here the entries sit one
            ' column lower than in profile 1. For example, Stock_ResumenVentas is column 8 here
            ' against 9 there.
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_ResumenVentas
            ' Stock_TraspasoVentas is column 9 here against 10 in profile 1. This is the offset of
            ' one that Stock_Fabricacion's absence causes.
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_BorradorTotal
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_Regenerador
            ' Stock_Desactualizar_Ventas is column 16 here against 17 in profile 1. The offset
            ' stays at one through column 24.
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Comprobacion
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Inventario
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_PrePedidos
            ' Stock_VisorRapports at column 24, against 25 in profile 1, is the last entry with an
            ' offset of one.
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_VisorRapports
            ' Stock_PedidosCentral is also absent, so the offset grows to two. Stock_Trazabilidad
            ' is column 25 here against 27 in profile 1, and Stock_Etiquetas is 26 against 28.
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_Trazabilidad
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_Etiquetas
            _checkStates(x, 27) = AccessRights.CurrentUser.Gestion_EnviosPDF
            ' Stock_ConsultaStockOnLine is column 28 here. That is 30 − 2, against column 30 in
            ' profile 1 and 32 in profile 12.
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 29) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            _checkStates(x, 30) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            ' Stock_CopiarStockMinMax is column 31 here against 33 in profile 1. It is the last
            ' entry with an offset of two before the third omission.
            _checkStates(x, 31) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            ' Stock_PlantillaPedCentral is absent too, so the offset reaches three.
            ' Stock_ActPreciosAlbaranes is column 32 here against 35 in profile 1.
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            ' Stock_InactivadorArticulos is column 33 here. That is 36 − 3, against 36 in profile
            ' 1.
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 34 is the last one written for profile 8. Columns 35 and up in row x are left
            ' as they were before the call.
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
        ' Same 38 entries in the same columns as profile 1.
        If _profileKind = 9 Then
            ' This block is identical to profile 1's. For the same user, a row filled here and a
            ' row filled for profile 1 hold equal values in columns 0 to 37.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_Fabricacion
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_ResumenVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_BorradorTotal
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Regenerador
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Comprobacion
            ' Stock_Inventario is column 21 here, column 20 in profile 8 and 21 in profile 12.
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Inventario
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_PrePedidos
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_VisorRapports
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_PedidosCentral
            _checkStates(x, 27) = AccessRights.CurrentUser.Stock_Trazabilidad
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_Etiquetas
            _checkStates(x, 29) = AccessRights.CurrentUser.Gestion_EnviosPDF
            _checkStates(x, 30) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 31) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_PlantillaPedCentral
            _checkStates(x, 35) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            _checkStates(x, 36) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 37 is the last cell written for profile 9.
            _checkStates(x, 37) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
        ' Profile 12 has 40 entries in columns 0 to 39. These are profile 1's 38 plus
        ' Stocks_Fabricacion_NSeries and Stocks_Num_Series, so 38 + 2 = 40.
        If _profileKind = 12 Then
            ' This is the only block that reads Stocks_Fabricacion_NSeries and Stocks_Num_Series.
            ' Under any other _profileKind those two members are never read, and no column of the
            ' row carries them.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            ' Unlike profile 8, this list keeps Stock_Fabricacion at column 8. That is why columns
            ' 0 to 28 can line up exactly with profile 1.
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_Fabricacion
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_ResumenVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_BorradorTotal
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Regenerador
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Comprobacion
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Inventario
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_PrePedidos
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_VisorRapports
            ' Stock_PedidosCentral stays at column 26, the same as profile 1, because no entry has
            ' been inserted yet at this point.
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_PedidosCentral
            _checkStates(x, 27) = AccessRights.CurrentUser.Stock_Trazabilidad
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_Etiquetas
            ' The two Stocks_ entries are inserted directly after Stock_Etiquetas. Columns 0 to 28
            ' therefore match profile 1, and everything from here on sits two columns higher.
            _checkStates(x, 29) = AccessRights.CurrentUser.Stocks_Fabricacion_NSeries
            ' Column 30 holds Stocks_Num_Series only for profile 12. The same index is
            ' Stock_ConsultaStockOnLine in profile 1 and Stock_ModifMasivaStockMinMax in profile
            ' 8.
            _checkStates(x, 30) = AccessRights.CurrentUser.Stocks_Num_Series
            ' Offset of two from profile 1. Gestion_EnviosPDF is column 31 here against 29 there,
            ' and Stock_PagoFacturasCompra ends at 39 instead of 37.
            _checkStates(x, 31) = AccessRights.CurrentUser.Gestion_EnviosPDF
            ' Stock_ConsultaStockOnLine is column 32 here. That is 30 + 2, against column 30 in
            ' profile 1.
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            _checkStates(x, 35) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            ' Stock_PlantillaPedCentral is column 36 here. That is 34 + 2, against column 34 in
            ' profile 1, and profile 8 has no such entry.
            _checkStates(x, 36) = AccessRights.CurrentUser.Stock_PlantillaPedCentral
            _checkStates(x, 37) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            ' Stock_InactivadorArticulos is column 38 here. Only profile 12 writes column 38, so
            ' in a row filled for any other profile that cell keeps its earlier value.
            _checkStates(x, 38) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 39 is the highest any profile writes. The second dimension of _checkStates
            ' must hold at least 40 entries, or this assignment throws IndexOutOfRangeException
            ' when _profileKind is 12.
            _checkStates(x, 39) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
        ' Same 38 entries in the same columns as profile 1.
        If _profileKind = 19 Then
            ' Profile 19 is the highest constant tested. Its list is still a line-for-line copy of
            ' profile 1's 38 entries.
            _checkStates(x, 0) = AccessRights.CurrentUser.Stock_Proveedores
            _checkStates(x, 1) = AccessRights.CurrentUser.Stock_Almacenes
            _checkStates(x, 2) = AccessRights.CurrentUser.Stock_MotivosTraspaso
            _checkStates(x, 3) = AccessRights.CurrentUser.Stock_Familias
            _checkStates(x, 4) = AccessRights.CurrentUser.Stock_SubFamilias
            _checkStates(x, 5) = AccessRights.CurrentUser.Stock_Articulos
            _checkStates(x, 6) = AccessRights.CurrentUser.Stock_TraspasoAlmacen
            _checkStates(x, 7) = AccessRights.CurrentUser.Stock_Regularizacion
            _checkStates(x, 8) = AccessRights.CurrentUser.Stock_Fabricacion
            _checkStates(x, 9) = AccessRights.CurrentUser.Stock_ResumenVentas
            _checkStates(x, 10) = AccessRights.CurrentUser.Stock_TraspasoVentas
            _checkStates(x, 11) = AccessRights.CurrentUser.Stock_Pedidos
            _checkStates(x, 12) = AccessRights.CurrentUser.Stock_Albaranes
            _checkStates(x, 13) = AccessRights.CurrentUser.Stock_Facturas
            _checkStates(x, 14) = AccessRights.CurrentUser.Stock_PlantillaPedidos
            _checkStates(x, 15) = AccessRights.CurrentUser.Stock_BorradorTotal
            _checkStates(x, 16) = AccessRights.CurrentUser.Stock_Regenerador
            _checkStates(x, 17) = AccessRights.CurrentUser.Stock_Desactualizar_Ventas
            _checkStates(x, 18) = AccessRights.CurrentUser.Stock_Tipos_Albaran
            _checkStates(x, 19) = AccessRights.CurrentUser.Stock_Entrada_Inicial
            _checkStates(x, 20) = AccessRights.CurrentUser.Stock_Comprobacion
            _checkStates(x, 21) = AccessRights.CurrentUser.Stock_Inventario
            ' Stock_Entrada is column 22 here, as in profiles 1 and 12.
            _checkStates(x, 22) = AccessRights.CurrentUser.Stock_Entrada
            _checkStates(x, 23) = AccessRights.CurrentUser.Stock_Modif_Precios_Fichero
            _checkStates(x, 24) = AccessRights.CurrentUser.Stock_PrePedidos
            _checkStates(x, 25) = AccessRights.CurrentUser.Stock_VisorRapports
            _checkStates(x, 26) = AccessRights.CurrentUser.Stock_PedidosCentral
            _checkStates(x, 27) = AccessRights.CurrentUser.Stock_Trazabilidad
            _checkStates(x, 28) = AccessRights.CurrentUser.Stock_Etiquetas
            _checkStates(x, 29) = AccessRights.CurrentUser.Gestion_EnviosPDF
            _checkStates(x, 30) = AccessRights.CurrentUser.Stock_ConsultaStockOnLine
            _checkStates(x, 31) = AccessRights.CurrentUser.Stock_VisualizHistComprobacion
            _checkStates(x, 32) = AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax
            _checkStates(x, 33) = AccessRights.CurrentUser.Stock_CopiarStockMinMax
            ' Stock_PlantillaPedCentral is column 34 here, the same as profile 1. Profile 12
            ' places it at 36, and profile 8 leaves it out.
            _checkStates(x, 34) = AccessRights.CurrentUser.Stock_PlantillaPedCentral
            _checkStates(x, 35) = AccessRights.CurrentUser.Stock_ActPreciosAlbaranes
            _checkStates(x, 36) = AccessRights.CurrentUser.Stock_InactivadorArticulos
            ' Column 37 is the last cell written for profile 19. With it, the last possible block
            ' has been tested, so the method returns without checking any further profiles.
            _checkStates(x, 37) = AccessRights.CurrentUser.Stock_PagoFacturasCompra
        End If
    End Sub

End Class
