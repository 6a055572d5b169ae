' Copies one row of the form's check-state grid into the stock permission flags of the user object
' reached through AccessRights.CurrentUser. ApplyPermissionRow picks a column layout by testing
' _profileKind, then assigns each flag from _checkStates(x, column) in a fixed order. Both the
' grid and the user object are shared form-level state. The grid row has to be laid out in the
' same column order as the block that reads it, and each assignment overwrites whatever that user
' object held for that flag. Flags a layout does not name are not cleared; they keep their earlier
' values.
Partial Public Class CheckedItemsForm
    Inherits CapaUtil.FormBaseVisualConPie

    ''' <summary>
    ''' Copies row x of _checkStates into AccessRights.CurrentUser, one column per stock option. Which
    ''' column feeds which flag depends on _profileKind, so each block must follow the column order
    ''' that was used to store the check states for that kind. Kinds 1, 2, 3, 5, 7, 9 and 19 share
    ''' one 38-column layout. Kinds 8 and 12 use their own layouts. For any other kind nothing is
    ''' written and the current rights stay as they were. x must be a valid row, and that row must
    ''' hold at least as many columns as the highest index read for the kind.
    ''' </summary>
    Private Sub ApplyPermissionRow(ByVal x As Integer)

        ' The kind tests are separate If statements, not ElseIf. No block changes _profileKind,
        ' and all the tested values differ, so at most one block runs per call. In this shared
        ' layout Stocks_Fabricacion_NSeries and Stocks_Num_Series are never assigned. For kinds 1,
        ' 2, 3, 5, 7, 9 and 19 those two flags keep whatever value the user object already had, so
        ' code that reads them afterwards sees the older setting.
        If _profileKind = 1 Then
            ' Columns 0 to 8 map one to one onto the first nine flags here. For example, with x =
            ' 2, Stock_Proveedores takes _checkStates(2, 0) and Stock_Fabricacion takes
            ' _checkStates(2, 8). The order of these lines is what ties a grid column to a flag,
            ' so moving a line without moving the stored column silently swaps two permissions.
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)
            AccessRights.CurrentUser.Stock_Fabricacion = _checkStates(x, 8)

            ' Indexes 9 and 10 follow straight on from Stock_Fabricacion at 8. Any layout that
            ' drops Stock_Fabricacion has to shift these down by one, which is what the kind 8
            ' block does.
            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 9)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 10)

            ' Columns 11 to 18 continue without a gap. In this layout a flag's column is simply
            ' its position in the list, counted from zero: Stock_Pedidos is the twelfth flag, so
            ' it reads column 11.
            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 16)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 17)
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 18) 'stock_tipos_albaran

            ' Columns 19 to 22 hold four consecutive flags. Stock_Entrada at 22 is one of the
            ' flags that the kind 12 layout leaves out, which is why that block's indexes diverge
            ' from this one starting here.
            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 20)
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 21)
            AccessRights.CurrentUser.Stock_Entrada = _checkStates(x, 22)

            ' From this line to the end the columns run from 23 to 37 with no gaps, so the row
            ' must have at least 38 entries. If one of these reads throws, the flags already
            ' assigned above it keep their new values, because nothing here restores them.
            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 23) 'stock_Modif_Precios_Fichero
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 24) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 25)
            AccessRights.CurrentUser.Stock_PedidosCentral = _checkStates(x, 26) 'stock_PedidoCentral
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 27)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 28)
            ' Gestion_EnviosPDF sits in the middle of the stock flags and reads column 29 like any
            ' other. Its position, not its name, decides which checkbox state it receives.
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 29) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 30) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 31) 'Stock_VisualizHistComprobacion

            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 32) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 33) 'Stock_CopiarStockMinMax
            AccessRights.CurrentUser.Stock_PlantillaPedCentral = _checkStates(x, 34) 'stock_PlantillaPedCentral

            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 35) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 36) 'Stock_InactivadorArticulos
            ' Column 37 is the highest index read by the shared layout. Adding a flag to this
            ' layout means lengthening the stored row and adding the same line to every block of
            ' the shared kinds.
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 37)
        End If
        ' Kind 2 uses exactly the same column-to-flag mapping as kind 1. A change to one block of
        ' the shared layout therefore has to be copied into the other six, or the kinds will start
        ' reading different flags from the same column.
        If _profileKind = 2 Then
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)
            AccessRights.CurrentUser.Stock_Fabricacion = _checkStates(x, 8)

            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 9)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 10)

            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 16)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 17)
            ' Columns 11 to 18 match kind 1 line for line. For instance, Stock_Tipos_Albaran reads
            ' column 18 in every kind of the shared layout and column 17 only for kind 8.
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 18) 'stock_tipos_albaran

            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 20)
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 21)
            AccessRights.CurrentUser.Stock_Entrada = _checkStates(x, 22)

            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 23) 'stock_Modif_Precios_Fichero
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 24) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 25)
            AccessRights.CurrentUser.Stock_PedidosCentral = _checkStates(x, 26) 'stock_PedidoCentral
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 27)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 28)
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 29) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 30) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 31) 'Stock_VisualizHistComprobacion

            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 32) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 33) 'Stock_CopiarStockMinMax
            AccessRights.CurrentUser.Stock_PlantillaPedCentral = _checkStates(x, 34) 'stock_PlantillaPedCentral

            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 35) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 36) 'Stock_InactivadorArticulos
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 37)
        End If
        ' Kind 3 is another copy of the shared 38-column mapping. With a row of fewer than 38
        ' entries the read at column 37 is the first to go out of range, after the other 37 flags
        ' have been written.
        If _profileKind = 3 Then
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)
            AccessRights.CurrentUser.Stock_Fabricacion = _checkStates(x, 8)

            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 9)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 10)

            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 16)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 17)
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 18) 'stock_tipos_albaran

            ' The same four flags at 19 to 22 as in kind 1. A row stored for kind 12 would put
            ' Stock_Modif_Precios_Fichero's state at 22, so feeding such a row to this block would
            ' give Stock_Entrada the wrong value.
            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 20)
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 21)
            AccessRights.CurrentUser.Stock_Entrada = _checkStates(x, 22)

            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 23) 'stock_Modif_Precios_Fichero
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 24) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 25)
            AccessRights.CurrentUser.Stock_PedidosCentral = _checkStates(x, 26) 'stock_PedidoCentral
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 27)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 28)
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 29) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 30) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 31) 'Stock_VisualizHistComprobacion

            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 32) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 33) 'Stock_CopiarStockMinMax
            AccessRights.CurrentUser.Stock_PlantillaPedCentral = _checkStates(x, 34) 'stock_PlantillaPedCentral

            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 35) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 36) 'Stock_InactivadorArticulos
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 37)
        End If
        ' Kind 5 repeats the shared layout unchanged, so every flag here reads the same column as
        ' in the kind 1 block above.
        If _profileKind = 5 Then
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)
            AccessRights.CurrentUser.Stock_Fabricacion = _checkStates(x, 8)

            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 9)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 10)

            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 16)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 17)
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 18) 'stock_tipos_albaran

            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 20)
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 21)
            AccessRights.CurrentUser.Stock_Entrada = _checkStates(x, 22)

            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 23) 'stock_Modif_Precios_Fichero
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 24) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 25)
            ' Stock_PedidosCentral reads column 26 in the shared kinds, 25 for kind 12, and is not
            ' assigned at all for kind 8.
            AccessRights.CurrentUser.Stock_PedidosCentral = _checkStates(x, 26) 'stock_PedidoCentral
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 27)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 28)
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 29) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 30) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 31) 'Stock_VisualizHistComprobacion

            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 32) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 33) 'Stock_CopiarStockMinMax
            AccessRights.CurrentUser.Stock_PlantillaPedCentral = _checkStates(x, 34) 'stock_PlantillaPedCentral

            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 35) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 36) 'Stock_InactivadorArticulos
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 37)
        End If
        ' Kind 7 again uses the shared 38-column mapping. Only the highest index, 37, sets the
        ' minimum row width for these kinds.
        If _profileKind = 7 Then
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)
            AccessRights.CurrentUser.Stock_Fabricacion = _checkStates(x, 8)

            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 9)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 10)

            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 16)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 17)
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 18) 'stock_tipos_albaran

            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 20)
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 21)
            AccessRights.CurrentUser.Stock_Entrada = _checkStates(x, 22)

            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 23) 'stock_Modif_Precios_Fichero
            ' Stock_PrePedidos reads column 24 here. The same flag reads 23 for kinds 8 and 12,
            ' because each of those layouts has one flag fewer before this point.
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 24) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 25)
            AccessRights.CurrentUser.Stock_PedidosCentral = _checkStates(x, 26) 'stock_PedidoCentral
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 27)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 28)
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 29) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 30) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 31) 'Stock_VisualizHistComprobacion

            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 32) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 33) 'Stock_CopiarStockMinMax
            AccessRights.CurrentUser.Stock_PlantillaPedCentral = _checkStates(x, 34) 'stock_PlantillaPedCentral

            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 35) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 36) 'Stock_InactivadorArticulos
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 37)
        End If
        ' Kind 8 uses its own 35-column layout. It has no Stock_Fabricacion, Stock_PedidosCentral
        ' or Stock_PlantillaPedCentral entries, so those three flags, and the two series flags,
        ' keep their previous values on the user object. Columns 0 to 7 still line up with the
        ' shared layout.
        If _profileKind = 8 Then
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)

            ' Because Stock_Fabricacion is skipped, every column from here through
            ' Stock_VisorRapports is one lower than in the shared layout. Stock_ResumenVentas
            ' reads 8 here against 9 there, and Stock_VisorRapports reads 24 against 25.
            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 8)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 9)

            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 10)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 16)
            ' With the one-column offset, Stock_Tipos_Albaran reads 17 and the next group starts
            ' at 18. A row stored with the shared layout would hand each of these flags its
            ' neighbour's value.
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 17) 'stock_tipos_albaran

            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 18)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 20)
            AccessRights.CurrentUser.Stock_Entrada = _checkStates(x, 21)

            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 22) 'stock_Modif_Precios_Fichero
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 23) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 24)
            ' Stock_PedidosCentral is not assigned for kind 8, so the offset grows to two from
            ' this line. Stock_Trazabilidad reads 25 here and 27 in the shared layout, and
            ' Stock_VisualizHistComprobacion reads 29 against 31.
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 25)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 26)
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 27) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 28) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 29) 'Stock_VisualizHistComprobacion

            ' The offset of two still applies, so Stock_ModifMasivaStockMinMax reads 30 and
            ' Stock_CopiarStockMinMax reads 31, against 32 and 33 in the shared layout.
            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 30) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 31) 'Stock_CopiarStockMinMax

            ' Stock_PlantillaPedCentral is also skipped, so the last three flags sit three columns
            ' below their shared positions: Stock_PagoFacturasCompra reads 34 here and 37 there.
            ' Column 34 is the highest index read, so a kind 8 row needs at least 35 entries.
            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 32) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 33) 'Stock_InactivadorArticulos
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 34)
        End If
        ' Kind 9 returns to the shared 38-column mapping. It reads column 8 for Stock_Fabricacion,
        ' which kind 8 gives to Stock_ResumenVentas.
        If _profileKind = 9 Then
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)
            AccessRights.CurrentUser.Stock_Fabricacion = _checkStates(x, 8)

            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 9)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 10)

            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 16)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 17)
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 18) 'stock_tipos_albaran

            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 20)
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 21)
            AccessRights.CurrentUser.Stock_Entrada = _checkStates(x, 22)

            ' As in the other shared kinds, columns 23 to 37 follow without gaps. A row shorter
            ' than 38 entries leaves the flags above the failing read already changed.
            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 23) 'stock_Modif_Precios_Fichero
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 24) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 25)
            AccessRights.CurrentUser.Stock_PedidosCentral = _checkStates(x, 26) 'stock_PedidoCentral
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 27)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 28)
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 29) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 30) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 31) 'Stock_VisualizHistComprobacion

            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 32) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 33) 'Stock_CopiarStockMinMax
            AccessRights.CurrentUser.Stock_PlantillaPedCentral = _checkStates(x, 34) 'stock_PlantillaPedCentral

            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 35) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 36) 'Stock_InactivadorArticulos
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 37)
        End If
        ' Kind 12 uses its own 39-column layout. It keeps Stock_Fabricacion, drops Stock_Entrada,
        ' and adds Stocks_Fabricacion_NSeries and Stocks_Num_Series, which no other kind assigns.
        ' Columns 0 to 21 match the shared layout exactly.
        If _profileKind = 12 Then
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)
            AccessRights.CurrentUser.Stock_Fabricacion = _checkStates(x, 8)

            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 9)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 10)

            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 16)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 17)
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 18) 'stock_tipos_albaran

            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 20)
            ' Stock_Inventario is the last flag at its shared position, 21. The next shared flag,
            ' Stock_Entrada, is not assigned here, so it keeps whatever value it had before the
            ' call.
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 21)

            ' With Stock_Entrada skipped, each column from here to Stock_Etiquetas is one lower
            ' than in the shared layout. For example, Stock_Modif_Precios_Fichero reads 22 instead
            ' of 23, and Stock_Etiquetas reads 27 instead of 28.
            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 22) 'stock_Modif_Precios_Fichero
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 23) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 24)
            AccessRights.CurrentUser.Stock_PedidosCentral = _checkStates(x, 25) 'stock_PedidoCentral
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 26)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 27)
            ' The two series flags take columns 28 and 29 and push every later flag up. The net
            ' shift against the shared layout becomes plus one: Gestion_EnviosPDF reads 30 here
            ' and 29 there.
            AccessRights.CurrentUser.Stocks_Fabricacion_NSeries = _checkStates(x, 28)
            AccessRights.CurrentUser.Stocks_Num_Series = _checkStates(x, 29)
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 30) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 31) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 32) 'Stock_VisualizHistComprobacion

            ' The plus-one shift continues, so Stock_ModifMasivaStockMinMax,
            ' Stock_CopiarStockMinMax and Stock_PlantillaPedCentral read 33, 34 and 35 instead of
            ' 32, 33 and 34.
            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 33) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 34) 'Stock_CopiarStockMinMax
            AccessRights.CurrentUser.Stock_PlantillaPedCentral = _checkStates(x, 35) 'stock_PlantillaPedCentral

            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 36) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 37) 'Stock_InactivadorArticulos
            ' Column 38 is the highest index read for kind 12, one more than the shared layout. A
            ' kind 12 row therefore needs at least 39 entries, and a 38-entry row stored for a
            ' shared kind would fail only on this last read.
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 38)

        End If
        ' Kind 19 is the last copy of the shared 38-column mapping. Any _profileKind not matched
        ' by one of the tests, such as 4, 6 or 10, falls through every block and returns without
        ' touching the user object.
        If _profileKind = 19 Then
            AccessRights.CurrentUser.Stock_Proveedores = _checkStates(x, 0)
            AccessRights.CurrentUser.Stock_Almacenes = _checkStates(x, 1)
            AccessRights.CurrentUser.Stock_MotivosTraspaso = _checkStates(x, 2)
            AccessRights.CurrentUser.Stock_Familias = _checkStates(x, 3)
            AccessRights.CurrentUser.Stock_SubFamilias = _checkStates(x, 4)
            AccessRights.CurrentUser.Stock_Articulos = _checkStates(x, 5)
            AccessRights.CurrentUser.Stock_TraspasoAlmacen = _checkStates(x, 6)
            AccessRights.CurrentUser.Stock_Regularizacion = _checkStates(x, 7)
            AccessRights.CurrentUser.Stock_Fabricacion = _checkStates(x, 8)

            AccessRights.CurrentUser.Stock_ResumenVentas = _checkStates(x, 9)
            AccessRights.CurrentUser.Stock_TraspasoVentas = _checkStates(x, 10)

            AccessRights.CurrentUser.Stock_Pedidos = _checkStates(x, 11)
            AccessRights.CurrentUser.Stock_Albaranes = _checkStates(x, 12)
            AccessRights.CurrentUser.Stock_Facturas = _checkStates(x, 13)
            AccessRights.CurrentUser.Stock_PlantillaPedidos = _checkStates(x, 14)
            AccessRights.CurrentUser.Stock_BorradorTotal = _checkStates(x, 15)
            AccessRights.CurrentUser.Stock_Regenerador = _checkStates(x, 16)
            AccessRights.CurrentUser.Stock_Desactualizar_Ventas = _checkStates(x, 17)
            AccessRights.CurrentUser.Stock_Tipos_Albaran = _checkStates(x, 18) 'stock_tipos_albaran

            AccessRights.CurrentUser.Stock_Entrada_Inicial = _checkStates(x, 19)
            AccessRights.CurrentUser.Stock_Comprobacion = _checkStates(x, 20)
            AccessRights.CurrentUser.Stock_Inventario = _checkStates(x, 21)
            AccessRights.CurrentUser.Stock_Entrada = _checkStates(x, 22)

            AccessRights.CurrentUser.Stock_Modif_Precios_Fichero = _checkStates(x, 23) 'stock_Modif_Precios_Fichero
            AccessRights.CurrentUser.Stock_PrePedidos = _checkStates(x, 24) 'stock_PrePedidos
            AccessRights.CurrentUser.Stock_VisorRapports = _checkStates(x, 25)
            ' Stock_PedidosCentral reads column 26, the same as in kinds 1 to 9 of the shared
            ' layout, which keeps kind 19 rows interchangeable with theirs.
            AccessRights.CurrentUser.Stock_PedidosCentral = _checkStates(x, 26) 'stock_PedidoCentral
            AccessRights.CurrentUser.Stock_Trazabilidad = _checkStates(x, 27)
            AccessRights.CurrentUser.Stock_Etiquetas = _checkStates(x, 28)
            AccessRights.CurrentUser.Gestion_EnviosPDF = _checkStates(x, 29) 'Gestion_EnviosPDF
            AccessRights.CurrentUser.Stock_ConsultaStockOnLine = _checkStates(x, 30) 'Stock_ConsultaStockOnLine
            AccessRights.CurrentUser.Stock_VisualizHistComprobacion = _checkStates(x, 31) 'Stock_VisualizHistComprobacion

            AccessRights.CurrentUser.Stock_ModifMasivaStockMinMax = _checkStates(x, 32) 'Stock_ModifMasivaStockMinMax
            AccessRights.CurrentUser.Stock_CopiarStockMinMax = _checkStates(x, 33) 'Stock_CopiarStockMinMax
            AccessRights.CurrentUser.Stock_PlantillaPedCentral = _checkStates(x, 34) 'stock_PlantillaPedCentral

            AccessRights.CurrentUser.Stock_ActPreciosAlbaranes = _checkStates(x, 35) 'Stock_ActPreciosAlbaranes
            AccessRights.CurrentUser.Stock_InactivadorArticulos = _checkStates(x, 36) 'Stock_InactivadorArticulos
            ' This is the final assignment of the method. For kind 19 every flag of the shared
            ' layout has now been overwritten from row x, while the two series flags are
            ' untouched.
            AccessRights.CurrentUser.Stock_PagoFacturasCompra = _checkStates(x, 37)
        End If

    End Sub


End Class
