Namespace DsConversionDatosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SeriesV2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "SeriesV2"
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
            tableMapping.ColumnMappings.Add("Permitir_Retroceder_Facturas_Venta", "Permitir_Retroceder_Facturas_Venta")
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
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Series] WHERE (([Serie] = @Original_Serie) AND "& _ 
                "([Descripcion] = @Original_Descripcion) AND "& _ 
                "([Contador_Pedidos_Compra] = @Original_Contador_Pedidos_Compra) AND "& _ 
                "([Contador_Albaranes_Compras] = @Original_Contador_Albaranes_Compras) AND "& _ 
                "([Contador_Facturas_Compra] = @Original_Contador_Facturas_Compra) AND "& _ 
                "([Contadores_Presupuestos_Venta] = @Original_Contadores_Presupuestos_Venta) AND "& _ 
                "([Contadores_Pedidos_Venta] = @Original_Contadores_Pedidos_Venta) AND "& _ 
                "([Contadores_Albaranes_Venta] = @Original_Contadores_Albaranes_Venta) AND "& _ 
                "([Contadores_Facturas_Venta] = @Original_Contadores_Facturas_Venta) AND "& _ 
                "([Iva_Incluidor_Venta] = @Original_Iva_Incluidor_Venta) AND "& _ 
                "([Iva_Articulo_o_Iva_Cliente_Ventas] = @Original_Iva_Articulo_o_Iva_Cliente_Ventas) AND "& _ 
                "([Num_Copias_Facturas_Ventas] = @Original_Num_Copias_Facturas_Ventas) AND "& _ 
                "([Disenyos_Presupuestos_Venta] = @Original_Disenyos_Presupuestos_Venta) AND "& _ 
                "([Disenyos_Pedidos_Venta] = @Original_Disenyos_Pedidos_Venta) AND "& _ 
                "([Disenyos_Albaranes_Venta] = @Original_Disenyos_Albaranes_Venta) AND "& _ 
                "([Disenyos_Facturas_Venta] = @Original_Disenyos_Facturas_Venta) AND "& _ 
                "([Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas] = @Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas) AND "& _ 
                "([Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas) AND "& _ 
                "([Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas) AND "& _ 
                "([Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas] = @Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas) AND "& _ 
                "([Permitir_Retroceder_Facturas_Venta] = @Original_Permitir_Retroceder_Facturas_Venta) AND "& _ 
                "([Cambiar_Presupuestos_De_Serie_Ventas] = @Original_Cambiar_Presupuestos_De_Serie_Ventas) AND "& _ 
                "([Cambiar_Pedidos_De_Serie_Ventas] = @Original_Cambiar_Pedidos_De_Serie_Ventas) AND "& _ 
                "([Cambiar_Albaranes_De_Serie_Ventas] = @Original_Cambiar_Albaranes_De_Serie_Ventas) AND "& _ 
                "([Cambiar_Pedidos_De_Serie_Compras] = @Original_Cambiar_Pedidos_De_Serie_Compras) AND "& _ 
                "([Cambiar_Albaranes_De_Serie_Compras] = @Original_Cambiar_Albaranes_De_Serie_Compras) AND "& _ 
                "([Direccion] = @Original_Direccion) AND "& _ 
                "([Nif] = @Original_Nif) AND "& _ 
                "([Nombre_Comercial] = @Original_Nombre_Comercial) AND "& _ 
                "([Nombre_Empresa] = @Original_Nombre_Empresa) AND "& _ 
                "([Poblacion] = @Original_Poblacion) AND "& _ 
                "([Recibir_Albaranes_De_Otra_Serie_Compras] = @Original_Recibir_Albaranes_De_Otra_Serie_Compras) AND "& _ 
                "([Recibir_Albaranes_De_Otra_Serie_Ventas] = @Original_Recibir_Albaranes_De_Otra_Serie_Ventas) AND "& _ 
                "([Recibir_Pedidos_De_Otra_Serie_Compras] = @Original_Recibir_Pedidos_De_Otra_Serie_Compras) AND "& _ 
                "([Recibir_Pedidos_De_Otra_Serie_Ventas] = @Original_Recibir_Pedidos_De_Otra_Serie_Ventas) AND "& _ 
                "([Recibir_Presupuestos_De_Otra_Serie_Ventas] = @Original_Recibir_Presupuestos_De_Otra_Serie_Ventas) AND "& _ 
                "([Telefonos] = @Original_Telefonos))"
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
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Retroceder_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Retroceder_Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Series] ([Serie], [Descripcion], [Contador_Pedidos_Compra], [Contador_Albaranes_Compras], "& _ 
                "[Contador_Facturas_Compra], [Contadores_Presupuestos_Venta], [Contadores_Pedidos_Venta], "& _ 
                "[Contadores_Albaranes_Venta], [Contadores_Facturas_Venta], [Iva_Incluidor_Venta], "& _ 
                "[Iva_Articulo_o_Iva_Cliente_Ventas], [Num_Copias_Facturas_Ventas], [Disenyos_Presupuestos_Venta], "& _ 
                "[Disenyos_Pedidos_Venta], [Disenyos_Albaranes_Venta], [Disenyos_Facturas_Venta], "& _ 
                "[Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas], "& _ 
                "[Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas], "& _ 
                "[Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas], "& _ 
                "[Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas], "& _ 
                "[Permitir_Retroceder_Facturas_Venta], [Cambiar_Presupuestos_De_Serie_Ventas], "& _ 
                "[Cambiar_Pedidos_De_Serie_Ventas], [Cambiar_Albaranes_De_Serie_Ventas], "& _ 
                "[Cambiar_Pedidos_De_Serie_Compras], [Cambiar_Albaranes_De_Serie_Compras], "& _ 
                "[Direccion], [Nif], [Nombre_Comercial], [Nombre_Empresa], [Poblacion], "& _ 
                "[Recibir_Albaranes_De_Otra_Serie_Compras], [Recibir_Albaranes_De_Otra_Serie_Ventas], "& _ 
                "[Recibir_Pedidos_De_Otra_Serie_Compras], [Recibir_Pedidos_De_Otra_Serie_Ventas], "& _ 
                "[Recibir_Presupuestos_De_Otra_Serie_Ventas], [Telefonos]) VALUES (@Serie, @Descripcion, "& _ 
                "@Contador_Pedidos_Compra, @Contador_Albaranes_Compras, @Contador_Facturas_Compra, "& _ 
                "@Contadores_Presupuestos_Venta, @Contadores_Pedidos_Venta, @Contadores_Albaranes_Venta, "& _ 
                "@Contadores_Facturas_Venta, @Iva_Incluidor_Venta, @Iva_Articulo_o_Iva_Cliente_Ventas, "& _ 
                "@Num_Copias_Facturas_Ventas, @Disenyos_Presupuestos_Venta, @Disenyos_Pedidos_Venta, "& _ 
                "@Disenyos_Albaranes_Venta, @Disenyos_Facturas_Venta, "& _ 
                "@Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, "& _ 
                "@Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "@Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "@Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, "& _ 
                "@Permitir_Retroceder_Facturas_Venta, @Cambiar_Presupuestos_De_Serie_Ventas, "& _ 
                "@Cambiar_Pedidos_De_Serie_Ventas, @Cambiar_Albaranes_De_Serie_Ventas, "& _ 
                "@Cambiar_Pedidos_De_Serie_Compras, @Cambiar_Albaranes_De_Serie_Compras, "& _ 
                "@Direccion, @Nif, @Nombre_Comercial, @Nombre_Empresa, @Poblacion, "& _ 
                "@Recibir_Albaranes_De_Otra_Serie_Compras, @Recibir_Albaranes_De_Otra_Serie_Ventas, "& _ 
                "@Recibir_Pedidos_De_Otra_Serie_Compras, @Recibir_Pedidos_De_Otra_Serie_Ventas, "& _ 
                "@Recibir_Presupuestos_De_Otra_Serie_Ventas, @Telefonos);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Descripcion, "& _ 
                "Contador_Pedidos_Compra, Contador_Albaranes_Compras, Contador_Facturas_Compra, "& _ 
                "Contadores_Presupuestos_Venta, Contadores_Pedidos_Venta, Contadores_Albaranes_Venta, "& _ 
                "Contadores_Facturas_Venta, Iva_Incluidor_Venta, Iva_Articulo_o_Iva_Cliente_Ventas, "& _ 
                "Num_Copias_Facturas_Ventas, Disenyos_Presupuestos_Venta, Disenyos_Pedidos_Venta, "& _ 
                "Disenyos_Albaranes_Venta, Disenyos_Facturas_Venta, "& _ 
                "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, "& _ 
                "Permitir_Retroceder_Facturas_Venta, Cambiar_Presupuestos_De_Serie_Ventas, "& _ 
                "Cambiar_Pedidos_De_Serie_Ventas, Cambiar_Albaranes_De_Serie_Ventas, "& _ 
                "Cambiar_Pedidos_De_Serie_Compras, Cambiar_Albaranes_De_Serie_Compras, "& _ 
                "Direccion, Nif, Nombre_Comercial, Nombre_Empresa, Poblacion, "& _ 
                "Recibir_Albaranes_De_Otra_Serie_Compras, Recibir_Albaranes_De_Otra_Serie_Ventas, "& _ 
                "Recibir_Pedidos_De_Otra_Serie_Compras, Recibir_Pedidos_De_Otra_Serie_Ventas, "& _ 
                "Recibir_Presupuestos_De_Otra_Serie_Ventas, Telefonos FROM Series WHERE (Serie = @Serie)"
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
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Retroceder_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Retroceder_Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Series] SET [Serie] = @Serie, [Descripcion] = @Descripcion, "& _ 
                "[Contador_Pedidos_Compra] = @Contador_Pedidos_Compra, "& _ 
                "[Contador_Albaranes_Compras] = @Contador_Albaranes_Compras, "& _ 
                "[Contador_Facturas_Compra] = @Contador_Facturas_Compra, "& _ 
                "[Contadores_Presupuestos_Venta] = @Contadores_Presupuestos_Venta, "& _ 
                "[Contadores_Pedidos_Venta] = @Contadores_Pedidos_Venta, "& _ 
                "[Contadores_Albaranes_Venta] = @Contadores_Albaranes_Venta, "& _ 
                "[Contadores_Facturas_Venta] = @Contadores_Facturas_Venta, "& _ 
                "[Iva_Incluidor_Venta] = @Iva_Incluidor_Venta, "& _ 
                "[Iva_Articulo_o_Iva_Cliente_Ventas] = @Iva_Articulo_o_Iva_Cliente_Ventas, "& _ 
                "[Num_Copias_Facturas_Ventas] = @Num_Copias_Facturas_Ventas, "& _ 
                "[Disenyos_Presupuestos_Venta] = @Disenyos_Presupuestos_Venta, "& _ 
                "[Disenyos_Pedidos_Venta] = @Disenyos_Pedidos_Venta, "& _ 
                "[Disenyos_Albaranes_Venta] = @Disenyos_Albaranes_Venta, "& _ 
                "[Disenyos_Facturas_Venta] = @Disenyos_Facturas_Venta, "& _ 
                "[Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas] = @Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, "& _ 
                "[Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "[Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "[Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas] = @Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, "& _ 
                "[Permitir_Retroceder_Facturas_Venta] = @Permitir_Retroceder_Facturas_Venta, "& _ 
                "[Cambiar_Presupuestos_De_Serie_Ventas] = @Cambiar_Presupuestos_De_Serie_Ventas, "& _ 
                "[Cambiar_Pedidos_De_Serie_Ventas] = @Cambiar_Pedidos_De_Serie_Ventas, "& _ 
                "[Cambiar_Albaranes_De_Serie_Ventas] = @Cambiar_Albaranes_De_Serie_Ventas, "& _ 
                "[Cambiar_Pedidos_De_Serie_Compras] = @Cambiar_Pedidos_De_Serie_Compras, "& _ 
                "[Cambiar_Albaranes_De_Serie_Compras] = @Cambiar_Albaranes_De_Serie_Compras, "& _ 
                "[Direccion] = @Direccion, [Nif] = @Nif, [Nombre_Comercial] = @Nombre_Comercial, "& _ 
                "[Nombre_Empresa] = @Nombre_Empresa, [Poblacion] = @Poblacion, "& _ 
                "[Recibir_Albaranes_De_Otra_Serie_Compras] = @Recibir_Albaranes_De_Otra_Serie_Compras, "& _ 
                "[Recibir_Albaranes_De_Otra_Serie_Ventas] = @Recibir_Albaranes_De_Otra_Serie_Ventas, "& _ 
                "[Recibir_Pedidos_De_Otra_Serie_Compras] = @Recibir_Pedidos_De_Otra_Serie_Compras, "& _ 
                "[Recibir_Pedidos_De_Otra_Serie_Ventas] = @Recibir_Pedidos_De_Otra_Serie_Ventas, "& _ 
                "[Recibir_Presupuestos_De_Otra_Serie_Ventas] = @Recibir_Presupuestos_De_Otra_Serie_Ventas, "& _ 
                "[Telefonos] = @Telefonos WHERE (([Serie] = @Original_Serie) AND "& _ 
                "([Descripcion] = @Original_Descripcion) AND "& _ 
                "([Contador_Pedidos_Compra] = @Original_Contador_Pedidos_Compra) AND "& _ 
                "([Contador_Albaranes_Compras] = @Original_Contador_Albaranes_Compras) AND "& _ 
                "([Contador_Facturas_Compra] = @Original_Contador_Facturas_Compra) AND "& _ 
                "([Contadores_Presupuestos_Venta] = @Original_Contadores_Presupuestos_Venta) AND "& _ 
                "([Contadores_Pedidos_Venta] = @Original_Contadores_Pedidos_Venta) AND "& _ 
                "([Contadores_Albaranes_Venta] = @Original_Contadores_Albaranes_Venta) AND "& _ 
                "([Contadores_Facturas_Venta] = @Original_Contadores_Facturas_Venta) AND "& _ 
                "([Iva_Incluidor_Venta] = @Original_Iva_Incluidor_Venta) AND "& _ 
                "([Iva_Articulo_o_Iva_Cliente_Ventas] = @Original_Iva_Articulo_o_Iva_Cliente_Ventas) AND "& _ 
                "([Num_Copias_Facturas_Ventas] = @Original_Num_Copias_Facturas_Ventas) AND "& _ 
                "([Disenyos_Presupuestos_Venta] = @Original_Disenyos_Presupuestos_Venta) AND "& _ 
                "([Disenyos_Pedidos_Venta] = @Original_Disenyos_Pedidos_Venta) AND "& _ 
                "([Disenyos_Albaranes_Venta] = @Original_Disenyos_Albaranes_Venta) AND "& _ 
                "([Disenyos_Facturas_Venta] = @Original_Disenyos_Facturas_Venta) AND "& _ 
                "([Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas] = @Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas) AND "& _ 
                "([Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas) AND "& _ 
                "([Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas] = @Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas) AND "& _ 
                "([Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas] = @Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas) AND "& _ 
                "([Permitir_Retroceder_Facturas_Venta] = @Original_Permitir_Retroceder_Facturas_Venta) AND "& _ 
                "([Cambiar_Presupuestos_De_Serie_Ventas] = @Original_Cambiar_Presupuestos_De_Serie_Ventas) AND "& _ 
                "([Cambiar_Pedidos_De_Serie_Ventas] = @Original_Cambiar_Pedidos_De_Serie_Ventas) AND "& _ 
                "([Cambiar_Albaranes_De_Serie_Ventas] = @Original_Cambiar_Albaranes_De_Serie_Ventas) AND "& _ 
                "([Cambiar_Pedidos_De_Serie_Compras] = @Original_Cambiar_Pedidos_De_Serie_Compras) AND "& _ 
                "([Cambiar_Albaranes_De_Serie_Compras] = @Original_Cambiar_Albaranes_De_Serie_Compras) AND "& _ 
                "([Direccion] = @Original_Direccion) AND "& _ 
                "([Nif] = @Original_Nif) AND "& _ 
                "([Nombre_Comercial] = @Original_Nombre_Comercial) AND "& _ 
                "([Nombre_Empresa] = @Original_Nombre_Empresa) AND "& _ 
                "([Poblacion] = @Original_Poblacion) AND "& _ 
                "([Recibir_Albaranes_De_Otra_Serie_Compras] = @Original_Recibir_Albaranes_De_Otra_Serie_Compras) AND "& _ 
                "([Recibir_Albaranes_De_Otra_Serie_Ventas] = @Original_Recibir_Albaranes_De_Otra_Serie_Ventas) AND "& _ 
                "([Recibir_Pedidos_De_Otra_Serie_Compras] = @Original_Recibir_Pedidos_De_Otra_Serie_Compras) AND "& _ 
                "([Recibir_Pedidos_De_Otra_Serie_Ventas] = @Original_Recibir_Pedidos_De_Otra_Serie_Ventas) AND "& _ 
                "([Recibir_Presupuestos_De_Otra_Serie_Ventas] = @Original_Recibir_Presupuestos_De_Otra_Serie_Ventas) AND "& _ 
                "([Telefonos] = @Original_Telefonos));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Serie, Descripcion, "& _ 
                "Contador_Pedidos_Compra, Contador_Albaranes_Compras, Contador_Facturas_Compra, "& _ 
                "Contadores_Presupuestos_Venta, Contadores_Pedidos_Venta, Contadores_Albaranes_Venta, "& _ 
                "Contadores_Facturas_Venta, Iva_Incluidor_Venta, Iva_Articulo_o_Iva_Cliente_Ventas, "& _ 
                "Num_Copias_Facturas_Ventas, Disenyos_Presupuestos_Venta, Disenyos_Pedidos_Venta, "& _ 
                "Disenyos_Albaranes_Venta, Disenyos_Facturas_Venta, "& _ 
                "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, "& _ 
                "Permitir_Retroceder_Facturas_Venta, Cambiar_Presupuestos_De_Serie_Ventas, "& _ 
                "Cambiar_Pedidos_De_Serie_Ventas, Cambiar_Albaranes_De_Serie_Ventas, "& _ 
                "Cambiar_Pedidos_De_Serie_Compras, Cambiar_Albaranes_De_Serie_Compras, "& _ 
                "Direccion, Nif, Nombre_Comercial, Nombre_Empresa, Poblacion, "& _ 
                "Recibir_Albaranes_De_Otra_Serie_Compras, Recibir_Albaranes_De_Otra_Serie_Ventas, "& _ 
                "Recibir_Pedidos_De_Otra_Serie_Compras, Recibir_Pedidos_De_Otra_Serie_Ventas, "& _ 
                "Recibir_Presupuestos_De_Otra_Serie_Ventas, Telefonos FROM Series WHERE (Serie = @Serie)"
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Permitir_Retroceder_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Retroceder_Facturas_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Permitir_Retroceder_Facturas_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Permitir_Retroceder_Facturas_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Serie, Descripcion, "& _ 
                "Contador_Pedidos_Compra, Contador_Albaranes_Compras, Contador_Facturas_Compra, "& _ 
                "Contadores_Presupuestos_Venta, Contadores_Pedidos_Venta, Contadores_Albaranes_Venta, "& _ 
                "Contadores_Facturas_Venta, Iva_Incluidor_Venta, Iva_Articulo_o_Iva_Cliente_Ventas, "& _ 
                "Num_Copias_Facturas_Ventas, Disenyos_Presupuestos_Venta, Disenyos_Pedidos_Venta, "& _ 
                "Disenyos_Albaranes_Venta, Disenyos_Facturas_Venta, "& _ 
                "Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, "& _ 
                "Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, "& _ 
                "Permitir_Retroceder_Facturas_Venta, Cambiar_Presupuestos_De_Serie_Ventas, "& _ 
                "Cambiar_Pedidos_De_Serie_Ventas, Cambiar_Albaranes_De_Serie_Ventas, "& _ 
                "Cambiar_Pedidos_De_Serie_Compras, Cambiar_Albaranes_De_Serie_Compras, "& _ 
                "Direccion, Nif, Nombre_Comercial, Nombre_Empresa, Poblacion, "& _ 
                "Recibir_Albaranes_De_Otra_Serie_Compras, Recibir_Albaranes_De_Otra_Serie_Ventas, "& _ 
                "Recibir_Pedidos_De_Otra_Serie_Compras, Recibir_Pedidos_De_Otra_Serie_Ventas, "& _ 
                "Recibir_Presupuestos_De_Otra_Serie_Ventas, Telefonos FROM Series"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConversionDatos.SeriesV2DataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConversionDatos.SeriesV2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConversionDatos.SeriesV2DataTable = New DsConversionDatos.SeriesV2DataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConversionDatos.SeriesV2DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConversionDatos) As Integer
            Return Me.Adapter.Update(dataSet, "SeriesV2")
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
                    ByVal Original_Permitir_Retroceder_Facturas_Venta As Boolean,  _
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
                    ByVal Original_Telefonos As String) As Integer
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
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Permitir_Retroceder_Facturas_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Cambiar_Presupuestos_De_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Cambiar_Pedidos_De_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Cambiar_Albaranes_De_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Cambiar_Pedidos_De_Serie_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Cambiar_Albaranes_De_Serie_Compras,Boolean)
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Direccion,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Nif,String)
            End If
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Empresa")
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Nombre_Empresa,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Poblacion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Recibir_Albaranes_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Recibir_Albaranes_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Recibir_Pedidos_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Recibir_Pedidos_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Recibir_Presupuestos_De_Otra_Serie_Ventas,Boolean)
            If (Original_Telefonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefonos")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Telefonos,String)
            End If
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
                    ByVal Permitir_Retroceder_Facturas_Venta As Boolean,  _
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
                    ByVal Telefonos As String) As Integer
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
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Permitir_Retroceder_Facturas_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Cambiar_Presupuestos_De_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Cambiar_Pedidos_De_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Cambiar_Albaranes_De_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Cambiar_Pedidos_De_Serie_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Cambiar_Albaranes_De_Serie_Compras,Boolean)
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(Direccion,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(Nif,String)
            End If
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(Nombre_Comercial,String)
            End If
            If (Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Empresa")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(Nombre_Empresa,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(Poblacion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Recibir_Albaranes_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Recibir_Albaranes_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Recibir_Pedidos_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Recibir_Pedidos_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Recibir_Presupuestos_De_Otra_Serie_Ventas,Boolean)
            If (Telefonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefonos")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Telefonos,String)
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Permitir_Retroceder_Facturas_Venta As Boolean,  _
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
                    ByVal Original_Permitir_Retroceder_Facturas_Venta As Boolean,  _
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
                    ByVal Original_Telefonos As String) As Integer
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
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Permitir_Retroceder_Facturas_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Cambiar_Presupuestos_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Cambiar_Pedidos_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Cambiar_Albaranes_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Cambiar_Pedidos_De_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Cambiar_Albaranes_De_Serie_Compras,Boolean)
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Direccion,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Nif,String)
            End If
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Nombre_Comercial,String)
            End If
            If (Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Empresa")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Nombre_Empresa,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Poblacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Recibir_Albaranes_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Recibir_Albaranes_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Recibir_Pedidos_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Recibir_Pedidos_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Recibir_Presupuestos_De_Otra_Serie_Ventas,Boolean)
            If (Telefonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefonos")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Telefonos,String)
            End If
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Serie,String)
            End If
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Contador_Pedidos_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Contador_Albaranes_Compras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Contador_Facturas_Compra,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Contadores_Presupuestos_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Contadores_Pedidos_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Contadores_Albaranes_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Contadores_Facturas_Venta,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Iva_Incluidor_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Iva_Articulo_o_Iva_Cliente_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Num_Copias_Facturas_Ventas,Decimal)
            If (Original_Disenyos_Presupuestos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Presupuestos_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Disenyos_Presupuestos_Venta,String)
            End If
            If (Original_Disenyos_Pedidos_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Pedidos_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Disenyos_Pedidos_Venta,String)
            End If
            If (Original_Disenyos_Albaranes_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Albaranes_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Disenyos_Albaranes_Venta,String)
            End If
            If (Original_Disenyos_Facturas_Venta Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Disenyos_Facturas_Venta")
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Disenyos_Facturas_Venta,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Permitir_Retroceder_Facturas_Venta,Boolean)
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Cambiar_Presupuestos_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Cambiar_Pedidos_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Cambiar_Albaranes_De_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Cambiar_Pedidos_De_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Cambiar_Albaranes_De_Serie_Compras,Boolean)
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Direccion,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Nif,String)
            End If
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Nombre_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Empresa")
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Nombre_Empresa,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Poblacion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Recibir_Albaranes_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Recibir_Albaranes_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Recibir_Pedidos_De_Otra_Serie_Compras,Boolean)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Recibir_Pedidos_De_Otra_Serie_Ventas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Recibir_Presupuestos_De_Otra_Serie_Ventas,Boolean)
            If (Original_Telefonos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefonos")
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Telefonos,String)
            End If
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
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
                    ByVal Permitir_Retroceder_Facturas_Venta As Boolean,  _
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
                    ByVal Original_Permitir_Retroceder_Facturas_Venta As Boolean,  _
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
                    ByVal Original_Telefonos As String) As Integer
            Return Me.Update(Original_Serie, Descripcion, Contador_Pedidos_Compra, Contador_Albaranes_Compras, Contador_Facturas_Compra, Contadores_Presupuestos_Venta, Contadores_Pedidos_Venta, Contadores_Albaranes_Venta, Contadores_Facturas_Venta, Iva_Incluidor_Venta, Iva_Articulo_o_Iva_Cliente_Ventas, Num_Copias_Facturas_Ventas, Disenyos_Presupuestos_Venta, Disenyos_Pedidos_Venta, Disenyos_Albaranes_Venta, Disenyos_Facturas_Venta, Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, Permitir_Retroceder_Facturas_Venta, Cambiar_Presupuestos_De_Serie_Ventas, Cambiar_Pedidos_De_Serie_Ventas, Cambiar_Albaranes_De_Serie_Ventas, Cambiar_Pedidos_De_Serie_Compras, Cambiar_Albaranes_De_Serie_Compras, Direccion, Nif, Nombre_Comercial, Nombre_Empresa, Poblacion, Recibir_Albaranes_De_Otra_Serie_Compras, Recibir_Albaranes_De_Otra_Serie_Ventas, Recibir_Pedidos_De_Otra_Serie_Compras, Recibir_Pedidos_De_Otra_Serie_Ventas, Recibir_Presupuestos_De_Otra_Serie_Ventas, Telefonos, Original_Serie, Original_Descripcion, Original_Contador_Pedidos_Compra, Original_Contador_Albaranes_Compras, Original_Contador_Facturas_Compra, Original_Contadores_Presupuestos_Venta, Original_Contadores_Pedidos_Venta, Original_Contadores_Albaranes_Venta, Original_Contadores_Facturas_Venta, Original_Iva_Incluidor_Venta, Original_Iva_Articulo_o_Iva_Cliente_Ventas, Original_Num_Copias_Facturas_Ventas, Original_Disenyos_Presupuestos_Venta, Original_Disenyos_Pedidos_Venta, Original_Disenyos_Albaranes_Venta, Original_Disenyos_Facturas_Venta, Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, Original_Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Original_Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Original_Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, Original_Permitir_Retroceder_Facturas_Venta, Original_Cambiar_Presupuestos_De_Serie_Ventas, Original_Cambiar_Pedidos_De_Serie_Ventas, Original_Cambiar_Albaranes_De_Serie_Ventas, Original_Cambiar_Pedidos_De_Serie_Compras, Original_Cambiar_Albaranes_De_Serie_Compras, Original_Direccion, Original_Nif, Original_Nombre_Comercial, Original_Nombre_Empresa, Original_Poblacion, Original_Recibir_Albaranes_De_Otra_Serie_Compras, Original_Recibir_Albaranes_De_Otra_Serie_Ventas, Original_Recibir_Pedidos_De_Otra_Serie_Compras, Original_Recibir_Pedidos_De_Otra_Serie_Ventas, Original_Recibir_Presupuestos_De_Otra_Serie_Ventas, Original_Telefonos)
        End Function
    End Class
    
End Namespace
