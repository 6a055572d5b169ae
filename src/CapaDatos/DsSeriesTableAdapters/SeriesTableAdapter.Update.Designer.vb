Namespace DsSeriesTableAdapters
    
    Partial Public Class SeriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)>  _
        Public Overloads Overridable Function Update(ByVal Serie As String, ByVal Descripcion As String, ByVal Contador_Pedidos_Compra As Decimal, ByVal Contador_Albaranes_Compras As Decimal, ByVal Contador_Facturas_Compra As Decimal, ByVal Contadores_Presupuestos_Venta As Decimal, ByVal Contadores_Pedidos_Venta As Decimal, ByVal Contadores_Albaranes_Venta As Decimal, ByVal Contadores_Facturas_Venta As Decimal, ByVal Iva_Incluidor_Venta As Boolean, ByVal Iva_Articulo_o_Iva_Cliente_Ventas As Decimal, ByVal Num_Copias_Facturas_Ventas As Decimal, ByVal Disenyos_Presupuestos_Venta As String, ByVal Disenyos_Pedidos_Venta As String, ByVal Disenyos_Albaranes_Venta As String, ByVal Disenyos_Facturas_Venta As String, ByVal Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas As Boolean, ByVal Cambiar_Presupuestos_De_Serie_Ventas As Boolean, ByVal Cambiar_Pedidos_De_Serie_Ventas As Boolean, ByVal Cambiar_Albaranes_De_Serie_Ventas As Boolean, ByVal Cambiar_Pedidos_De_Serie_Compras As Boolean, ByVal Cambiar_Albaranes_De_Serie_Compras As Boolean, ByVal Direccion As String, ByVal Nif As String, ByVal Nombre_Comercial As String, ByVal Nombre_Empresa As String, ByVal Poblacion As String, ByVal Recibir_Albaranes_De_Otra_Serie_Compras As Boolean, ByVal Recibir_Albaranes_De_Otra_Serie_Ventas As Boolean, ByVal Recibir_Pedidos_De_Otra_Serie_Compras As Boolean, ByVal Recibir_Pedidos_De_Otra_Serie_Ventas As Boolean, ByVal Recibir_Presupuestos_De_Otra_Serie_Ventas As Boolean, ByVal Telefonos As String, ByVal Disenyo_Albaranes_NOValorados_Venta As String, ByVal Disenyo_Recibos As String, ByVal Contadores_Pedidos_Programados As Decimal, ByVal Serie_Para_Fra_Rectificativas As Boolean, ByVal Disenyo_Albaranes_Compra As String, ByVal Disenyos_Pedidos_Compra As String, ByVal Seleccionar_Disenyo_AlImprimir As Boolean, ByVal Almacen_Venta As Decimal, ByVal Almacen_Compra As Decimal, ByVal Avisar_Cambio_Precio_Compra As Boolean, ByVal Codigo_Iva As Decimal, ByVal Serie_Bloqueada_Para_Presupuestos_Venta As Boolean, ByVal Serie_Bloqueada_Para_Pedidos_Venta As Boolean, ByVal Serie_Bloqueada_Para_Albaranes_Venta As Boolean, ByVal Serie_Bloqueada_Para_Facturas_Venta As Boolean, ByVal Disenyo_RecibosSEPA As String, ByVal Comentario_Repeticion_FacturasVenta As String, ByVal CodSignaturaDigital As Decimal, ByVal Serie_Bloqueada_Para_Pedidos_Compras As Boolean, ByVal Serie_Bloqueada_Para_Albaranes_Compras As Boolean, ByVal Serie_Bloqueada_Para_Facturas_Compras As Boolean, ByVal Serie_Inactiva As Boolean, ByVal VendedorNIF As String, ByVal Vencimientos_PorFechaFra_FechaOperacion As Decimal, ByVal Original_Serie As String, ByVal Original_Descripcion As String, ByVal Original_Contador_Pedidos_Compra As Decimal, ByVal Original_Contador_Albaranes_Compras As Decimal, ByVal Original_Contador_Facturas_Compra As Decimal, ByVal Original_Contadores_Presupuestos_Venta As Decimal, ByVal Original_Contadores_Pedidos_Venta As Decimal, ByVal Original_Contadores_Albaranes_Venta As Decimal, ByVal Original_Contadores_Facturas_Venta As Decimal, ByVal Original_Iva_Incluidor_Venta As Boolean, ByVal Original_Iva_Articulo_o_Iva_Cliente_Ventas As Decimal, ByVal Original_Num_Copias_Facturas_Ventas As Decimal, ByVal Original_Disenyos_Presupuestos_Venta As String, ByVal Original_Disenyos_Pedidos_Venta As String, ByVal Original_Disenyos_Albaranes_Venta As String, ByVal Original_Disenyos_Facturas_Venta As String, ByVal Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas As Boolean, ByVal Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean, ByVal Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean, ByVal Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas As Boolean, ByVal Original_Cambiar_Presupuestos_De_Serie_Ventas As Boolean, ByVal Original_Cambiar_Pedidos_De_Serie_Ventas As Boolean, ByVal Original_Cambiar_Albaranes_De_Serie_Ventas As Boolean, ByVal Original_Cambiar_Pedidos_De_Serie_Compras As Boolean, ByVal Original_Cambiar_Albaranes_De_Serie_Compras As Boolean, ByVal Original_Direccion As String, ByVal Original_Nif As String, ByVal Original_Nombre_Comercial As String, ByVal Original_Nombre_Empresa As String, ByVal Original_Poblacion As String, ByVal Original_Recibir_Albaranes_De_Otra_Serie_Compras As Boolean, ByVal Original_Recibir_Albaranes_De_Otra_Serie_Ventas As Boolean, ByVal Original_Recibir_Pedidos_De_Otra_Serie_Compras As Boolean, ByVal Original_Recibir_Pedidos_De_Otra_Serie_Ventas As Boolean, ByVal Original_Recibir_Presupuestos_De_Otra_Serie_Ventas As Boolean, ByVal Original_Telefonos As String, ByVal Original_Disenyo_Albaranes_NOValorados_Venta As String, ByVal Original_Disenyo_Recibos As String, ByVal Original_Contadores_Pedidos_Programados As Decimal, ByVal Original_Serie_Para_Fra_Rectificativas As Boolean, ByVal Original_Disenyo_Albaranes_Compra As String, ByVal Original_Disenyos_Pedidos_Compra As String, ByVal Original_Seleccionar_Disenyo_AlImprimir As Boolean, ByVal Original_Almacen_Venta As Decimal, ByVal Original_Almacen_Compra As Decimal, ByVal Original_Avisar_Cambio_Precio_Compra As Boolean, ByVal Original_Codigo_Iva As Decimal, ByVal Original_Serie_Bloqueada_Para_Presupuestos_Venta As Boolean, ByVal Original_Serie_Bloqueada_Para_Pedidos_Venta As Boolean, ByVal Original_Serie_Bloqueada_Para_Albaranes_Venta As Boolean, ByVal Original_Serie_Bloqueada_Para_Facturas_Venta As Boolean, ByVal Original_Disenyo_RecibosSEPA As String, ByVal Original_Comentario_Repeticion_FacturasVenta As String, ByVal Original_CodSignaturaDigital As Decimal, ByVal Original_Serie_Bloqueada_Para_Pedidos_Compras As Boolean, ByVal Original_Serie_Bloqueada_Para_Albaranes_Compras As Boolean, ByVal Original_Serie_Bloqueada_Para_Facturas_Compras As Boolean, ByVal Original_Serie_Inactiva As Boolean, ByVal Original_VendedorNIF As String, ByVal Original_Vencimientos_PorFechaFra_FechaOperacion As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Contador_Pedidos_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Contador_Albaranes_Compras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Contador_Facturas_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Contadores_Presupuestos_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Contadores_Pedidos_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Contadores_Albaranes_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Contadores_Facturas_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Iva_Incluidor_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Iva_Articulo_o_Iva_Cliente_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Num_Copias_Facturas_Ventas,Decimal)
            If (Disenyos_Presupuestos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Presupuestos_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Disenyos_Presupuestos_Venta,String)
            End If
            If (Disenyos_Pedidos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Pedidos_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Disenyos_Pedidos_Venta,String)
            End If
            If (Disenyos_Albaranes_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Albaranes_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Disenyos_Albaranes_Venta,String)
            End If
            If (Disenyos_Facturas_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Facturas_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Disenyos_Facturas_Venta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Cambiar_Presupuestos_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Cambiar_Pedidos_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Cambiar_Albaranes_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Cambiar_Pedidos_De_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Cambiar_Albaranes_De_Serie_Compras,Boolean)
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Direccion,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Nif,String)
            End If
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Nombre_Comercial,String)
            End If
            If (Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Empresa")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Nombre_Empresa,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Poblacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Recibir_Albaranes_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Recibir_Albaranes_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Recibir_Pedidos_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Recibir_Pedidos_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Recibir_Presupuestos_De_Otra_Serie_Ventas,Boolean)
            If (Telefonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefonos")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Telefonos,String)
            End If
            If (Disenyo_Albaranes_NOValorados_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Albaranes_NOValorados_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Disenyo_Albaranes_NOValorados_Venta,String)
            End If
            If (Disenyo_Recibos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Recibos")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Disenyo_Recibos,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Contadores_Pedidos_Programados,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Serie_Para_Fra_Rectificativas,Boolean)
            If (Disenyo_Albaranes_Compra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Albaranes_Compra")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Disenyo_Albaranes_Compra,String)
            End If
            If (Disenyos_Pedidos_Compra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Pedidos_Compra")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Disenyos_Pedidos_Compra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Seleccionar_Disenyo_AlImprimir,Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Almacen_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Almacen_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Avisar_Cambio_Precio_Compra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Codigo_Iva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Serie_Bloqueada_Para_Presupuestos_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Serie_Bloqueada_Para_Pedidos_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Serie_Bloqueada_Para_Albaranes_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Serie_Bloqueada_Para_Facturas_Venta,Boolean)
            If (Disenyo_RecibosSEPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_RecibosSEPA")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Disenyo_RecibosSEPA,String)
            End If
            If (Comentario_Repeticion_FacturasVenta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Repeticion_FacturasVenta")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Comentario_Repeticion_FacturasVenta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(CodSignaturaDigital,Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Serie_Bloqueada_Para_Pedidos_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Serie_Bloqueada_Para_Albaranes_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Serie_Bloqueada_Para_Facturas_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Serie_Inactiva,Boolean)
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(VendedorNIF,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Vencimientos_PorFechaFra_FechaOperacion,Decimal)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Serie,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Contador_Pedidos_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Contador_Albaranes_Compras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Contador_Facturas_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Contadores_Presupuestos_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Contadores_Pedidos_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Contadores_Albaranes_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Contadores_Facturas_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Iva_Incluidor_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Iva_Articulo_o_Iva_Cliente_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Num_Copias_Facturas_Ventas,Decimal)
            If (Original_Disenyos_Presupuestos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Presupuestos_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Disenyos_Presupuestos_Venta,String)
            End If
            If (Original_Disenyos_Pedidos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Pedidos_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Disenyos_Pedidos_Venta,String)
            End If
            If (Original_Disenyos_Albaranes_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Albaranes_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Disenyos_Albaranes_Venta,String)
            End If
            If (Original_Disenyos_Facturas_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Facturas_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Disenyos_Facturas_Venta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Cambiar_Presupuestos_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Cambiar_Pedidos_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Cambiar_Albaranes_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Cambiar_Pedidos_De_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Cambiar_Albaranes_De_Serie_Compras,Boolean)
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Direccion,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Nif,String)
            End If
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Empresa")
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_Nombre_Empresa,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Poblacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Recibir_Albaranes_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Recibir_Albaranes_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Recibir_Pedidos_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Recibir_Pedidos_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Recibir_Presupuestos_De_Otra_Serie_Ventas,Boolean)
            If (Original_Telefonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefonos")
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Telefonos,String)
            End If
            If (Original_Disenyo_Albaranes_NOValorados_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Albaranes_NOValorados_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Disenyo_Albaranes_NOValorados_Venta,String)
            End If
            If (Original_Disenyo_Recibos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Recibos")
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Disenyo_Recibos,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Contadores_Pedidos_Programados,Decimal)
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Serie_Para_Fra_Rectificativas,Boolean)
            If (Original_Disenyo_Albaranes_Compra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Albaranes_Compra")
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_Disenyo_Albaranes_Compra,String)
            End If
            If (Original_Disenyos_Pedidos_Compra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Pedidos_Compra")
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_Disenyos_Pedidos_Compra,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(102).Value = CType(Original_Seleccionar_Disenyo_AlImprimir,Boolean)
            Me.Adapter.UpdateCommand.Parameters(103).Value = CType(Original_Almacen_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(104).Value = CType(Original_Almacen_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(105).Value = CType(Original_Avisar_Cambio_Precio_Compra,Boolean)
            Me.Adapter.UpdateCommand.Parameters(106).Value = CType(Original_Codigo_Iva,Decimal)
            Me.Adapter.UpdateCommand.Parameters(107).Value = CType(Original_Serie_Bloqueada_Para_Presupuestos_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(108).Value = CType(Original_Serie_Bloqueada_Para_Pedidos_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(109).Value = CType(Original_Serie_Bloqueada_Para_Albaranes_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(110).Value = CType(Original_Serie_Bloqueada_Para_Facturas_Venta,Boolean)
            If (Original_Disenyo_RecibosSEPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_RecibosSEPA")
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(Original_Disenyo_RecibosSEPA,String)
            End If
            If (Original_Comentario_Repeticion_FacturasVenta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Repeticion_FacturasVenta")
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(Original_Comentario_Repeticion_FacturasVenta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(113).Value = CType(Original_CodSignaturaDigital,Decimal)
            Me.Adapter.UpdateCommand.Parameters(114).Value = CType(Original_Serie_Bloqueada_Para_Pedidos_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(115).Value = CType(Original_Serie_Bloqueada_Para_Albaranes_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(116).Value = CType(Original_Serie_Bloqueada_Para_Facturas_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(117).Value = CType(Original_Serie_Inactiva,Boolean)
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(Original_VendedorNIF,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(119).Value = CType(Original_Vencimientos_PorFechaFra_FechaOperacion,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
