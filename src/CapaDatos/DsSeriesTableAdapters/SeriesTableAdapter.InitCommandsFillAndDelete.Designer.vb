Option Strict Off
Option Explicit On

Namespace DsSeriesTableAdapters
    
    Partial Public Class SeriesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, Descripcion, Contador_Pedidos_Compra, Contador_Albaranes_Co"& _ 
                "mpras, Contador_Facturas_Compra, Contadores_Presupuestos_Venta, Contadores_Pedido"& _ 
                "s_Venta, Contadores_Albaranes_Venta, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Contadores_Factura"& _ 
                "s_Venta, Iva_Incluidor_Venta, Iva_Articulo_o_Iva_Cliente_Ventas, Num_Copias_Factu"& _ 
                "ras_Ventas, Disenyos_Presupuestos_Venta, Disenyos_Pedidos_Venta, Disenyos_Albaran"& _ 
                "es_Venta, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Disenyos_Facturas_Venta, Permitir_Procesar_Presupuest"& _ 
                "osDeUnaSerie_A_PedidosDeOtraSerie_Ventas, Permitir_Procesar_PresupuestosDeUnaSeri"& _ 
                "e_A_AlbaranesDeOtraSerie_Ventas, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Permitir_Procesar_PedidosD"& _ 
                "eUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_AlbaranesDeUnaSerie_A_"& _ 
                "FacturasDeOtraSerie_Ventas, Cambiar_Presupuestos_De_Serie_Ventas, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Cam"& _ 
                "biar_Pedidos_De_Serie_Ventas, Cambiar_Albaranes_De_Serie_Ventas, Cambiar_Pedidos_"& _ 
                "De_Serie_Compras, Cambiar_Albaranes_De_Serie_Compras, Direccion, Nif, Nombre_Com"& _ 
                "ercial, Nombre_Empresa, Poblacion, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Recibir_Albaranes"& _ 
                "_De_Otra_Serie_Compras, Recibir_Albaranes_De_Otra_Serie_Ventas, Recibir_Pedidos_D"& _ 
                "e_Otra_Serie_Compras, Recibir_Pedidos_De_Otra_Serie_Ventas, Recibir_Presupuestos_"& _ 
                "De_Otra_Serie_Ventas, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Telefonos, Disenyo_Albaranes_NOValor"& _ 
                "ados_Venta, Disenyo_Recibos, Contadores_Pedidos_Programados, Serie_Para_Fra_Rect"& _ 
                "ificativas, Disenyo_Albaranes_Compra, Disenyos_Pedidos_Compra, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Sel"& _ 
                "eccionar_Disenyo_AlImprimir, Almacen_Venta, Almacen_Compra, Avisar_Cambio_Precio_"& _ 
                "Compra, Codigo_Iva, Serie_Bloqueada_Para_Presupuestos_Venta, Serie_Bloqueada_Par"& _ 
                "a_Pedidos_Venta, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Serie_Bloqueada_Para_Albaranes_Venta, Serie_B"& _ 
                "loqueada_Para_Facturas_Venta, Disenyo_RecibosSEPA, Comentario_Repeticion_FacturasV"& _ 
                "enta, CodSignaturaDigital, Serie_Bloqueada_Para_Pedidos_Compras, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         "& _ 
                "Serie_Bloqueada_Para_Albaranes_Compras, Serie_Bloqueada_Para_Facturas_Compras, Se"& _ 
                "rie_Inactiva, VendedorNIF, Vencimientos_PorFechaFra_FechaOperacion" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Seri" & _ 
                "es"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsSeries.SeriesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsSeries.SeriesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsSeries.SeriesDataTable = New DsSeries.SeriesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsSeries.SeriesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsSeries) As Integer
            Return Me.Adapter.Update(dataSet, "Series")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_Serie As String,  _
                    ByVal Original_Descripcion As String,  _
                    ByVal Original_Contador_Pedidos_Compra As Decimal,  _
                    ByVal Original_Contador_Albaranes_Compras As Decimal,  _
                    ByVal Original_Contador_Facturas_Compra As Decimal,  _
                    ByVal Original_Contadores_Presupuestos_Venta As Decimal,  _
                    ByVal Original_Contadores_Pedidos_Venta As Decimal,  _
                    ByVal Original_Contadores_Albaranes_Venta As Decimal,  _
                    ByVal Original_Contadores_Facturas_Venta As Decimal,  _
                    ByVal Original_Iva_Incluidor_Venta As Boolean,  _
                    ByVal Original_Iva_Articulo_o_Iva_Cliente_Ventas As Decimal,  _
                    ByVal Original_Num_Copias_Facturas_Ventas As Decimal,  _
                    ByVal Original_Disenyos_Presupuestos_Venta As String,  _
                    ByVal Original_Disenyos_Pedidos_Venta As String,  _
                    ByVal Original_Disenyos_Albaranes_Venta As String,  _
                    ByVal Original_Disenyos_Facturas_Venta As String,  _
                    ByVal Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas As Boolean,  _
                    ByVal Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean,  _
                    ByVal Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean,  _
                    ByVal Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas As Boolean,  _
                    ByVal Original_Cambiar_Presupuestos_De_Serie_Ventas As Boolean,  _
                    ByVal Original_Cambiar_Pedidos_De_Serie_Ventas As Boolean,  _
                    ByVal Original_Cambiar_Albaranes_De_Serie_Ventas As Boolean,  _
                    ByVal Original_Cambiar_Pedidos_De_Serie_Compras As Boolean,  _
                    ByVal Original_Cambiar_Albaranes_De_Serie_Compras As Boolean,  _
                    ByVal Original_Direccion As String,  _
                    ByVal Original_Nif As String,  _
                    ByVal Original_Nombre_Comercial As String,  _
                    ByVal Original_Nombre_Empresa As String,  _
                    ByVal Original_Poblacion As String,  _
                    ByVal Original_Recibir_Albaranes_De_Otra_Serie_Compras As Boolean,  _
                    ByVal Original_Recibir_Albaranes_De_Otra_Serie_Ventas As Boolean,  _
                    ByVal Original_Recibir_Pedidos_De_Otra_Serie_Compras As Boolean,  _
                    ByVal Original_Recibir_Pedidos_De_Otra_Serie_Ventas As Boolean,  _
                    ByVal Original_Recibir_Presupuestos_De_Otra_Serie_Ventas As Boolean,  _
                    ByVal Original_Telefonos As String,  _
                    ByVal Original_Disenyo_Albaranes_NOValorados_Venta As String,  _
                    ByVal Original_Disenyo_Recibos As String,  _
                    ByVal Original_Contadores_Pedidos_Programados As Decimal,  _
                    ByVal Original_Serie_Para_Fra_Rectificativas As Boolean,  _
                    ByVal Original_Disenyo_Albaranes_Compra As String,  _
                    ByVal Original_Disenyos_Pedidos_Compra As String,  _
                    ByVal Original_Seleccionar_Disenyo_AlImprimir As Boolean,  _
                    ByVal Original_Almacen_Venta As Decimal,  _
                    ByVal Original_Almacen_Compra As Decimal,  _
                    ByVal Original_Avisar_Cambio_Precio_Compra As Boolean,  _
                    ByVal Original_Codigo_Iva As Decimal,  _
                    ByVal Original_Serie_Bloqueada_Para_Presupuestos_Venta As Boolean,  _
                    ByVal Original_Serie_Bloqueada_Para_Pedidos_Venta As Boolean,  _
                    ByVal Original_Serie_Bloqueada_Para_Albaranes_Venta As Boolean,  _
                    ByVal Original_Serie_Bloqueada_Para_Facturas_Venta As Boolean,  _
                    ByVal Original_Disenyo_RecibosSEPA As String,  _
                    ByVal Original_Comentario_Repeticion_FacturasVenta As String,  _
                    ByVal Original_CodSignaturaDigital As Decimal,  _
                    ByVal Original_Serie_Bloqueada_Para_Pedidos_Compras As Boolean,  _
                    ByVal Original_Serie_Bloqueada_Para_Albaranes_Compras As Boolean,  _
                    ByVal Original_Serie_Bloqueada_Para_Facturas_Compras As Boolean,  _
                    ByVal Original_Serie_Inactiva As Boolean,  _
                    ByVal Original_VendedorNIF As String,  _
                    ByVal Original_Vencimientos_PorFechaFra_FechaOperacion As Decimal) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Contador_Pedidos_Compra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Contador_Albaranes_Compras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Contador_Facturas_Compra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Contadores_Presupuestos_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Contadores_Pedidos_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Contadores_Albaranes_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Contadores_Facturas_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Iva_Incluidor_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Iva_Articulo_o_Iva_Cliente_Ventas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Num_Copias_Facturas_Ventas,Decimal)
            If (Original_Disenyos_Presupuestos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Presupuestos_Venta")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Disenyos_Presupuestos_Venta,String)
            End If
            If (Original_Disenyos_Pedidos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Pedidos_Venta")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Disenyos_Pedidos_Venta,String)
            End If
            If (Original_Disenyos_Albaranes_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Albaranes_Venta")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Disenyos_Albaranes_Venta,String)
            End If
            If (Original_Disenyos_Facturas_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Facturas_Venta")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Disenyos_Facturas_Venta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Cambiar_Presupuestos_De_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Cambiar_Pedidos_De_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Cambiar_Albaranes_De_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Cambiar_Pedidos_De_Serie_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Cambiar_Albaranes_De_Serie_Compras,Boolean)
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Direccion,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Nif,String)
            End If
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Empresa")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Nombre_Empresa,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Poblacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Recibir_Albaranes_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Recibir_Albaranes_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Recibir_Pedidos_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Recibir_Pedidos_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Recibir_Presupuestos_De_Otra_Serie_Ventas,Boolean)
            If (Original_Telefonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefonos")
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Telefonos,String)
            End If
            If (Original_Disenyo_Albaranes_NOValorados_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Albaranes_NOValorados_Venta")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Disenyo_Albaranes_NOValorados_Venta,String)
            End If
            If (Original_Disenyo_Recibos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Recibos")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Disenyo_Recibos,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Contadores_Pedidos_Programados,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Serie_Para_Fra_Rectificativas,Boolean)
            If (Original_Disenyo_Albaranes_Compra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_Albaranes_Compra")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Disenyo_Albaranes_Compra,String)
            End If
            If (Original_Disenyos_Pedidos_Compra Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Pedidos_Compra")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Disenyos_Pedidos_Compra,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Seleccionar_Disenyo_AlImprimir,Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Almacen_Venta,Decimal)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Almacen_Compra,Decimal)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Avisar_Cambio_Precio_Compra,Boolean)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Codigo_Iva,Decimal)
            Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Serie_Bloqueada_Para_Presupuestos_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Serie_Bloqueada_Para_Pedidos_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_Serie_Bloqueada_Para_Albaranes_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_Serie_Bloqueada_Para_Facturas_Venta,Boolean)
            If (Original_Disenyo_RecibosSEPA Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyo_RecibosSEPA")
            Else
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_Disenyo_RecibosSEPA,String)
            End If
            If (Original_Comentario_Repeticion_FacturasVenta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario_Repeticion_FacturasVenta")
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_Comentario_Repeticion_FacturasVenta,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_CodSignaturaDigital,Decimal)
            Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Serie_Bloqueada_Para_Pedidos_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Serie_Bloqueada_Para_Albaranes_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Serie_Bloqueada_Para_Facturas_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Serie_Inactiva,Boolean)
            If (Original_VendedorNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_VendedorNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_VendedorNIF,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Vencimientos_PorFechaFra_FechaOperacion,Decimal)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
