Namespace DsSeriesTableAdapters
    
    Partial Public Class SeriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Series"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Contador_Pedidos_Compra", "Contador_Pedidos_Compra")
            tableMapping.ColumnMappings.Add("Contador_Albaranes_Compras", "Contador_Albaranes_Compras")
            tableMapping.ColumnMappings.Add("Contador_Facturas_Compra", "Contador_Facturas_Compra")
            tableMapping.ColumnMappings.Add("Contadores_Presupuestos_Venta", "Contadores_Presupuestos_Venta")
            tableMapping.ColumnMappings.Add("Contadores_Pedidos_Venta", "Contadores_Pedidos_Venta")
            tableMapping.ColumnMappings.Add("Contadores_Albaranes_Venta", "Contadores_Albaranes_Venta")
            tableMapping.ColumnMappings.Add("Contadores_Facturas_Venta", "Contadores_Facturas_Venta")
            tableMapping.ColumnMappings.Add("Iva_Incluidor_Venta", "Iva_Incluidor_Venta")
            tableMapping.ColumnMappings.Add("Iva_Articulo_o_Iva_Cliente_Ventas", "Iva_Articulo_o_Iva_Cliente_Ventas")
            tableMapping.ColumnMappings.Add("Num_Copias_Facturas_Ventas", "Num_Copias_Facturas_Ventas")
            tableMapping.ColumnMappings.Add("Disenyos_Presupuestos_Venta", "Disenyos_Presupuestos_Venta")
            tableMapping.ColumnMappings.Add("Disenyos_Pedidos_Venta", "Disenyos_Pedidos_Venta")
            tableMapping.ColumnMappings.Add("Disenyos_Albaranes_Venta", "Disenyos_Albaranes_Venta")
            tableMapping.ColumnMappings.Add("Disenyos_Facturas_Venta", "Disenyos_Facturas_Venta")
            tableMapping.ColumnMappings.Add("Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas")
            tableMapping.ColumnMappings.Add("Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas")
            tableMapping.ColumnMappings.Add("Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas")
            tableMapping.ColumnMappings.Add("Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas")
            tableMapping.ColumnMappings.Add("Cambiar_Presupuestos_De_Serie_Ventas", "Cambiar_Presupuestos_De_Serie_Ventas")
            tableMapping.ColumnMappings.Add("Cambiar_Pedidos_De_Serie_Ventas", "Cambiar_Pedidos_De_Serie_Ventas")
            tableMapping.ColumnMappings.Add("Cambiar_Albaranes_De_Serie_Ventas", "Cambiar_Albaranes_De_Serie_Ventas")
            tableMapping.ColumnMappings.Add("Cambiar_Pedidos_De_Serie_Compras", "Cambiar_Pedidos_De_Serie_Compras")
            tableMapping.ColumnMappings.Add("Cambiar_Albaranes_De_Serie_Compras", "Cambiar_Albaranes_De_Serie_Compras")
            tableMapping.ColumnMappings.Add("Recibir_Presupuestos_De_Otra_Serie_Ventas", "Recibir_Presupuestos_De_Otra_Serie_Ventas")
            tableMapping.ColumnMappings.Add("Recibir_Pedidos_De_Otra_Serie_Ventas", "Recibir_Pedidos_De_Otra_Serie_Ventas")
            tableMapping.ColumnMappings.Add("Recibir_Albaranes_De_Otra_Serie_Ventas", "Recibir_Albaranes_De_Otra_Serie_Ventas")
            tableMapping.ColumnMappings.Add("Recibir_Pedidos_De_Otra_Serie_Compras", "Recibir_Pedidos_De_Otra_Serie_Compras")
            tableMapping.ColumnMappings.Add("Recibir_Albaranes_De_Otra_Serie_Compras", "Recibir_Albaranes_De_Otra_Serie_Compras")
            tableMapping.ColumnMappings.Add("Nombre_Empresa", "Nombre_Empresa")
            tableMapping.ColumnMappings.Add("Nombre_Comercial", "Nombre_Comercial")
            tableMapping.ColumnMappings.Add("Direccion", "Direccion")
            tableMapping.ColumnMappings.Add("Poblacion", "Poblacion")
            tableMapping.ColumnMappings.Add("Nif", "Nif")
            tableMapping.ColumnMappings.Add("Telefonos", "Telefonos")
            tableMapping.ColumnMappings.Add("Disenyo_Albaranes_NOValorados_Venta", "Disenyo_Albaranes_NOValorados_Venta")
            tableMapping.ColumnMappings.Add("Disenyo_Recibos", "Disenyo_Recibos")
            tableMapping.ColumnMappings.Add("Contadores_Pedidos_Programados", "Contadores_Pedidos_Programados")
            tableMapping.ColumnMappings.Add("Serie_Para_Fra_Rectificativas", "Serie_Para_Fra_Rectificativas")
            tableMapping.ColumnMappings.Add("Disenyos_Pedidos_Compra", "Disenyos_Pedidos_Compra")
            tableMapping.ColumnMappings.Add("Disenyo_Albaranes_Compra", "Disenyo_Albaranes_Compra")
            tableMapping.ColumnMappings.Add("Seleccionar_Disenyo_AlImprimir", "Seleccionar_Disenyo_AlImprimir")
            tableMapping.ColumnMappings.Add("Almacen_Venta", "Almacen_Venta")
            tableMapping.ColumnMappings.Add("Almacen_Compra", "Almacen_Compra")
            tableMapping.ColumnMappings.Add("Avisar_Cambio_Precio_Compra", "Avisar_Cambio_Precio_Compra")
            tableMapping.ColumnMappings.Add("Codigo_Iva", "Codigo_Iva")
            tableMapping.ColumnMappings.Add("Serie_Bloqueada_Para_Presupuestos_Venta", "Serie_Bloqueada_Para_Presupuestos_Venta")
            tableMapping.ColumnMappings.Add("Serie_Bloqueada_Para_Pedidos_Venta", "Serie_Bloqueada_Para_Pedidos_Venta")
            tableMapping.ColumnMappings.Add("Serie_Bloqueada_Para_Albaranes_Venta", "Serie_Bloqueada_Para_Albaranes_Venta")
            tableMapping.ColumnMappings.Add("Serie_Bloqueada_Para_Facturas_Venta", "Serie_Bloqueada_Para_Facturas_Venta")
            tableMapping.ColumnMappings.Add("Disenyo_RecibosSEPA", "Disenyo_RecibosSEPA")
            tableMapping.ColumnMappings.Add("Comentario_Repeticion_FacturasVenta", "Comentario_Repeticion_FacturasVenta")
            tableMapping.ColumnMappings.Add("CodSignaturaDigital", "CodSignaturaDigital")
            tableMapping.ColumnMappings.Add("Serie_Bloqueada_Para_Pedidos_Compras", "Serie_Bloqueada_Para_Pedidos_Compras")
            tableMapping.ColumnMappings.Add("Serie_Bloqueada_Para_Albaranes_Compras", "Serie_Bloqueada_Para_Albaranes_Compras")
            tableMapping.ColumnMappings.Add("Serie_Bloqueada_Para_Facturas_Compras", "Serie_Bloqueada_Para_Facturas_Compras")
            tableMapping.ColumnMappings.Add("Serie_Inactiva", "Serie_Inactiva")
            tableMapping.ColumnMappings.Add("VendedorNIF", "VendedorNIF")
            tableMapping.ColumnMappings.Add("Vencimientos_PorFechaFra_FechaOperacion", "Vencimientos_PorFechaFra_FechaOperacion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Series] WHERE (([Serie] = @Original_Serie) AND ([Descripcion] = @Ori"& _ 
                "ginal_Descripcion) AND ([Contador_Pedidos_Compra] = @Original_Contador_Pedidos_C"& _ 
                "ompra) AND ([Contador_Albaranes_Compras] = @Original_Contador_Albaranes_Compras)"& _ 
                " AND ([Contador_Facturas_Compra] = @Original_Contador_Facturas_Compra) AND ([Co"& _ 
                "ntadores_Presupuestos_Venta] = @Original_Contadores_Presupuestos_Venta) AND ([Co"& _ 
                "ntadores_Pedidos_Venta] = @Original_Contadores_Pedidos_Venta) AND ([Contadores_A"& _ 
                "lbaranes_Venta] = @Original_Contadores_Albaranes_Venta) AND ([Contadores_Facturas"& _ 
                "_Venta] = @Original_Contadores_Facturas_Venta) AND ([Iva_Incluidor_Venta] = @Ori"& _ 
                "ginal_Iva_Incluidor_Venta) AND ([Iva_Articulo_o_Iva_Cliente_Ventas] = @Original_"& _ 
                "Iva_Articulo_o_Iva_Cliente_Ventas) AND ([Num_Copias_Facturas_Ventas] = @Original"& _ 
                "_Num_Copias_Facturas_Ventas) AND ([Disenyos_Presupuestos_Venta] = @Original_Dise"& _ 
                "nyos_Presupuestos_Venta) AND ([Disenyos_Pedidos_Venta] = @Original_Disenyos_Pedi"& _ 
                "dos_Venta) AND ([Disenyos_Albaranes_Venta] = @Original_Disenyos_Albaranes_Venta)"& _ 
                " AND ([Disenyos_Facturas_Venta] = @Original_Disenyos_Facturas_Venta) AND ([Perm"& _ 
                "itir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas] = @Original_Pe"& _ 
                "rmitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas) AND ([Permit"& _ 
                "ir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Original_Pe"& _ 
                "rmitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas) AND ([Perm"& _ 
                "itir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Original_Permi"& _ 
                "tir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas) AND ([Permitir_Pro"& _ 
                "cesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas] = @Original_Permitir_Pro"& _ 
                "cesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas) AND ([Cambiar_Presupuesto"& _ 
                "s_De_Serie_Ventas] = @Original_Cambiar_Presupuestos_De_Serie_Ventas) AND ([Cambi"& _ 
                "ar_Pedidos_De_Serie_Ventas] = @Original_Cambiar_Pedidos_De_Serie_Ventas) AND ([C"& _ 
                "ambiar_Albaranes_De_Serie_Ventas] = @Original_Cambiar_Albaranes_De_Serie_Ventas)"& _ 
                " AND ([Cambiar_Pedidos_De_Serie_Compras] = @Original_Cambiar_Pedidos_De_Serie_Co"& _ 
                "mpras) AND ([Cambiar_Albaranes_De_Serie_Compras] = @Original_Cambiar_Albaranes_De"& _ 
                "_Serie_Compras) AND ([Direccion] = @Original_Direccion) AND ([Nif] = @Original_N"& _ 
                "if) AND ([Nombre_Comercial] = @Original_Nombre_Comercial) AND ([Nombre_Empresa]"& _ 
                " = @Original_Nombre_Empresa) AND ([Poblacion] = @Original_Poblacion) AND ([Recib"& _ 
                "ir_Albaranes_De_Otra_Serie_Compras] = @Original_Recibir_Albaranes_De_Otra_Serie_"& _ 
                "Compras) AND ([Recibir_Albaranes_De_Otra_Serie_Ventas] = @Original_Recibir_Albara"& _ 
                "nes_De_Otra_Serie_Ventas) AND ([Recibir_Pedidos_De_Otra_Serie_Compras] = @Origin"& _ 
                "al_Recibir_Pedidos_De_Otra_Serie_Compras) AND ([Recibir_Pedidos_De_Otra_Serie_Ve"& _ 
                "ntas] = @Original_Recibir_Pedidos_De_Otra_Serie_Ventas) AND ([Recibir_Presupuest"& _ 
                "os_De_Otra_Serie_Ventas] = @Original_Recibir_Presupuestos_De_Otra_Serie_Ventas) "& _ 
                "AND ([Telefonos] = @Original_Telefonos) AND ([Disenyo_Albaranes_NOValorados_Vent"& _ 
                "a] = @Original_Disenyo_Albaranes_NOValorados_Venta) AND ([Disenyo_Recibos] = @Or"& _ 
                "iginal_Disenyo_Recibos) AND ([Contadores_Pedidos_Programados] = @Original_Conta"& _ 
                "dores_Pedidos_Programados) AND ([Serie_Para_Fra_Rectificativas] = @Original_Seri"& _ 
                "e_Para_Fra_Rectificativas) AND ([Disenyo_Albaranes_Compra] = @Original_Disenyo_A"& _ 
                "lbaranes_Compra) AND ([Disenyos_Pedidos_Compra] = @Original_Disenyos_Pedidos_Com"& _ 
                "pra) AND ([Seleccionar_Disenyo_AlImprimir] = @Original_Seleccionar_Disenyo_AlImp"& _ 
                "rimir) AND ([Almacen_Venta] = @Original_Almacen_Venta) AND ([Almacen_Compra] = @"& _ 
                "Original_Almacen_Compra) AND ([Avisar_Cambio_Precio_Compra] = @Original_Avisar_C"& _ 
                "ambio_Precio_Compra) AND ([Codigo_Iva] = @Original_Codigo_Iva) AND ([Serie_Bloqu"& _ 
                "eada_Para_Presupuestos_Venta] = @Original_Serie_Bloqueada_Para_Presupuestos_Vent"& _ 
                "a) AND ([Serie_Bloqueada_Para_Pedidos_Venta] = @Original_Serie_Bloqueada_Para_Pe"& _ 
                "didos_Venta) AND ([Serie_Bloqueada_Para_Albaranes_Venta] = @Original_Serie_Bloqu"& _ 
                "eada_Para_Albaranes_Venta) AND ([Serie_Bloqueada_Para_Facturas_Venta] = @Origina"& _ 
                "l_Serie_Bloqueada_Para_Facturas_Venta) AND ([Disenyo_RecibosSEPA] = @Original_Di"& _ 
                "senyo_RecibosSEPA) AND ([Comentario_Repeticion_FacturasVenta] = @Original_Coment"& _ 
                "ario_Repeticion_FacturasVenta) AND ([CodSignaturaDigital] = @Original_CodSignatu"& _ 
                "raDigital) AND ([Serie_Bloqueada_Para_Pedidos_Compras] = @Original_Serie_Bloquea"& _ 
                "da_Para_Pedidos_Compras) AND ([Serie_Bloqueada_Para_Albaranes_Compras] = @Origin"& _ 
                "al_Serie_Bloqueada_Para_Albaranes_Compras) AND ([Serie_Bloqueada_Para_Facturas_C"& _ 
                "ompras] = @Original_Serie_Bloqueada_Para_Facturas_Compras) AND ([Serie_Inactiva]"& _ 
                " = @Original_Serie_Inactiva) AND ([VendedorNIF] = @Original_VendedorNIF) AND ([V"& _ 
                "encimientos_PorFechaFra_FechaOperacion] = @Original_Vencimientos_PorFechaFra_Fec"& _ 
                "haOperacion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_Pedidos_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Pedidos_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_Albaranes_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Albaranes_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_Facturas_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Facturas_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Presupuestos_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Presupuestos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Pedidos_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Pedidos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Albaranes_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Albaranes_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Facturas_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Incluidor_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluidor_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Articulo_o_Iva_Cliente_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Iva_Articulo_o_Iva_Cliente_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Copias_Facturas_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Copias_Facturas_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Presupuestos_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Presupuestos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Pedidos_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Pedidos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Albaranes_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Albaranes_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Facturas_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Presupuestos_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Presupuestos_De_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Pedidos_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Pedidos_De_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Albaranes_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Albaranes_De_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Pedidos_De_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Pedidos_De_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Albaranes_De_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Albaranes_De_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Empresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Albaranes_De_Otra_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Albaranes_De_Otra_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Albaranes_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Albaranes_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Pedidos_De_Otra_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Pedidos_De_Otra_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Pedidos_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Pedidos_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Presupuestos_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Presupuestos_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefonos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Albaranes_NOValorados_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Albaranes_NOValorados_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Recibos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Recibos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Pedidos_Programados", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Pedidos_Programados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Para_Fra_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Para_Fra_Rectificativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Albaranes_Compra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Albaranes_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Pedidos_Compra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Pedidos_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Seleccionar_Disenyo_AlImprimir", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seleccionar_Disenyo_AlImprimir", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Avisar_Cambio_Precio_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Cambio_Precio_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Presupuestos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Presupuestos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Pedidos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Pedidos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Albaranes_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Albaranes_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_RecibosSEPA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_RecibosSEPA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Repeticion_FacturasVenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Repeticion_FacturasVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodSignaturaDigital", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodSignaturaDigital", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Pedidos_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Pedidos_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Albaranes_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Albaranes_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Facturas_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Facturas_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Inactiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Inactiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vencimientos_PorFechaFra_FechaOperacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Vencimientos_PorFechaFra_FechaOperacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Series] ([Serie], [Descripcion], [Contador_Pedidos_Compra], [Contad"& _ 
                "or_Albaranes_Compras], [Contador_Facturas_Compra], [Contadores_Presupuestos_Vent"& _ 
                "a], [Contadores_Pedidos_Venta], [Contadores_Albaranes_Venta], [Contadores_Factur"& _ 
                "as_Venta], [Iva_Incluidor_Venta], [Iva_Articulo_o_Iva_Cliente_Ventas], [Num_Copi"& _ 
                "as_Facturas_Ventas], [Disenyos_Presupuestos_Venta], [Disenyos_Pedidos_Venta], [D"& _ 
                "isenyos_Albaranes_Venta], [Disenyos_Facturas_Venta], [Permitir_Procesar_Presupue"& _ 
                "stosDeUnaSerie_A_PedidosDeOtraSerie_Ventas], [Permitir_Procesar_PresupuestosDeUn"& _ 
                "aSerie_A_AlbaranesDeOtraSerie_Ventas], [Permitir_Procesar_PedidosDeUnaSerie_A_Al"& _ 
                "baranesDeOtraSerie_Ventas], [Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeO"& _ 
                "traSerie_Ventas], [Cambiar_Presupuestos_De_Serie_Ventas], [Cambiar_Pedidos_De_Se"& _ 
                "rie_Ventas], [Cambiar_Albaranes_De_Serie_Ventas], [Cambiar_Pedidos_De_Serie_Comp"& _ 
                "ras], [Cambiar_Albaranes_De_Serie_Compras], [Direccion], [Nif], [Nombre_Comercia"& _ 
                "l], [Nombre_Empresa], [Poblacion], [Recibir_Albaranes_De_Otra_Serie_Compras], [R"& _ 
                "ecibir_Albaranes_De_Otra_Serie_Ventas], [Recibir_Pedidos_De_Otra_Serie_Compras], "& _ 
                "[Recibir_Pedidos_De_Otra_Serie_Ventas], [Recibir_Presupuestos_De_Otra_Serie_Vent"& _ 
                "as], [Telefonos], [Disenyo_Albaranes_NOValorados_Venta], [Disenyo_Recibos], [Con"& _ 
                "tadores_Pedidos_Programados], [Serie_Para_Fra_Rectificativas], [Disenyo_Albarane"& _ 
                "s_Compra], [Disenyos_Pedidos_Compra], [Seleccionar_Disenyo_AlImprimir], [Almacen"& _ 
                "_Venta], [Almacen_Compra], [Avisar_Cambio_Precio_Compra], [Codigo_Iva], [Serie_B"& _ 
                "loqueada_Para_Presupuestos_Venta], [Serie_Bloqueada_Para_Pedidos_Venta], [Serie_"& _ 
                "Bloqueada_Para_Albaranes_Venta], [Serie_Bloqueada_Para_Facturas_Venta], [Disenyo"& _ 
                "_RecibosSEPA], [Comentario_Repeticion_FacturasVenta], [CodSignaturaDigital], [Se"& _ 
                "rie_Bloqueada_Para_Pedidos_Compras], [Serie_Bloqueada_Para_Albaranes_Compras], ["& _ 
                "Serie_Bloqueada_Para_Facturas_Compras], [Serie_Inactiva], [VendedorNIF], [Vencim"& _ 
                "ientos_PorFechaFra_FechaOperacion]) VALUES (@Serie, @Descripcion, @Contador_Pedi"& _ 
                "dos_Compra, @Contador_Albaranes_Compras, @Contador_Facturas_Compra, @Contadores"& _ 
                "_Presupuestos_Venta, @Contadores_Pedidos_Venta, @Contadores_Albaranes_Venta, @Co"& _ 
                "ntadores_Facturas_Venta, @Iva_Incluidor_Venta, @Iva_Articulo_o_Iva_Cliente_Venta"& _ 
                "s, @Num_Copias_Facturas_Ventas, @Disenyos_Presupuestos_Venta, @Disenyos_Pedidos_"& _ 
                "Venta, @Disenyos_Albaranes_Venta, @Disenyos_Facturas_Venta, @Permitir_Procesar_P"& _ 
                "resupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, @Permitir_Procesar_Presupuesto"& _ 
                "sDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, @Permitir_Procesar_PedidosDeUnaSerie_A"& _ 
                "_AlbaranesDeOtraSerie_Ventas, @Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasD"& _ 
                "eOtraSerie_Ventas, @Cambiar_Presupuestos_De_Serie_Ventas, @Cambiar_Pedidos_De_Se"& _ 
                "rie_Ventas, @Cambiar_Albaranes_De_Serie_Ventas, @Cambiar_Pedidos_De_Serie_Compra"& _ 
                "s, @Cambiar_Albaranes_De_Serie_Compras, @Direccion, @Nif, @Nombre_Comercial, @No"& _ 
                "mbre_Empresa, @Poblacion, @Recibir_Albaranes_De_Otra_Serie_Compras, @Recibir_Alb"& _ 
                "aranes_De_Otra_Serie_Ventas, @Recibir_Pedidos_De_Otra_Serie_Compras, @Recibir_Pe"& _ 
                "didos_De_Otra_Serie_Ventas, @Recibir_Presupuestos_De_Otra_Serie_Ventas, @Telefon"& _ 
                "os, @Disenyo_Albaranes_NOValorados_Venta, @Disenyo_Recibos, @Contadores_Pedidos_"& _ 
                "Programados, @Serie_Para_Fra_Rectificativas, @Disenyo_Albaranes_Compra, @Disenyos"& _ 
                "_Pedidos_Compra, @Seleccionar_Disenyo_AlImprimir, @Almacen_Venta, @Almacen_Compr"& _ 
                "a, @Avisar_Cambio_Precio_Compra, @Codigo_Iva, @Serie_Bloqueada_Para_Presupuestos_"& _ 
                "Venta, @Serie_Bloqueada_Para_Pedidos_Venta, @Serie_Bloqueada_Para_Albaranes_Venta"& _ 
                ", @Serie_Bloqueada_Para_Facturas_Venta, @Disenyo_RecibosSEPA, @Comentario_Repeti"& _ 
                "cion_FacturasVenta, @CodSignaturaDigital, @Serie_Bloqueada_Para_Pedidos_Compras, "& _ 
                "@Serie_Bloqueada_Para_Albaranes_Compras, @Serie_Bloqueada_Para_Facturas_Compras,"& _ 
                " @Serie_Inactiva, @VendedorNIF, @Vencimientos_PorFechaFra_FechaOperacion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT "& _ 
                "Serie, Descripcion, Contador_Pedidos_Compra, Contador_Albaranes_Compras, Contad"& _ 
                "or_Facturas_Compra, Contadores_Presupuestos_Venta, Contadores_Pedidos_Venta, Con"& _ 
                "tadores_Albaranes_Venta, Contadores_Facturas_Venta, Iva_Incluidor_Venta, Iva_Art"& _ 
                "iculo_o_Iva_Cliente_Ventas, Num_Copias_Facturas_Ventas, Disenyos_Presupuestos_Ve"& _ 
                "nta, Disenyos_Pedidos_Venta, Disenyos_Albaranes_Venta, Disenyos_Facturas_Venta, "& _ 
                "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, Permitir_P"& _ 
                "rocesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_"& _ 
                "PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_AlbaranesDeUna"& _ 
                "Serie_A_FacturasDeOtraSerie_Ventas, Cambiar_Presupuestos_De_Serie_Ventas, Cambiar"& _ 
                "_Pedidos_De_Serie_Ventas, Cambiar_Albaranes_De_Serie_Ventas, Cambiar_Pedidos_De_"& _ 
                "Serie_Compras, Cambiar_Albaranes_De_Serie_Compras, Direccion, Nif, Nombre_Comerc"& _ 
                "ial, Nombre_Empresa, Poblacion, Recibir_Albaranes_De_Otra_Serie_Compras, Recibir"& _ 
                "_Albaranes_De_Otra_Serie_Ventas, Recibir_Pedidos_De_Otra_Serie_Compras, Recibir_"& _ 
                "Pedidos_De_Otra_Serie_Ventas, Recibir_Presupuestos_De_Otra_Serie_Ventas, Telefono"& _ 
                "s, Disenyo_Albaranes_NOValorados_Venta, Disenyo_Recibos, Contadores_Pedidos_Prog"& _ 
                "ramados, Serie_Para_Fra_Rectificativas, Disenyo_Albaranes_Compra, Disenyos_Pedido"& _ 
                "s_Compra, Seleccionar_Disenyo_AlImprimir, Almacen_Venta, Almacen_Compra, Avisar_C"& _ 
                "ambio_Precio_Compra, Codigo_Iva, Serie_Bloqueada_Para_Presupuestos_Venta, Serie_B"& _ 
                "loqueada_Para_Pedidos_Venta, Serie_Bloqueada_Para_Albaranes_Venta, Serie_Bloquead"& _ 
                "a_Para_Facturas_Venta, Disenyo_RecibosSEPA, Comentario_Repeticion_FacturasVenta, "& _ 
                "CodSignaturaDigital, Serie_Bloqueada_Para_Pedidos_Compras, Serie_Bloqueada_Para_A"& _ 
                "lbaranes_Compras, Serie_Bloqueada_Para_Facturas_Compras, Serie_Inactiva, VendedorN"& _ 
                "IF, Vencimientos_PorFechaFra_FechaOperacion FROM Series WHERE (Serie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_Pedidos_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Pedidos_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_Albaranes_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Albaranes_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_Facturas_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Facturas_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Presupuestos_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Presupuestos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Pedidos_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Pedidos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Albaranes_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Albaranes_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Facturas_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Incluidor_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluidor_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Articulo_o_Iva_Cliente_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Iva_Articulo_o_Iva_Cliente_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Copias_Facturas_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Copias_Facturas_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Presupuestos_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Presupuestos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Pedidos_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Pedidos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Albaranes_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Albaranes_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Facturas_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Presupuestos_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Presupuestos_De_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Pedidos_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Pedidos_De_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Albaranes_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Albaranes_De_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Pedidos_De_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Pedidos_De_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Albaranes_De_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Albaranes_De_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Empresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Albaranes_De_Otra_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Albaranes_De_Otra_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Albaranes_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Albaranes_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Pedidos_De_Otra_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Pedidos_De_Otra_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Pedidos_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Pedidos_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Presupuestos_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Presupuestos_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefonos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Albaranes_NOValorados_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Albaranes_NOValorados_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Recibos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Recibos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Pedidos_Programados", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Pedidos_Programados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Para_Fra_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Para_Fra_Rectificativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Albaranes_Compra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Albaranes_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Pedidos_Compra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Pedidos_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Seleccionar_Disenyo_AlImprimir", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seleccionar_Disenyo_AlImprimir", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Avisar_Cambio_Precio_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Cambio_Precio_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Presupuestos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Presupuestos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Pedidos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Pedidos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Albaranes_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Albaranes_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_RecibosSEPA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_RecibosSEPA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Repeticion_FacturasVenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Repeticion_FacturasVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodSignaturaDigital", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodSignaturaDigital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Pedidos_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Pedidos_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Albaranes_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Albaranes_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Facturas_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Facturas_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Inactiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Inactiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vencimientos_PorFechaFra_FechaOperacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Vencimientos_PorFechaFra_FechaOperacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Series] SET [Serie] = @Serie, [Descripcion] = @Descripcion, [Contador_Pe"& _ 
                "didos_Compra] = @Contador_Pedidos_Compra, [Contador_Albaranes_Compras] = @Contad"& _ 
                "or_Albaranes_Compras, [Contador_Facturas_Compra] = @Contador_Facturas_Compra, [C"& _ 
                "ontadores_Presupuestos_Venta] = @Contadores_Presupuestos_Venta, [Contadores_Ped"& _ 
                "idos_Venta] = @Contadores_Pedidos_Venta, [Contadores_Albaranes_Venta] = @Contado"& _ 
                "res_Albaranes_Venta, [Contadores_Facturas_Venta] = @Contadores_Facturas_Venta, ["& _ 
                "Iva_Incluidor_Venta] = @Iva_Incluidor_Venta, [Iva_Articulo_o_Iva_Cliente_Ventas]"& _ 
                " = @Iva_Articulo_o_Iva_Cliente_Ventas, [Num_Copias_Facturas_Ventas] = @Num_Copia"& _ 
                "s_Facturas_Ventas, [Disenyos_Presupuestos_Venta] = @Disenyos_Presupuestos_Venta, "& _ 
                "[Disenyos_Pedidos_Venta] = @Disenyos_Pedidos_Venta, [Disenyos_Albaranes_Venta] ="& _ 
                " @Disenyos_Albaranes_Venta, [Disenyos_Facturas_Venta] = @Disenyos_Facturas_Venta"& _ 
                ", [Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas] = @Perm"& _ 
                "itir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, [Permitir_Proce"& _ 
                "sar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Permitir_Procesar_Pr"& _ 
                "esupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, [Permitir_Procesar_PedidosDe"& _ 
                "UnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Permitir_Procesar_PedidosDeUnaSerie_A"& _ 
                "_AlbaranesDeOtraSerie_Ventas, [Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasD"& _ 
                "eOtraSerie_Ventas] = @Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie"& _ 
                "_Ventas, [Cambiar_Presupuestos_De_Serie_Ventas] = @Cambiar_Presupuestos_De_Serie"& _ 
                "_Ventas, [Cambiar_Pedidos_De_Serie_Ventas] = @Cambiar_Pedidos_De_Serie_Ventas, "& _ 
                "[Cambiar_Albaranes_De_Serie_Ventas] = @Cambiar_Albaranes_De_Serie_Ventas, [Cambia"& _ 
                "r_Pedidos_De_Serie_Compras] = @Cambiar_Pedidos_De_Serie_Compras, [Cambiar_Albara"& _ 
                "nes_De_Serie_Compras] = @Cambiar_Albaranes_De_Serie_Compras, [Direccion] = @Direc"& _ 
                "cion, [Nif] = @Nif, [Nombre_Comercial] = @Nombre_Comercial, [Nombre_Empresa] = @"& _ 
                "Nombre_Empresa, [Poblacion] = @Poblacion, [Recibir_Albaranes_De_Otra_Serie_Compra"& _ 
                "s] = @Recibir_Albaranes_De_Otra_Serie_Compras, [Recibir_Albaranes_De_Otra_Serie_"& _ 
                "Ventas] = @Recibir_Albaranes_De_Otra_Serie_Ventas, [Recibir_Pedidos_De_Otra_Serie"& _ 
                "_Compras] = @Recibir_Pedidos_De_Otra_Serie_Compras, [Recibir_Pedidos_De_Otra_Ser"& _ 
                "ie_Ventas] = @Recibir_Pedidos_De_Otra_Serie_Ventas, [Recibir_Presupuestos_De_Otra"& _ 
                "_Serie_Ventas] = @Recibir_Presupuestos_De_Otra_Serie_Ventas, [Telefonos] = @Telef"& _ 
                "onos, [Disenyo_Albaranes_NOValorados_Venta] = @Disenyo_Albaranes_NOValorados_Vent"& _ 
                "a, [Disenyo_Recibos] = @Disenyo_Recibos, [Contadores_Pedidos_Programados] = @Cont"& _ 
                "adores_Pedidos_Programados, [Serie_Para_Fra_Rectificativas] = @Serie_Para_Fra_Rec"& _ 
                "tificativas, [Disenyo_Albaranes_Compra] = @Disenyo_Albaranes_Compra, [Disenyos_Pe"& _ 
                "didos_Compra] = @Disenyos_Pedidos_Compra, [Seleccionar_Disenyo_AlImprimir] = @Sel"& _ 
                "eccionar_Disenyo_AlImprimir, [Almacen_Venta] = @Almacen_Venta, [Almacen_Compra] ="& _ 
                " @Almacen_Compra, [Avisar_Cambio_Precio_Compra] = @Avisar_Cambio_Precio_Compra, ["& _ 
                "Codigo_Iva] = @Codigo_Iva, [Serie_Bloqueada_Para_Presupuestos_Venta] = @Serie_Blo"& _ 
                "queada_Para_Presupuestos_Venta, [Serie_Bloqueada_Para_Pedidos_Venta] = @Serie_Blo"& _ 
                "queada_Para_Pedidos_Venta, [Serie_Bloqueada_Para_Albaranes_Venta] = @Serie_Bloque"& _ 
                "ada_Para_Albaranes_Venta, [Serie_Bloqueada_Para_Facturas_Venta] = @Serie_Bloquead"& _ 
                "a_Para_Facturas_Venta, [Disenyo_RecibosSEPA] = @Disenyo_RecibosSEPA, [Comentario_"& _ 
                "Repeticion_FacturasVenta] = @Comentario_Repeticion_FacturasVenta, [CodSignaturaDi"& _ 
                "gital] = @CodSignaturaDigital, [Serie_Bloqueada_Para_Pedidos_Compras] = @Serie_Bl"& _ 
                "oqueada_Para_Pedidos_Compras, [Serie_Bloqueada_Para_Albaranes_Compras] = @Serie_"& _ 
                "Bloqueada_Para_Albaranes_Compras, [Serie_Bloqueada_Para_Facturas_Compras] = @Ser"& _ 
                "ie_Bloqueada_Para_Facturas_Compras, [Serie_Inactiva] = @Serie_Inactiva, [Vendedor"& _ 
                "NIF] = @VendedorNIF, [Vencimientos_PorFechaFra_FechaOperacion] = @Vencimientos_Po"& _ 
                "rFechaFra_FechaOperacion WHERE (([Serie] = @Original_Serie) AND ([Descripcion] = "& _ 
                "@Original_Descripcion) AND ([Contador_Pedidos_Compra] = @Original_Contador_Pedido"& _ 
                "s_Compra) AND ([Contador_Albaranes_Compras] = @Original_Contador_Albaranes_Compr"& _ 
                "as) AND ([Contador_Facturas_Compra] = @Original_Contador_Facturas_Compra) AND (["& _ 
                "Contadores_Presupuestos_Venta] = @Original_Contadores_Presupuestos_Venta) AND (["& _ 
                "Contadores_Pedidos_Venta] = @Original_Contadores_Pedidos_Venta) AND ([Contadores"& _ 
                "_Albaranes_Venta] = @Original_Contadores_Albaranes_Venta) AND ([Contadores_Factu"& _ 
                "ras_Venta] = @Original_Contadores_Facturas_Venta) AND ([Iva_Incluidor_Venta] = @"& _ 
                "Original_Iva_Incluidor_Venta) AND ([Iva_Articulo_o_Iva_Cliente_Ventas] = @Origina"& _ 
                "l_Iva_Articulo_o_Iva_Cliente_Ventas) AND ([Num_Copias_Facturas_Ventas] = @Origina"& _ 
                "l_Num_Copias_Facturas_Ventas) AND ([Disenyos_Presupuestos_Venta] = @Original_Dise"& _ 
                "nyos_Presupuestos_Venta) AND ([Disenyos_Pedidos_Venta] = @Original_Disenyos_Pedid"& _ 
                "os_Venta) AND ([Disenyos_Albaranes_Venta] = @Original_Disenyos_Albaranes_Venta) A"& _ 
                "ND ([Disenyos_Facturas_Venta] = @Original_Disenyos_Facturas_Venta) AND ([Permitir"& _ 
                "_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas] = @Original_Permiti"& _ 
                "r_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas) AND ([Permitir_Pro"& _ 
                "cesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Original_Permitir_"& _ 
                "Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas) AND ([Permitir_Pro"& _ 
                "cesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Original_Permitir_Proce"& _ 
                "sar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas) AND ([Permitir_Procesar_Alba"& _ 
                "ranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas] = @Original_Permitir_Procesar_Albaran"& _ 
                "esDeUnaSerie_A_FacturasDeOtraSerie_Ventas) AND ([Cambiar_Presupuestos_De_Serie_Ve"& _ 
                "ntas] = @Original_Cambiar_Presupuestos_De_Serie_Ventas) AND ([Cambiar_Pedidos_De"& _ 
                "_Serie_Ventas] = @Original_Cambiar_Pedidos_De_Serie_Ventas) AND ([Cambiar_Albaran"& _ 
                "es_De_Serie_Ventas] = @Original_Cambiar_Albaranes_De_Serie_Ventas) AND ([Cambiar_"& _ 
                "Pedidos_De_Serie_Compras] = @Original_Cambiar_Pedidos_De_Serie_Compras) AND ([Cam"& _ 
                "biar_Albaranes_De_Serie_Compras] = @Original_Cambiar_Albaranes_De_Serie_Compras) "& _ 
                "AND ([Direccion] = @Original_Direccion) AND ([Nif] = @Original_Nif) AND ([Nombre_"& _ 
                "Comercial] = @Original_Nombre_Comercial) AND ([Nombre_Empresa] = @Original_Nombre"& _ 
                "_Empresa) AND ([Poblacion] = @Original_Poblacion) AND ([Recibir_Albaranes_De_Otra"& _ 
                "_Serie_Compras] = @Original_Recibir_Albaranes_De_Otra_Serie_Compras) AND ([Recibi"& _ 
                "r_Albaranes_De_Otra_Serie_Ventas] = @Original_Recibir_Albaranes_De_Otra_Serie_Ven"& _ 
                "tas) AND ([Recibir_Pedidos_De_Otra_Serie_Compras] = @Original_Recibir_Pedidos_De_"& _ 
                "Otra_Serie_Compras) AND ([Recibir_Pedidos_De_Otra_Serie_Ventas] = @Original_Recib"& _ 
                "ir_Pedidos_De_Otra_Serie_Ventas) AND ([Recibir_Presupuestos_De_Otra_Serie_Ventas]"& _ 
                " = @Original_Recibir_Presupuestos_De_Otra_Serie_Ventas) AND ([Telefonos] = @Origi"& _ 
                "nal_Telefonos) AND ([Disenyo_Albaranes_NOValorados_Venta] = @Original_Disenyo_Alb"& _ 
                "aranes_NOValorados_Venta) AND ([Disenyo_Recibos] = @Original_Disenyo_Recibos) AND"& _ 
                " ([Contadores_Pedidos_Programados] = @Original_Contadores_Pedidos_Programados) A"& _ 
                "ND ([Serie_Para_Fra_Rectificativas] = @Original_Serie_Para_Fra_Rectificativas) AN"& _ 
                "D ([Disenyo_Albaranes_Compra] = @Original_Disenyo_Albaranes_Compra) AND ([Diseny"& _ 
                "os_Pedidos_Compra] = @Original_Disenyos_Pedidos_Compra) AND ([Seleccionar_Diseny"& _ 
                "o_AlImprimir] = @Original_Seleccionar_Disenyo_AlImprimir) AND ([Almacen_Venta] ="& _ 
                " @Original_Almacen_Venta) AND ([Almacen_Compra] = @Original_Almacen_Compra) AND ("& _ 
                "[Avisar_Cambio_Precio_Compra] = @Original_Avisar_Cambio_Precio_Compra) AND ([Cod"& _ 
                "igo_Iva] = @Original_Codigo_Iva) AND ([Serie_Bloqueada_Para_Presupuestos_Venta] ="& _ 
                " @Original_Serie_Bloqueada_Para_Presupuestos_Venta) AND ([Serie_Bloqueada_Para_P"& _ 
                "edidos_Venta] = @Original_Serie_Bloqueada_Para_Pedidos_Venta) AND ([Serie_Bloquea"& _ 
                "da_Para_Albaranes_Venta] = @Original_Serie_Bloqueada_Para_Albaranes_Venta) AND (["& _ 
                "Serie_Bloqueada_Para_Facturas_Venta] = @Original_Serie_Bloqueada_Para_Facturas_Ve"& _ 
                "nta) AND ([Disenyo_RecibosSEPA] = @Original_Disenyo_RecibosSEPA) AND ([Comentario"& _ 
                "_Repeticion_FacturasVenta] = @Original_Comentario_Repeticion_FacturasVenta) AND ("& _ 
                "[CodSignaturaDigital] = @Original_CodSignaturaDigital) AND ([Serie_Bloqueada_Para"& _ 
                "_Pedidos_Compras] = @Original_Serie_Bloqueada_Para_Pedidos_Compras) AND ([Serie_"& _ 
                "Bloqueada_Para_Albaranes_Compras] = @Original_Serie_Bloqueada_Para_Albaranes_Com"& _ 
                "pras) AND ([Serie_Bloqueada_Para_Facturas_Compras] = @Original_Serie_Bloqueada_P"& _ 
                "ara_Facturas_Compras) AND ([Serie_Inactiva] = @Original_Serie_Inactiva) AND ([Ven"& _ 
                "dedorNIF] = @Original_VendedorNIF) AND ([Vencimientos_PorFechaFra_FechaOperacion]"& _ 
                " = @Original_Vencimientos_PorFechaFra_FechaOperacion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Descripcio"& _ 
                "n, Contador_Pedidos_Compra, Contador_Albaranes_Compras, Contador_Facturas_Compra"& _ 
                ", Contadores_Presupuestos_Venta, Contadores_Pedidos_Venta, Contadores_Albaranes_"& _ 
                "Venta, Contadores_Facturas_Venta, Iva_Incluidor_Venta, Iva_Articulo_o_Iva_Client"& _ 
                "e_Ventas, Num_Copias_Facturas_Ventas, Disenyos_Presupuestos_Venta, Disenyos_Pedi"& _ 
                "dos_Venta, Disenyos_Albaranes_Venta, Disenyos_Facturas_Venta, Permitir_Procesar_"& _ 
                "PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, Permitir_Procesar_Presupuesto"& _ 
                "sDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_PedidosDeUnaSerie_A_"& _ 
                "AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeO"& _ 
                "traSerie_Ventas, Cambiar_Presupuestos_De_Serie_Ventas, Cambiar_Pedidos_De_Serie_"& _ 
                "Ventas, Cambiar_Albaranes_De_Serie_Ventas, Cambiar_Pedidos_De_Serie_Compras, Cam"& _ 
                "biar_Albaranes_De_Serie_Compras, Direccion, Nif, Nombre_Comercial, Nombre_Empres"& _ 
                "a, Poblacion, Recibir_Albaranes_De_Otra_Serie_Compras, Recibir_Albaranes_De_Otra_"& _ 
                "Serie_Ventas, Recibir_Pedidos_De_Otra_Serie_Compras, Recibir_Pedidos_De_Otra_Ser"& _ 
                "ie_Ventas, Recibir_Presupuestos_De_Otra_Serie_Ventas, Telefonos, Disenyo_Albaran"& _ 
                "es_NOValorados_Venta, Disenyo_Recibos, Contadores_Pedidos_Programados, Serie_Para"& _ 
                "_Fra_Rectificativas, Disenyo_Albaranes_Compra, Disenyos_Pedidos_Compra, Selecciona"& _ 
                "r_Disenyo_AlImprimir, Almacen_Venta, Almacen_Compra, Avisar_Cambio_Precio_Compra,"& _ 
                " Codigo_Iva, Serie_Bloqueada_Para_Presupuestos_Venta, Serie_Bloqueada_Para_Pedido"& _ 
                "s_Venta, Serie_Bloqueada_Para_Albaranes_Venta, Serie_Bloqueada_Para_Facturas_Ven"& _ 
                "ta, Disenyo_RecibosSEPA, Comentario_Repeticion_FacturasVenta, CodSignaturaDigital"& _ 
                ", Serie_Bloqueada_Para_Pedidos_Compras, Serie_Bloqueada_Para_Albaranes_Compras, S"& _ 
                "erie_Bloqueada_Para_Facturas_Compras, Serie_Inactiva, VendedorNIF, Vencimientos_P"& _ 
                "orFechaFra_FechaOperacion FROM Series WHERE (Serie = @Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_Pedidos_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Pedidos_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_Albaranes_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Albaranes_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contador_Facturas_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Facturas_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Presupuestos_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Presupuestos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Pedidos_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Pedidos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Albaranes_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Albaranes_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Facturas_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Incluidor_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluidor_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva_Articulo_o_Iva_Cliente_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Iva_Articulo_o_Iva_Cliente_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Copias_Facturas_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Copias_Facturas_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Presupuestos_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Presupuestos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Pedidos_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Pedidos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Albaranes_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Albaranes_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Facturas_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Presupuestos_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Presupuestos_De_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Pedidos_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Pedidos_De_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Albaranes_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Albaranes_De_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Pedidos_De_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Pedidos_De_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cambiar_Albaranes_De_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Albaranes_De_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Empresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Albaranes_De_Otra_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Albaranes_De_Otra_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Albaranes_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Albaranes_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Pedidos_De_Otra_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Pedidos_De_Otra_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Pedidos_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Pedidos_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recibir_Presupuestos_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Presupuestos_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefonos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Albaranes_NOValorados_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Albaranes_NOValorados_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Recibos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Recibos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contadores_Pedidos_Programados", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Pedidos_Programados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Para_Fra_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Para_Fra_Rectificativas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Albaranes_Compra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Albaranes_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyos_Pedidos_Compra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Pedidos_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Seleccionar_Disenyo_AlImprimir", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seleccionar_Disenyo_AlImprimir", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Avisar_Cambio_Precio_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Cambio_Precio_Compra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Presupuestos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Presupuestos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Pedidos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Pedidos_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Albaranes_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Albaranes_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_RecibosSEPA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_RecibosSEPA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Repeticion_FacturasVenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Repeticion_FacturasVenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodSignaturaDigital", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodSignaturaDigital", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Pedidos_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Pedidos_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Albaranes_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Albaranes_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Bloqueada_Para_Facturas_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Facturas_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Inactiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Inactiva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vencimientos_PorFechaFra_FechaOperacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Vencimientos_PorFechaFra_FechaOperacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_Pedidos_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Pedidos_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_Albaranes_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Albaranes_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contador_Facturas_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contador_Facturas_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Presupuestos_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Presupuestos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Pedidos_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Pedidos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Albaranes_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Albaranes_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Facturas_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Incluidor_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva_Incluidor_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva_Articulo_o_Iva_Cliente_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Iva_Articulo_o_Iva_Cliente_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Copias_Facturas_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Num_Copias_Facturas_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Presupuestos_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Presupuestos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Pedidos_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Pedidos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Albaranes_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Albaranes_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Facturas_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Presupuestos_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Presupuestos_De_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Pedidos_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Pedidos_De_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Albaranes_De_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Albaranes_De_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Pedidos_De_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Pedidos_De_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cambiar_Albaranes_De_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cambiar_Albaranes_De_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Empresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Albaranes_De_Otra_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Albaranes_De_Otra_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Albaranes_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Albaranes_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Pedidos_De_Otra_Serie_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Pedidos_De_Otra_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Pedidos_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Pedidos_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recibir_Presupuestos_De_Otra_Serie_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recibir_Presupuestos_De_Otra_Serie_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefonos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Albaranes_NOValorados_Venta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Albaranes_NOValorados_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Recibos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Recibos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contadores_Pedidos_Programados", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Contadores_Pedidos_Programados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Para_Fra_Rectificativas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Para_Fra_Rectificativas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Albaranes_Compra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Albaranes_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyos_Pedidos_Compra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyos_Pedidos_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Seleccionar_Disenyo_AlImprimir", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Seleccionar_Disenyo_AlImprimir", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen_Venta", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen_Compra", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Avisar_Cambio_Precio_Compra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Cambio_Precio_Compra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Presupuestos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Presupuestos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Pedidos_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Pedidos_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Albaranes_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Albaranes_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_RecibosSEPA", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_RecibosSEPA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Repeticion_FacturasVenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Repeticion_FacturasVenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodSignaturaDigital", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodSignaturaDigital", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Pedidos_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Pedidos_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Albaranes_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Albaranes_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Bloqueada_Para_Facturas_Compras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Bloqueada_Para_Facturas_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Inactiva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Inactiva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VendedorNIF", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VendedorNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vencimientos_PorFechaFra_FechaOperacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Vencimientos_PorFechaFra_FechaOperacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
    End Class
    
End Namespace
