Namespace DsAlbaranesGestionTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class AlbaranesVenta_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(value As Global.System.Data.SqlClient.SqlConnection)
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
                        CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AlbaranesVenta_Lineas"
            tableMapping.ColumnMappings.Add("Serie", "Serie")
            tableMapping.ColumnMappings.Add("Num_Albaran", "Num_Albaran")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Almacen", "Almacen")
            tableMapping.ColumnMappings.Add("Nombre_Almacen", "Nombre_Almacen")
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            tableMapping.ColumnMappings.Add("Unidades", "Unidades")
            tableMapping.ColumnMappings.Add("Num_Lote", "Num_Lote")
            tableMapping.ColumnMappings.Add("Unidades_Lote", "Unidades_Lote")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Dto1", "Dto1")
            tableMapping.ColumnMappings.Add("Dto2", "Dto2")
            tableMapping.ColumnMappings.Add("Punto_Verde", "Punto_Verde")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("Porcen_Iva", "Porcen_Iva")
            tableMapping.ColumnMappings.Add("Representante", "Representante")
            tableMapping.ColumnMappings.Add("Nombre_Representante", "Nombre_Representante")
            tableMapping.ColumnMappings.Add("Precio_Coste_PMC", "Precio_Coste_PMC")
            tableMapping.ColumnMappings.Add("Iva", "Iva")
            tableMapping.ColumnMappings.Add("Porcen_Recargo", "Porcen_Recargo")
            tableMapping.ColumnMappings.Add("Precio_Coste_UPC", "Precio_Coste_UPC")
            tableMapping.ColumnMappings.Add("Importe_Punto_Verde", "Importe_Punto_Verde")
            tableMapping.ColumnMappings.Add("Porcen_Punto_Verde", "Porcen_Punto_Verde")
            tableMapping.ColumnMappings.Add("Punto_Verde_IncluidoEnPrecio", "Punto_Verde_IncluidoEnPrecio")
            tableMapping.ColumnMappings.Add("Beneficio_PMC", "Beneficio_PMC")
            tableMapping.ColumnMappings.Add("Beneficio_UPC", "Beneficio_UPC")
            tableMapping.ColumnMappings.Add("Coste_PMC_Unitario", "Coste_PMC_Unitario")
            tableMapping.ColumnMappings.Add("Coste_UPC_Unitario", "Coste_UPC_Unitario")
            tableMapping.ColumnMappings.Add("Articulo_Con_Trazabilidad", "Articulo_Con_Trazabilidad")
            tableMapping.ColumnMappings.Add("Codigo_Pedido", "Codigo_Pedido")
            tableMapping.ColumnMappings.Add("Serie_Pedido", "Serie_Pedido")
            tableMapping.ColumnMappings.Add("Linea_Pedido", "Linea_Pedido")
            tableMapping.ColumnMappings.Add("Unidades_Traspasadas_Pedido", "Unidades_Traspasadas_Pedido")
            tableMapping.ColumnMappings.Add("Empleado_TPV", "Empleado_TPV")
            tableMapping.ColumnMappings.Add("Albaran_Tpv", "Albaran_Tpv")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Codigo_Cliente", "Codigo_Cliente")
            tableMapping.ColumnMappings.Add("PosicionVisual", "PosicionVisual")
            tableMapping.ColumnMappings.Add("Articulo_NSerie", "Articulo_NSerie")
            tableMapping.ColumnMappings.Add("Articulo_TyC", "Articulo_TyC")
            tableMapping.ColumnMappings.Add("Temporada", "Temporada")
            tableMapping.ColumnMappings.Add("Temporada_Actual", "Temporada_Actual")
            tableMapping.ColumnMappings.Add("Desglosado", "Desglosado")
            tableMapping.ColumnMappings.Add("Hora", "Hora")
            tableMapping.ColumnMappings.Add("Fecha_Sistema", "Fecha_Sistema")
            tableMapping.ColumnMappings.Add("Hora_Sistema", "Hora_Sistema")
            tableMapping.ColumnMappings.Add("Producto_Servicio", "Producto_Servicio")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Codigo_Iva", "Codigo_Iva")
            tableMapping.ColumnMappings.Add("ExencionIVA", "ExencionIVA")
            tableMapping.ColumnMappings.Add("RegimenIvaForzado", "RegimenIvaForzado")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AlbaranesVenta_Lineas] WHERE (([Serie] = @Original_Serie) AND ([Num" & _
                "_Albaran] = @Original_Num_Albaran) AND ([Linea] = @Original_Linea) AND ([Almacen" & _
                "] = @Original_Almacen) AND ([Nombre_Almacen] = @Original_Nombre_Almacen) AND ([A" & _
                "rticulo] = @Original_Articulo) AND ([Unidades] = @Original_Unidades) AND ([Num_L" & _
                "ote] = @Original_Num_Lote) AND ([Unidades_Lote] = @Original_Unidades_Lote) AND ([" & _
                "Precio] = @Original_Precio) AND ([Dto1] = @Original_Dto1) AND ([Dto2] = @Origina" & _
                "l_Dto2) AND ([Punto_Verde] = @Original_Punto_Verde) AND ([Total] = @Original_Tot" & _
                "al) AND ([Porcen_Iva] = @Original_Porcen_Iva) AND ([Representante] = @Original_Re" & _
                "presentante) AND ([Nombre_Representante] = @Original_Nombre_Representante) AND (" & _
                "[Precio_Coste_PMC] = @Original_Precio_Coste_PMC) AND ([Iva] = @Original_Iva) AND" & _
                " ([Porcen_Recargo] = @Original_Porcen_Recargo) AND ([Precio_Coste_UPC] = @Origina" & _
                "l_Precio_Coste_UPC) AND ([Importe_Punto_Verde] = @Original_Importe_Punto_Verde) " & _
                "AND ([Porcen_Punto_Verde] = @Original_Porcen_Punto_Verde) AND ([Punto_Verde_Incl" & _
                "uidoEnPrecio] = @Original_Punto_Verde_IncluidoEnPrecio) AND ([Beneficio_PMC] = @O" & _
                "riginal_Beneficio_PMC) AND ([Beneficio_UPC] = @Original_Beneficio_UPC) AND ([Cos" & _
                "te_PMC_Unitario] = @Original_Coste_PMC_Unitario) AND ([Coste_UPC_Unitario] = @Ori" & _
                "ginal_Coste_UPC_Unitario) AND ([Articulo_Con_Trazabilidad] = @Original_Articulo_" & _
                "Con_Trazabilidad) AND ([Codigo_Pedido] = @Original_Codigo_Pedido) AND ([Linea_Pe" & _
                "dido] = @Original_Linea_Pedido) AND ([Serie_Pedido] = @Original_Serie_Pedido) AND" & _
                " ([Unidades_Traspasadas_Pedido] = @Original_Unidades_Traspasadas_Pedido) AND ([E" & _
                "mpleado_TPV] = @Original_Empleado_TPV) AND ([Albaran_Tpv] = @Original_Albaran_Tpv" & _
                ") AND ([Fecha] = @Original_Fecha) AND ([Codigo_Cliente] = @Original_Codigo_Clien" & _
                "te) AND ([PosicionVisual] = @Original_PosicionVisual) AND ([Articulo_NSerie] = @O" & _
                "riginal_Articulo_NSerie) AND ([Articulo_TyC] = @Original_Articulo_TyC) AND ([Temp" & _
                "orada] = @Original_Temporada) AND ([Temporada_Actual] = @Original_Temporada_Actua" & _
                "l) AND ([Desglosado] = @Original_Desglosado) AND ([Hora] = @Original_Hora) AND (" & _
                "[Fecha_Sistema] = @Original_Fecha_Sistema) AND ([Hora_Sistema] = @Original_Hora_S" & _
                "istema) AND ([Producto_Servicio] = @Original_Producto_Servicio) AND ([Descripcion" & _
                "] = @Original_Descripcion) AND ([Codigo_Iva] = @Original_Codigo_Iva) AND ([Exenc" & _
                "ionIVA] = @Original_ExencionIVA) AND ([RegimenIvaForzado] = @Original_RegimenIva" & _
                "Forzado))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Albaran", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Albaran", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Almacen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Almacen", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Lote", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades_Lote", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades_Lote", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Punto_Verde", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Representante", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Coste_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_PMC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Iva", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Recargo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Recargo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Coste_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_UPC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Punto_Verde", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Punto_Verde", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde_IncluidoEnPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_IncluidoEnPrecio", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Beneficio_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_PMC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Beneficio_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_UPC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_PMC_Unitario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Unitario", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_UPC_Unitario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Unitario", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Con_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Trazabilidad", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Pedido", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Pedido", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades_Traspasadas_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades_Traspasadas_Pedido", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_TPV", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_TPV", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaran_Tpv", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Albaran_Tpv", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PosicionVisual", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada_Actual", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Actual", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglosado", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Sistema", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Sistema", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Producto_Servicio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Iva", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExencionIVA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExencionIVA", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AlbaranesVenta_Lineas] ([Serie], [Num_Albaran], [Linea], [Almacen]," & _
                " [Nombre_Almacen], [Articulo], [Unidades], [Num_Lote], [Unidades_Lote], [Precio]" & _
                ", [Dto1], [Dto2], [Punto_Verde], [Total], [Porcen_Iva], [Representante], [Nombre" & _
                "_Representante], [Precio_Coste_PMC], [Iva], [Porcen_Recargo], [Precio_Coste_UPC]" & _
                ", [Importe_Punto_Verde], [Porcen_Punto_Verde], [Punto_Verde_IncluidoEnPrecio], [" & _
                "Beneficio_PMC], [Beneficio_UPC], [Coste_PMC_Unitario], [Coste_UPC_Unitario], [Ar" & _
                "ticulo_Con_Trazabilidad], [Codigo_Pedido], [Linea_Pedido], [Serie_Pedido], [Unid" & _
                "ades_Traspasadas_Pedido], [Empleado_TPV], [Albaran_Tpv], [Fecha], [Codigo_Client" & _
                "e], [PosicionVisual], [Articulo_NSerie], [Articulo_TyC], [Temporada], [Temporada_" & _
                "Actual], [Desglosado], [Hora], [Fecha_Sistema], [Hora_Sistema], [Producto_Servici" & _
                "o], [Descripcion], [Codigo_Iva], [ExencionIVA], [RegimenIvaForzado]) VALUES (@Se" & _
                "rie, @Num_Albaran, @Linea, @Almacen, @Nombre_Almacen, @Articulo, @Unidades, @Num" & _
                "_Lote, @Unidades_Lote, @Precio, @Dto1, @Dto2, @Punto_Verde, @Total, @Porcen_Iva," & _
                " @Representante, @Nombre_Representante, @Precio_Coste_PMC, @Iva, @Porcen_Recargo" & _
                ", @Precio_Coste_UPC, @Importe_Punto_Verde, @Porcen_Punto_Verde, @Punto_Verde_Inc" & _
                "luidoEnPrecio, @Beneficio_PMC, @Beneficio_UPC, @Coste_PMC_Unitario, @Coste_UPC_Un" & _
                "itario, @Articulo_Con_Trazabilidad, @Codigo_Pedido, @Linea_Pedido, @Serie_Pedido" & _
                ", @Unidades_Traspasadas_Pedido, @Empleado_TPV, @Albaran_Tpv, @Fecha, @Codigo_Cli" & _
                "ente, @PosicionVisual, @Articulo_NSerie, @Articulo_TyC, @Temporada, @Temporada_Ac" & _
                "tual, @Desglosado, @Hora, @Fecha_Sistema, @Hora_Sistema, @Producto_Servicio, @Des" & _
                "cripcion, @Codigo_Iva, @ExencionIVA, @RegimenIvaForzado);" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Serie, Num_Alb" & _
                "aran, Linea, Almacen, Nombre_Almacen, Articulo, Unidades, Num_Lote, Unidades_Lot" & _
                "e, Precio, Dto1, Dto2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Rep" & _
                "resentante, Precio_Coste_PMC, Iva, Porcen_Recargo, Precio_Coste_UPC, Importe_Pun" & _
                "to_Verde, Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, Beneficio_PMC, Benefi" & _
                "cio_UPC, Coste_PMC_Unitario, Coste_UPC_Unitario, Articulo_Con_Trazabilidad, Codig" & _
                "o_Pedido, Linea_Pedido, Serie_Pedido, Unidades_Traspasadas_Pedido, Empleado_TPV," & _
                " Albaran_Tpv, Fecha, Codigo_Cliente, PosicionVisual, Articulo_NSerie, Articulo_Ty" & _
                "C, Temporada, Temporada_Actual, Desglosado, Hora, Fecha_Sistema, Hora_Sistema, Pr" & _
                "oducto_Servicio, Descripcion, Codigo_Iva, ExencionIVA, RegimenIvaForzado FROM Alb" & _
                "aranesVenta_Lineas WHERE (Linea = @Linea) AND (Num_Albaran = @Num_Albaran) AND (S" & _
                "erie = @Serie)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Albaran", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Albaran", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Almacen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Almacen", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Lote", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades_Lote", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades_Lote", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Punto_Verde", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Representante", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Coste_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_PMC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Iva", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Recargo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Recargo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Coste_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_UPC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Punto_Verde", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Punto_Verde", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde_IncluidoEnPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_IncluidoEnPrecio", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Beneficio_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_PMC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Beneficio_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_UPC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_PMC_Unitario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Unitario", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_UPC_Unitario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Unitario", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Con_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Trazabilidad", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Pedido", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Pedido", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades_Traspasadas_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades_Traspasadas_Pedido", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_TPV", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_TPV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaran_Tpv", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Albaran_Tpv", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosicionVisual", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada_Actual", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Actual", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglosado", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Sistema", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Sistema", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Producto_Servicio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Iva", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExencionIVA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExencionIVA", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AlbaranesVenta_Lineas] SET [Serie] = @Serie, [Num_Albaran] = @Num_Albaran" & _
                ", [Linea] = @Linea, [Almacen] = @Almacen, [Nombre_Almacen] = @Nombre_Almacen, [A" & _
                "rticulo] = @Articulo, [Unidades] = @Unidades, [Num_Lote] = @Num_Lote, [Unidades_" & _
                "Lote] = @Unidades_Lote, [Precio] = @Precio, [Dto1] = @Dto1, [Dto2] = @Dto2, [Pun" & _
                "to_Verde] = @Punto_Verde, [Total] = @Total, [Porcen_Iva] = @Porcen_Iva, [Represe" & _
                "ntante] = @Representante, [Nombre_Representante] = @Nombre_Representante, [Precio" & _
                "_Coste_PMC] = @Precio_Coste_PMC, [Iva] = @Iva, [Porcen_Recargo] = @Porcen_Recarg" & _
                "o, [Precio_Coste_UPC] = @Precio_Coste_UPC, [Importe_Punto_Verde] = @Importe_Punto" & _
                "_Verde, [Porcen_Punto_Verde] = @Porcen_Punto_Verde, [Punto_Verde_IncluidoEnPreci" & _
                "o] = @Punto_Verde_IncluidoEnPrecio, [Beneficio_PMC] = @Beneficio_PMC, [Beneficio_" & _
                "UPC] = @Beneficio_UPC, [Coste_PMC_Unitario] = @Coste_PMC_Unitario, [Coste_UPC_Uni" & _
                "tario] = @Coste_UPC_Unitario, [Articulo_Con_Trazabilidad] = @Articulo_Con_Trazab" & _
                "ilidad, [Codigo_Pedido] = @Codigo_Pedido, [Linea_Pedido] = @Linea_Pedido, [Serie_" & _
                "Pedido] = @Serie_Pedido, [Unidades_Traspasadas_Pedido] = @Unidades_Traspasadas_Pe" & _
                "dido, [Empleado_TPV] = @Empleado_TPV, [Albaran_Tpv] = @Albaran_Tpv, [Fecha] = @Fe" & _
                "cha, [Codigo_Cliente] = @Codigo_Cliente, [PosicionVisual] = @PosicionVisual, [Art" & _
                "iculo_NSerie] = @Articulo_NSerie, [Articulo_TyC] = @Articulo_TyC, [Temporada] = @T" & _
                "emporada, [Temporada_Actual] = @Temporada_Actual, [Desglosado] = @Desglosado, [Ho" & _
                "ra] = @Hora, [Fecha_Sistema] = @Fecha_Sistema, [Hora_Sistema] = @Hora_Sistema, [P" & _
                "roducto_Servicio] = @Producto_Servicio, [Descripcion] = @Descripcion, [Codigo_Iva" & _
                "] = @Codigo_Iva, [ExencionIVA] = @ExencionIVA, [RegimenIvaForzado] = @RegimenIvaF" & _
                "orzado WHERE (([Serie] = @Original_Serie) AND ([Num_Albaran] = @Original_Num_Alba" & _
                "ran) AND ([Linea] = @Original_Linea) AND ([Almacen] = @Original_Almacen) AND ([No" & _
                "mbre_Almacen] = @Original_Nombre_Almacen) AND ([Articulo] = @Original_Articulo) A" & _
                "ND ([Unidades] = @Original_Unidades) AND ([Num_Lote] = @Original_Num_Lote) AND (" & _
                "[Unidades_Lote] = @Original_Unidades_Lote) AND ([Precio] = @Original_Precio) AND " & _
                "([Dto1] = @Original_Dto1) AND ([Dto2] = @Original_Dto2) AND ([Punto_Verde] = @Ori" & _
                "ginal_Punto_Verde) AND ([Total] = @Original_Total) AND ([Porcen_Iva] = @Original_" & _
                "Porcen_Iva) AND ([Representante] = @Original_Representante) AND ([Nombre_Represen" & _
                "tante] = @Original_Nombre_Representante) AND ([Precio_Coste_PMC] = @Original_Prec" & _
                "io_Coste_PMC) AND ([Iva] = @Original_Iva) AND ([Porcen_Recargo] = @Original_Porce" & _
                "n_Recargo) AND ([Precio_Coste_UPC] = @Original_Precio_Coste_UPC) AND ([Importe_P" & _
                "unto_Verde] = @Original_Importe_Punto_Verde) AND ([Porcen_Punto_Verde] = @Origina" & _
                "l_Porcen_Punto_Verde) AND ([Punto_Verde_IncluidoEnPrecio] = @Original_Punto_Verde" & _
                "_IncluidoEnPrecio) AND ([Beneficio_PMC] = @Original_Beneficio_PMC) AND ([Benefici" & _
                "o_UPC] = @Original_Beneficio_UPC) AND ([Coste_PMC_Unitario] = @Original_Coste_PMC" & _
                "_Unitario) AND ([Coste_UPC_Unitario] = @Original_Coste_UPC_Unitario) AND ([Articu" & _
                "lo_Con_Trazabilidad] = @Original_Articulo_Con_Trazabilidad) AND ([Codigo_Pedido]" & _
                " = @Original_Codigo_Pedido) AND ([Linea_Pedido] = @Original_Linea_Pedido) AND ([S" & _
                "erie_Pedido] = @Original_Serie_Pedido) AND ([Unidades_Traspasadas_Pedido] = @Orig" & _
                "inal_Unidades_Traspasadas_Pedido) AND ([Empleado_TPV] = @Original_Empleado_TPV) A" & _
                "ND ([Albaran_Tpv] = @Original_Albaran_Tpv) AND ([Fecha] = @Original_Fecha) AND (" & _
                "[Codigo_Cliente] = @Original_Codigo_Cliente) AND ([PosicionVisual] = @Original_Po" & _
                "sicionVisual) AND ([Articulo_NSerie] = @Original_Articulo_NSerie) AND ([Articulo_" & _
                "TyC] = @Original_Articulo_TyC) AND ([Temporada] = @Original_Temporada) AND ([Temp" & _
                "orada_Actual] = @Original_Temporada_Actual) AND ([Desglosado] = @Original_Desglos" & _
                "ado) AND ([Hora] = @Original_Hora) AND ([Fecha_Sistema] = @Original_Fecha_Sistema" & _
                ") AND ([Hora_Sistema] = @Original_Hora_Sistema) AND ([Producto_Servicio] = @Origin" & _
                "al_Producto_Servicio) AND ([Descripcion] = @Original_Descripcion) AND ([Codigo_Iv" & _
                "a] = @Original_Codigo_Iva) AND ([ExencionIVA] = @Original_ExencionIVA) AND ([Regi" & _
                "menIvaForzado] = @Original_RegimenIvaForzado));" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SELECT Serie, Num_Albaran, L" & _
                "inea, Almacen, Nombre_Almacen, Articulo, Unidades, Num_Lote, Unidades_Lote, Prec" & _
                "io, Dto1, Dto2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Represent" & _
                "ante, Precio_Coste_PMC, Iva, Porcen_Recargo, Precio_Coste_UPC, Importe_Punto_Ver" & _
                "de, Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, Beneficio_PMC, Beneficio_U" & _
                "PC, Coste_PMC_Unitario, Coste_UPC_Unitario, Articulo_Con_Trazabilidad, Codigo_Ped" & _
                "ido, Linea_Pedido, Serie_Pedido, Unidades_Traspasadas_Pedido, Empleado_TPV, Alba" & _
                "ran_Tpv, Fecha, Codigo_Cliente, PosicionVisual, Articulo_NSerie, Articulo_TyC, Te" & _
                "mporada, Temporada_Actual, Desglosado, Hora, Fecha_Sistema, Hora_Sistema, Product" & _
                "o_Servicio, Descripcion, Codigo_Iva, ExencionIVA, RegimenIvaForzado FROM AlbaranesV" & _
                "enta_Lineas WHERE (Linea = @Linea) AND (Num_Albaran = @Num_Albaran) AND (Serie = " & _
                "@Serie)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Albaran", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Albaran", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Almacen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Almacen", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Lote", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades_Lote", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades_Lote", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Punto_Verde", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Representante", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Coste_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_PMC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Iva", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Recargo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Recargo", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio_Coste_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_UPC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Punto_Verde", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Punto_Verde", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Punto_Verde_IncluidoEnPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_IncluidoEnPrecio", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Beneficio_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_PMC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Beneficio_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_UPC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_PMC_Unitario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Unitario", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_UPC_Unitario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Unitario", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Con_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Trazabilidad", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Pedido", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Pedido", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Unidades_Traspasadas_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades_Traspasadas_Pedido", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_TPV", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_TPV", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaran_Tpv", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Albaran_Tpv", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosicionVisual", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada_Actual", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Actual", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglosado", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Sistema", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Sistema", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Producto_Servicio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Iva", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExencionIVA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExencionIVA", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Current, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Albaran", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Num_Albaran", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Almacen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Almacen", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Lote", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades_Lote", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades_Lote", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto1", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto1", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto2", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto2", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Punto_Verde", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Iva", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Representante", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 4, 0, "Representante", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Representante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Representante", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Coste_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_PMC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Iva", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Recargo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Recargo", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio_Coste_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio_Coste_UPC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Punto_Verde", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Punto_Verde", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Porcen_Punto_Verde", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Punto_Verde_IncluidoEnPrecio", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Punto_Verde_IncluidoEnPrecio", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Beneficio_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_PMC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Beneficio_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Beneficio_UPC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_PMC_Unitario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Unitario", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_UPC_Unitario", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Unitario", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Con_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Con_Trazabilidad", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Pedido", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea_Pedido", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Unidades_Traspasadas_Pedido", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Unidades_Traspasadas_Pedido", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_TPV", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Empleado_TPV", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaran_Tpv", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Albaran_Tpv", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Cliente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Cliente", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PosicionVisual", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada_Actual", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Actual", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desglosado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desglosado", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Sistema", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Sistema", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Sistema", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Producto_Servicio", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 1, 0, "Producto_Servicio", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Iva", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExencionIVA", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExencionIVA", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegimenIvaForzado", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegimenIvaForzado", Global.System.Data.DataRowVersion.Original, False, Nothing, "", "", ""))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_GestionConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie, Num_Albaran, Linea, Almacen, Nombre_Almacen, Articulo, Uni" & _
                "dades, Num_Lote, Unidades_Lote, Precio, Dto1, Dto2, Punto_Verde, Total, Porcen_I" & _
                "va, Representante, Nombre_Representante, Precio_Coste_PMC, Iva, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Porcen_Recargo, Precio_Coste_UPC, Importe_Punto_Verde, " & _
                "Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, Beneficio_PMC, Beneficio_UPC, " & _
                "Coste_PMC_Unitario, Coste_UPC_Unitario, Articulo_Con_Trazabilidad, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Codigo_Pedido, Linea_Pedido, Serie_Pedido, Unidades_Traspasa" & _
                "das_Pedido, Empleado_TPV, Albaran_Tpv, Fecha, Codigo_Cliente, PosicionVisual, Art" & _
                "iculo_NSerie, Articulo_TyC, Temporada, Temporada_Actual, Desglosado, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                         Hora, Fecha_Sistema, Hora_Sistema, Producto_Servicio, D" & _
                "escripcion, Codigo_Iva, ExencionIVA, RegimenIvaForzado" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Albaranes" & _
                "Venta_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Overloads Function Fill(ByVal dataTable As DsAlbaranesGestion.AlbaranesVenta_LineasDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Overloads Function GetData() As DsAlbaranesGestion.AlbaranesVenta_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsAlbaranesGestion.AlbaranesVenta_LineasDataTable = New DsAlbaranesGestion.AlbaranesVenta_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataTable As DsAlbaranesGestion.AlbaranesVenta_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataSet As DsAlbaranesGestion) As Integer
            Return Me.Adapter.Update(dataSet, "AlbaranesVenta_Lineas")
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overridable Overloads Function Delete(ByVal Original_Serie As String, ByVal Original_Num_Albaran As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_Nombre_Almacen As String, ByVal Original_Articulo As Decimal, ByVal Original_Unidades As Decimal, ByVal Original_Num_Lote As String, ByVal Original_Unidades_Lote As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Punto_Verde As Decimal, ByVal Original_Total As Decimal, ByVal Original_Porcen_Iva As Decimal, ByVal Original_Representante As Decimal, ByVal Original_Nombre_Representante As String, ByVal Original_Precio_Coste_PMC As Decimal, ByVal Original_Iva As Decimal, ByVal Original_Porcen_Recargo As Decimal, ByVal Original_Precio_Coste_UPC As Decimal, ByVal Original_Importe_Punto_Verde As Decimal, ByVal Original_Porcen_Punto_Verde As Decimal, ByVal Original_Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Original_Beneficio_PMC As Decimal, ByVal Original_Beneficio_UPC As Decimal, ByVal Original_Coste_PMC_Unitario As Decimal, ByVal Original_Coste_UPC_Unitario As Decimal, ByVal Original_Articulo_Con_Trazabilidad As Boolean, ByVal Original_Codigo_Pedido As Decimal, ByVal Original_Linea_Pedido As Decimal, ByVal Original_Serie_Pedido As String, ByVal Original_Unidades_Traspasadas_Pedido As Decimal, ByVal Original_Empleado_TPV As Decimal, ByVal Original_Albaran_Tpv As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_PosicionVisual As Decimal, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_Articulo_TyC As Boolean, ByVal Original_Temporada As String, ByVal Original_Temporada_Actual As String, ByVal Original_Desglosado As Boolean, ByVal Original_Hora As Date, ByVal Original_Fecha_Sistema As Date, ByVal Original_Hora_Sistema As Date, ByVal Original_Producto_Servicio As Decimal, ByVal Original_Descripcion As String, ByVal Original_Codigo_Iva As Integer, ByVal Original_ExencionIVA As Integer, ByVal Original_RegimenIvaForzado As Integer) As Integer
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Num_Albaran, Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea, Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Almacen, Decimal)
            If (Original_Nombre_Almacen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Almacen")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Nombre_Almacen, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Articulo, Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Unidades, Decimal)
            If (Original_Num_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Lote")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Num_Lote, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Unidades_Lote, Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Precio, Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Dto1, Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Dto2, Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Punto_Verde, Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Total, Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Porcen_Iva, Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Representante, Decimal)
            If (Original_Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Representante")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Nombre_Representante, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Precio_Coste_PMC, Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Iva, Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Porcen_Recargo, Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Precio_Coste_UPC, Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Importe_Punto_Verde, Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Porcen_Punto_Verde, Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Punto_Verde_IncluidoEnPrecio, Boolean)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Beneficio_PMC, Decimal)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Beneficio_UPC, Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Coste_PMC_Unitario, Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Coste_UPC_Unitario, Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Articulo_Con_Trazabilidad, Boolean)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Codigo_Pedido, Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Linea_Pedido, Decimal)
            If (Original_Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Pedido")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Serie_Pedido, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Unidades_Traspasadas_Pedido, Decimal)
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Empleado_TPV, Decimal)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Albaran_Tpv, Decimal)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Fecha, Date)
            Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Codigo_Cliente, Decimal)
            Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_PosicionVisual, Decimal)
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Articulo_NSerie, Boolean)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Articulo_TyC, Boolean)
            If (Original_Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada")
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Temporada, String)
            End If
            If (Original_Temporada_Actual Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Actual")
            Else
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Temporada_Actual, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Desglosado, Boolean)
            Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Hora, Date)
            Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Fecha_Sistema, Date)
            Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Hora_Sistema, Date)
            Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Producto_Servicio, Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_Descripcion, String)
            End If
            Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_Codigo_Iva, Integer)
            Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_ExencionIVA, Integer)
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_RegimenIvaForzado, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overridable Overloads Function Insert(ByVal Serie As String, ByVal Num_Albaran As Decimal, ByVal Linea As Decimal, ByVal Almacen As Decimal, ByVal Nombre_Almacen As String, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Num_Lote As String, ByVal Unidades_Lote As Decimal, ByVal Precio As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Punto_Verde As Decimal, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Precio_Coste_PMC As Decimal, ByVal Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal Precio_Coste_UPC As Decimal, ByVal Importe_Punto_Verde As Decimal, ByVal Porcen_Punto_Verde As Decimal, ByVal Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Beneficio_PMC As Decimal, ByVal Beneficio_UPC As Decimal, ByVal Coste_PMC_Unitario As Decimal, ByVal Coste_UPC_Unitario As Decimal, ByVal Articulo_Con_Trazabilidad As Boolean, ByVal Codigo_Pedido As Decimal, ByVal Linea_Pedido As Decimal, ByVal Serie_Pedido As String, ByVal Unidades_Traspasadas_Pedido As Decimal, ByVal Empleado_TPV As Decimal, ByVal Albaran_Tpv As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal PosicionVisual As Decimal, ByVal Articulo_NSerie As Boolean, ByVal Articulo_TyC As Boolean, ByVal Temporada As String, ByVal Temporada_Actual As String, ByVal Desglosado As Boolean, ByVal Hora As Date, ByVal Fecha_Sistema As Date, ByVal Hora_Sistema As Date, ByVal Producto_Servicio As Decimal, ByVal Descripcion As String, ByVal Codigo_Iva As Integer, ByVal ExencionIVA As Integer, ByVal RegimenIvaForzado As Integer) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie, String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Num_Albaran, Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea, Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Almacen, Decimal)
            If (Nombre_Almacen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Almacen")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Nombre_Almacen, String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Articulo, Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Unidades, Decimal)
            If (Num_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Lote")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Num_Lote, String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Unidades_Lote, Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Precio, Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Dto1, Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Dto2, Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Punto_Verde, Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Total, Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Porcen_Iva, Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Representante, Decimal)
            If (Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Representante")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Nombre_Representante, String)
            End If
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Precio_Coste_PMC, Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Iva, Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Porcen_Recargo, Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Precio_Coste_UPC, Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Importe_Punto_Verde, Decimal)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Porcen_Punto_Verde, Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Punto_Verde_IncluidoEnPrecio, Boolean)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Beneficio_PMC, Decimal)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Beneficio_UPC, Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Coste_PMC_Unitario, Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Coste_UPC_Unitario, Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Articulo_Con_Trazabilidad, Boolean)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Codigo_Pedido, Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Linea_Pedido, Decimal)
            If (Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Pedido")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Serie_Pedido, String)
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Unidades_Traspasadas_Pedido, Decimal)
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Empleado_TPV, Decimal)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Albaran_Tpv, Decimal)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Fecha, Date)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Codigo_Cliente, Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(PosicionVisual, Decimal)
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Articulo_NSerie, Boolean)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Articulo_TyC, Boolean)
            If (Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada")
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(Temporada, String)
            End If
            If (Temporada_Actual Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Actual")
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(Temporada_Actual, String)
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CType(Desglosado, Boolean)
            Me.Adapter.InsertCommand.Parameters(43).Value = CType(Hora, Date)
            Me.Adapter.InsertCommand.Parameters(44).Value = CType(Fecha_Sistema, Date)
            Me.Adapter.InsertCommand.Parameters(45).Value = CType(Hora_Sistema, Date)
            Me.Adapter.InsertCommand.Parameters(46).Value = CType(Producto_Servicio, Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(Descripcion, String)
            End If
            Me.Adapter.InsertCommand.Parameters(48).Value = CType(Codigo_Iva, Integer)
            Me.Adapter.InsertCommand.Parameters(49).Value = CType(ExencionIVA, Integer)
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(RegimenIvaForzado, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overridable Overloads Function Update(ByVal Serie As String, ByVal Num_Albaran As Decimal, ByVal Linea As Decimal, ByVal Almacen As Decimal, ByVal Nombre_Almacen As String, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Num_Lote As String, ByVal Unidades_Lote As Decimal, ByVal Precio As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Punto_Verde As Decimal, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Precio_Coste_PMC As Decimal, ByVal Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal Precio_Coste_UPC As Decimal, ByVal Importe_Punto_Verde As Decimal, ByVal Porcen_Punto_Verde As Decimal, ByVal Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Beneficio_PMC As Decimal, ByVal Beneficio_UPC As Decimal, ByVal Coste_PMC_Unitario As Decimal, ByVal Coste_UPC_Unitario As Decimal, ByVal Articulo_Con_Trazabilidad As Boolean, ByVal Codigo_Pedido As Decimal, ByVal Linea_Pedido As Decimal, ByVal Serie_Pedido As String, ByVal Unidades_Traspasadas_Pedido As Decimal, ByVal Empleado_TPV As Decimal, ByVal Albaran_Tpv As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal PosicionVisual As Decimal, ByVal Articulo_NSerie As Boolean, ByVal Articulo_TyC As Boolean, ByVal Temporada As String, ByVal Temporada_Actual As String, ByVal Desglosado As Boolean, ByVal Hora As Date, ByVal Fecha_Sistema As Date, ByVal Hora_Sistema As Date, ByVal Producto_Servicio As Decimal, ByVal Descripcion As String, ByVal Codigo_Iva As Integer, ByVal ExencionIVA As Integer, ByVal RegimenIvaForzado As Integer, ByVal Original_Serie As String, ByVal Original_Num_Albaran As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_Nombre_Almacen As String, ByVal Original_Articulo As Decimal, ByVal Original_Unidades As Decimal, ByVal Original_Num_Lote As String, ByVal Original_Unidades_Lote As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Punto_Verde As Decimal, ByVal Original_Total As Decimal, ByVal Original_Porcen_Iva As Decimal, ByVal Original_Representante As Decimal, ByVal Original_Nombre_Representante As String, ByVal Original_Precio_Coste_PMC As Decimal, ByVal Original_Iva As Decimal, ByVal Original_Porcen_Recargo As Decimal, ByVal Original_Precio_Coste_UPC As Decimal, ByVal Original_Importe_Punto_Verde As Decimal, ByVal Original_Porcen_Punto_Verde As Decimal, ByVal Original_Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Original_Beneficio_PMC As Decimal, ByVal Original_Beneficio_UPC As Decimal, ByVal Original_Coste_PMC_Unitario As Decimal, ByVal Original_Coste_UPC_Unitario As Decimal, ByVal Original_Articulo_Con_Trazabilidad As Boolean, ByVal Original_Codigo_Pedido As Decimal, ByVal Original_Linea_Pedido As Decimal, ByVal Original_Serie_Pedido As String, ByVal Original_Unidades_Traspasadas_Pedido As Decimal, ByVal Original_Empleado_TPV As Decimal, ByVal Original_Albaran_Tpv As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_PosicionVisual As Decimal, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_Articulo_TyC As Boolean, ByVal Original_Temporada As String, ByVal Original_Temporada_Actual As String, ByVal Original_Desglosado As Boolean, ByVal Original_Hora As Date, ByVal Original_Fecha_Sistema As Date, ByVal Original_Hora_Sistema As Date, ByVal Original_Producto_Servicio As Decimal, ByVal Original_Descripcion As String, ByVal Original_Codigo_Iva As Integer, ByVal Original_ExencionIVA As Integer, ByVal Original_RegimenIvaForzado As Integer) As Integer
            If (Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Num_Albaran, Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea, Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Almacen, Decimal)
            If (Nombre_Almacen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Almacen")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Nombre_Almacen, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Articulo, Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Unidades, Decimal)
            If (Num_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Num_Lote, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Unidades_Lote, Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Precio, Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Dto1, Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Dto2, Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Punto_Verde, Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Total, Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Porcen_Iva, Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Representante, Decimal)
            If (Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Representante")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Nombre_Representante, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Precio_Coste_PMC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Iva, Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Porcen_Recargo, Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Precio_Coste_UPC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Importe_Punto_Verde, Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Porcen_Punto_Verde, Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Punto_Verde_IncluidoEnPrecio, Boolean)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Beneficio_PMC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Beneficio_UPC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Coste_PMC_Unitario, Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Coste_UPC_Unitario, Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Articulo_Con_Trazabilidad, Boolean)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Codigo_Pedido, Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Linea_Pedido, Decimal)
            If (Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Pedido")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Serie_Pedido, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Unidades_Traspasadas_Pedido, Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Empleado_TPV, Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Albaran_Tpv, Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Fecha, Date)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Codigo_Cliente, Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(PosicionVisual, Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Articulo_NSerie, Boolean)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Articulo_TyC, Boolean)
            If (Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Temporada, String)
            End If
            If (Temporada_Actual Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Actual")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Temporada_Actual, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Desglosado, Boolean)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Hora, Date)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Fecha_Sistema, Date)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Hora_Sistema, Date)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Producto_Servicio, Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Descripcion, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Codigo_Iva, Integer)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(ExencionIVA, Integer)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(RegimenIvaForzado, Integer)
            If (Original_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Serie, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Num_Albaran, Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Linea, Decimal)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Almacen, Decimal)
            If (Original_Nombre_Almacen Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Almacen")
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Nombre_Almacen, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Articulo, Decimal)
            Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Unidades, Decimal)
            If (Original_Num_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Num_Lote, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Unidades_Lote, Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Precio, Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Dto1, Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Dto2, Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Punto_Verde, Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_Total, Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_Porcen_Iva, Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Representante, Decimal)
            If (Original_Nombre_Representante Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Representante")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Nombre_Representante, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Precio_Coste_PMC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Iva, Decimal)
            Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Porcen_Recargo, Decimal)
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_Precio_Coste_UPC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_Importe_Punto_Verde, Decimal)
            Me.Adapter.UpdateCommand.Parameters(73).Value = CType(Original_Porcen_Punto_Verde, Decimal)
            Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_Punto_Verde_IncluidoEnPrecio, Boolean)
            Me.Adapter.UpdateCommand.Parameters(75).Value = CType(Original_Beneficio_PMC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_Beneficio_UPC, Decimal)
            Me.Adapter.UpdateCommand.Parameters(77).Value = CType(Original_Coste_PMC_Unitario, Decimal)
            Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_Coste_UPC_Unitario, Decimal)
            Me.Adapter.UpdateCommand.Parameters(79).Value = CType(Original_Articulo_Con_Trazabilidad, Boolean)
            Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_Codigo_Pedido, Decimal)
            Me.Adapter.UpdateCommand.Parameters(81).Value = CType(Original_Linea_Pedido, Decimal)
            If (Original_Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Pedido")
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_Serie_Pedido, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(83).Value = CType(Original_Unidades_Traspasadas_Pedido, Decimal)
            Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_Empleado_TPV, Decimal)
            Me.Adapter.UpdateCommand.Parameters(85).Value = CType(Original_Albaran_Tpv, Decimal)
            Me.Adapter.UpdateCommand.Parameters(86).Value = CType(Original_Fecha, Date)
            Me.Adapter.UpdateCommand.Parameters(87).Value = CType(Original_Codigo_Cliente, Decimal)
            Me.Adapter.UpdateCommand.Parameters(88).Value = CType(Original_PosicionVisual, Decimal)
            Me.Adapter.UpdateCommand.Parameters(89).Value = CType(Original_Articulo_NSerie, Boolean)
            Me.Adapter.UpdateCommand.Parameters(90).Value = CType(Original_Articulo_TyC, Boolean)
            If (Original_Temporada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada")
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(Original_Temporada, String)
            End If
            If (Original_Temporada_Actual Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Actual")
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(Original_Temporada_Actual, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(93).Value = CType(Original_Desglosado, Boolean)
            Me.Adapter.UpdateCommand.Parameters(94).Value = CType(Original_Hora, Date)
            Me.Adapter.UpdateCommand.Parameters(95).Value = CType(Original_Fecha_Sistema, Date)
            Me.Adapter.UpdateCommand.Parameters(96).Value = CType(Original_Hora_Sistema, Date)
            Me.Adapter.UpdateCommand.Parameters(97).Value = CType(Original_Producto_Servicio, Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(Original_Descripcion, String)
            End If
            Me.Adapter.UpdateCommand.Parameters(99).Value = CType(Original_Codigo_Iva, Integer)
            Me.Adapter.UpdateCommand.Parameters(100).Value = CType(Original_ExencionIVA, Integer)
            Me.Adapter.UpdateCommand.Parameters(101).Value = CType(Original_RegimenIvaForzado, Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overridable Overloads Function Update(ByVal Almacen As Decimal, ByVal Nombre_Almacen As String, ByVal Articulo As Decimal, ByVal Unidades As Decimal, ByVal Num_Lote As String, ByVal Unidades_Lote As Decimal, ByVal Precio As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Punto_Verde As Decimal, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Precio_Coste_PMC As Decimal, ByVal Iva As Decimal, ByVal Porcen_Recargo As Decimal, ByVal Precio_Coste_UPC As Decimal, ByVal Importe_Punto_Verde As Decimal, ByVal Porcen_Punto_Verde As Decimal, ByVal Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Beneficio_PMC As Decimal, ByVal Beneficio_UPC As Decimal, ByVal Coste_PMC_Unitario As Decimal, ByVal Coste_UPC_Unitario As Decimal, ByVal Articulo_Con_Trazabilidad As Boolean, ByVal Codigo_Pedido As Decimal, ByVal Linea_Pedido As Decimal, ByVal Serie_Pedido As String, ByVal Unidades_Traspasadas_Pedido As Decimal, ByVal Empleado_TPV As Decimal, ByVal Albaran_Tpv As Decimal, ByVal Fecha As Date, ByVal Codigo_Cliente As Decimal, ByVal PosicionVisual As Decimal, ByVal Articulo_NSerie As Boolean, ByVal Articulo_TyC As Boolean, ByVal Temporada As String, ByVal Temporada_Actual As String, ByVal Desglosado As Boolean, ByVal Hora As Date, ByVal Fecha_Sistema As Date, ByVal Hora_Sistema As Date, ByVal Producto_Servicio As Decimal, ByVal Descripcion As String, ByVal Codigo_Iva As Integer, ByVal ExencionIVA As Integer, ByVal RegimenIvaForzado As Integer, ByVal Original_Serie As String, ByVal Original_Num_Albaran As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_Nombre_Almacen As String, ByVal Original_Articulo As Decimal, ByVal Original_Unidades As Decimal, ByVal Original_Num_Lote As String, ByVal Original_Unidades_Lote As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Dto1 As Decimal, ByVal Original_Dto2 As Decimal, ByVal Original_Punto_Verde As Decimal, ByVal Original_Total As Decimal, ByVal Original_Porcen_Iva As Decimal, ByVal Original_Representante As Decimal, ByVal Original_Nombre_Representante As String, ByVal Original_Precio_Coste_PMC As Decimal, ByVal Original_Iva As Decimal, ByVal Original_Porcen_Recargo As Decimal, ByVal Original_Precio_Coste_UPC As Decimal, ByVal Original_Importe_Punto_Verde As Decimal, ByVal Original_Porcen_Punto_Verde As Decimal, ByVal Original_Punto_Verde_IncluidoEnPrecio As Boolean, ByVal Original_Beneficio_PMC As Decimal, ByVal Original_Beneficio_UPC As Decimal, ByVal Original_Coste_PMC_Unitario As Decimal, ByVal Original_Coste_UPC_Unitario As Decimal, ByVal Original_Articulo_Con_Trazabilidad As Boolean, ByVal Original_Codigo_Pedido As Decimal, ByVal Original_Linea_Pedido As Decimal, ByVal Original_Serie_Pedido As String, ByVal Original_Unidades_Traspasadas_Pedido As Decimal, ByVal Original_Empleado_TPV As Decimal, ByVal Original_Albaran_Tpv As Decimal, ByVal Original_Fecha As Date, ByVal Original_Codigo_Cliente As Decimal, ByVal Original_PosicionVisual As Decimal, ByVal Original_Articulo_NSerie As Boolean, ByVal Original_Articulo_TyC As Boolean, ByVal Original_Temporada As String, ByVal Original_Temporada_Actual As String, ByVal Original_Desglosado As Boolean, ByVal Original_Hora As Date, ByVal Original_Fecha_Sistema As Date, ByVal Original_Hora_Sistema As Date, ByVal Original_Producto_Servicio As Decimal, ByVal Original_Descripcion As String, ByVal Original_Codigo_Iva As Integer, ByVal Original_ExencionIVA As Integer, ByVal Original_RegimenIvaForzado As Integer) As Integer
            Return Me.Update(Original_Serie, Original_Num_Albaran, Original_Linea, Almacen, Nombre_Almacen, Articulo, Unidades, Num_Lote, Unidades_Lote, Precio, Dto1, Dto2, Punto_Verde, Total, Porcen_Iva, Representante, Nombre_Representante, Precio_Coste_PMC, Iva, Porcen_Recargo, Precio_Coste_UPC, Importe_Punto_Verde, Porcen_Punto_Verde, Punto_Verde_IncluidoEnPrecio, Beneficio_PMC, Beneficio_UPC, Coste_PMC_Unitario, Coste_UPC_Unitario, Articulo_Con_Trazabilidad, Codigo_Pedido, Linea_Pedido, Serie_Pedido, Unidades_Traspasadas_Pedido, Empleado_TPV, Albaran_Tpv, Fecha, Codigo_Cliente, PosicionVisual, Articulo_NSerie, Articulo_TyC, Temporada, Temporada_Actual, Desglosado, Hora, Fecha_Sistema, Hora_Sistema, Producto_Servicio, Descripcion, Codigo_Iva, ExencionIVA, RegimenIvaForzado, Original_Serie, Original_Num_Albaran, Original_Linea, Original_Almacen, Original_Nombre_Almacen, Original_Articulo, Original_Unidades, Original_Num_Lote, Original_Unidades_Lote, Original_Precio, Original_Dto1, Original_Dto2, Original_Punto_Verde, Original_Total, Original_Porcen_Iva, Original_Representante, Original_Nombre_Representante, Original_Precio_Coste_PMC, Original_Iva, Original_Porcen_Recargo, Original_Precio_Coste_UPC, Original_Importe_Punto_Verde, Original_Porcen_Punto_Verde, Original_Punto_Verde_IncluidoEnPrecio, Original_Beneficio_PMC, Original_Beneficio_UPC, Original_Coste_PMC_Unitario, Original_Coste_UPC_Unitario, Original_Articulo_Con_Trazabilidad, Original_Codigo_Pedido, Original_Linea_Pedido, Original_Serie_Pedido, Original_Unidades_Traspasadas_Pedido, Original_Empleado_TPV, Original_Albaran_Tpv, Original_Fecha, Original_Codigo_Cliente, Original_PosicionVisual, Original_Articulo_NSerie, Original_Articulo_TyC, Original_Temporada, Original_Temporada_Actual, Original_Desglosado, Original_Hora, Original_Fecha_Sistema, Original_Hora_Sistema, Original_Producto_Servicio, Original_Descripcion, Original_Codigo_Iva, Original_ExencionIVA, Original_RegimenIvaForzado)
        End Function
    End Class

End Namespace
