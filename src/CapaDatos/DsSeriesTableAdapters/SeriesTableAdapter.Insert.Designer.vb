Option Strict Off
Option Explicit On

Namespace DsSeriesTableAdapters
    
    Partial Public Class SeriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Serie As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Contador_Pedidos_Compra As Decimal,  _
                    ByVal Contador_Albaranes_Compras As Decimal,  _
                    ByVal Contador_Facturas_Compra As Decimal,  _
                    ByVal Contadores_Presupuestos_Venta As Decimal,  _
                    ByVal Contadores_Pedidos_Venta As Decimal,  _
                    ByVal Contadores_Albaranes_Venta As Decimal,  _
                    ByVal Contadores_Facturas_Venta As Decimal,  _
                    ByVal Iva_Incluidor_Venta As Boolean,  _
                    ByVal Iva_Articulo_o_Iva_Cliente_Ventas As Decimal,  _
                    ByVal Num_Copias_Facturas_Ventas As Decimal,  _
                    ByVal Disenyos_Presupuestos_Venta As String,  _
                    ByVal Disenyos_Pedidos_Venta As String,  _
                    ByVal Disenyos_Albaranes_Venta As String,  _
                    ByVal Disenyos_Facturas_Venta As String,  _
                    ByVal Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas As Boolean,  _
                    ByVal Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean,  _
                    ByVal Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean,  _
                    ByVal Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas As Boolean,  _
                    ByVal Cambiar_Presupuestos_De_Serie_Ventas As Boolean,  _
                    ByVal Cambiar_Pedidos_De_Serie_Ventas As Boolean,  _
                    ByVal Cambiar_Albaranes_De_Serie_Ventas As Boolean,  _
                    ByVal Cambiar_Pedidos_De_Serie_Compras As Boolean,  _
                    ByVal Cambiar_Albaranes_De_Serie_Compras As Boolean,  _
                    ByVal Direccion As String,  _
                    ByVal Nif As String,  _
                    ByVal Nombre_Comercial As String,  _
                    ByVal Nombre_Empresa As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Recibir_Albaranes_De_Otra_Serie_Compras As Boolean,  _
                    ByVal Recibir_Albaranes_De_Otra_Serie_Ventas As Boolean,  _
                    ByVal Recibir_Pedidos_De_Otra_Serie_Compras As Boolean,  _
                    ByVal Recibir_Pedidos_De_Otra_Serie_Ventas As Boolean,  _
                    ByVal Recibir_Presupuestos_De_Otra_Serie_Ventas As Boolean,  _
                    ByVal Telefonos As String,  _
                    ByVal Disenyo_Albaranes_NOValorados_Venta As String,  _
                    ByVal Disenyo_Recibos As String,  _
                    ByVal Contadores_Pedidos_Programados As Decimal,  _
                    ByVal Serie_Para_Fra_Rectificativas As Boolean,  _
                    ByVal Disenyo_Albaranes_Compra As String,  _
                    ByVal Disenyos_Pedidos_Compra As String,  _
                    ByVal Seleccionar_Disenyo_AlImprimir As Boolean,  _
                    ByVal Almacen_Venta As Decimal,  _
                    ByVal Almacen_Compra As Decimal,  _
                    ByVal Avisar_Cambio_Precio_Compra As Boolean,  _
                    ByVal Codigo_Iva As Decimal,  _
                    ByVal Serie_Bloqueada_Para_Presupuestos_Venta As Boolean,  _
                    ByVal Serie_Bloqueada_Para_Pedidos_Venta As Boolean,  _
                    ByVal Serie_Bloqueada_Para_Albaranes_Venta As Boolean,  _
                    ByVal Serie_Bloqueada_Para_Facturas_Venta As Boolean,  _
                    ByVal Disenyo_RecibosSEPA As String,  _
                    ByVal Comentario_Repeticion_FacturasVenta As String,  _
                    ByVal CodSignaturaDigital As Decimal,  _
                    ByVal Serie_Bloqueada_Para_Pedidos_Compras As Boolean,  _
                    ByVal Serie_Bloqueada_Para_Albaranes_Compras As Boolean,  _
                    ByVal Serie_Bloqueada_Para_Facturas_Compras As Boolean,  _
                    ByVal Serie_Inactiva As Boolean,  _
                    ByVal VendedorNIF As String,  _
                    ByVal Vencimientos_PorFechaFra_FechaOperacion As Decimal) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie,String)
            End If
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Contador_Pedidos_Compra,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Contador_Albaranes_Compras,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Contador_Facturas_Compra,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Contadores_Presupuestos_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Contadores_Pedidos_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Contadores_Albaranes_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Contadores_Facturas_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Iva_Incluidor_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Iva_Articulo_o_Iva_Cliente_Ventas,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Num_Copias_Facturas_Ventas,Decimal)
            If (Disenyos_Presupuestos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Presupuestos_Venta")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Disenyos_Presupuestos_Venta,String)
            End If
            If (Disenyos_Pedidos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Pedidos_Venta")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Disenyos_Pedidos_Venta,String)
            End If
            If (Disenyos_Albaranes_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Albaranes_Venta")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Disenyos_Albaranes_Venta,String)
            End If
            If (Disenyos_Facturas_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Facturas_Venta")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Disenyos_Facturas_Venta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Cambiar_Presupuestos_De_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Cambiar_Pedidos_De_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Cambiar_Albaranes_De_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Cambiar_Pedidos_De_Serie_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Cambiar_Albaranes_De_Serie_Compras,Boolean)
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(Direccion,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Nif,String)
            End If
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Nombre_Comercial,String)
            End If
            If (Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Empresa")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Nombre_Empresa,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Poblacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Recibir_Albaranes_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Recibir_Albaranes_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Recibir_Pedidos_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Recibir_Pedidos_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Recibir_Presupuestos_De_Otra_Serie_Ventas,Boolean)
            If (Telefonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefonos")
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(Telefonos,String)
            End If
            If (Disenyo_Albaranes_NOValorados_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Albaranes_NOValorados_Venta")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Disenyo_Albaranes_NOValorados_Venta,String)
            End If
            If (Disenyo_Recibos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Recibos")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Disenyo_Recibos,String)
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Contadores_Pedidos_Programados,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Serie_Para_Fra_Rectificativas,Boolean)
            If (Disenyo_Albaranes_Compra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_Albaranes_Compra")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Disenyo_Albaranes_Compra,String)
            End If
            If (Disenyos_Pedidos_Compra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyos_Pedidos_Compra")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Disenyos_Pedidos_Compra,String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Seleccionar_Disenyo_AlImprimir,Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Almacen_Venta,Decimal)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Almacen_Compra,Decimal)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Avisar_Cambio_Precio_Compra,Boolean)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Codigo_Iva,Decimal)
            Me.Adapter.InsertCommand.Parameters(47).Value = CType(Serie_Bloqueada_Para_Presupuestos_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Serie_Bloqueada_Para_Pedidos_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(Serie_Bloqueada_Para_Albaranes_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(Serie_Bloqueada_Para_Facturas_Venta,Boolean)
            If (Disenyo_RecibosSEPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Disenyo_RecibosSEPA")
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(Disenyo_RecibosSEPA,String)
            End If
            If (Comentario_Repeticion_FacturasVenta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario_Repeticion_FacturasVenta")
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(Comentario_Repeticion_FacturasVenta,String)
            End If
            Me.Adapter.InsertCommand.Parameters(53).Value = CType(CodSignaturaDigital,Decimal)
            Me.Adapter.InsertCommand.Parameters(54).Value = CType(Serie_Bloqueada_Para_Pedidos_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Serie_Bloqueada_Para_Albaranes_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Serie_Bloqueada_Para_Facturas_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Serie_Inactiva,Boolean)
            If (VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("VendedorNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(VendedorNIF,String)
            End If
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Vencimientos_PorFechaFra_FechaOperacion,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
