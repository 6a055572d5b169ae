Namespace DsAlbaranesCTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AlbaranesC_LineasTableAdapter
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
            tableMapping.DataSetTable = "AlbaranesC_Lineas"
            tableMapping.ColumnMappings.Add("Serie_Albaran", "Serie_Albaran")
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Cod_Articulo", "Cod_Articulo")
            tableMapping.ColumnMappings.Add("Descripcion_Articulo", "Descripcion_Articulo")
            tableMapping.ColumnMappings.Add("Uds", "Uds")
            tableMapping.ColumnMappings.Add("Coeficiente", "Coeficiente")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Dto", "Dto")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("Uds_Regaladas", "Uds_Regaladas")
            tableMapping.ColumnMappings.Add("Cod_IVA", "Cod_IVA")
            tableMapping.ColumnMappings.Add("Por_IVA", "Por_IVA")
            tableMapping.ColumnMappings.Add("Por_RE", "Por_RE")
            tableMapping.ColumnMappings.Add("Serie_Pedido", "Serie_Pedido")
            tableMapping.ColumnMappings.Add("Cod_Pedido", "Cod_Pedido")
            tableMapping.ColumnMappings.Add("Lin_Pedido", "Lin_Pedido")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Cod_Proveedor", "Cod_Proveedor")
            tableMapping.ColumnMappings.Add("Cod_Almacen", "Cod_Almacen")
            tableMapping.ColumnMappings.Add("Indice_Coeficiente", "Indice_Coeficiente")
            tableMapping.ColumnMappings.Add("Lote", "Lote")
            tableMapping.ColumnMappings.Add("Fecha_Lote", "Fecha_Lote")
            tableMapping.ColumnMappings.Add("Fecha_Caducidad", "Fecha_Caducidad")
            tableMapping.ColumnMappings.Add("Articulo_Trazabilidad", "Articulo_Trazabilidad")
            tableMapping.ColumnMappings.Add("Uds_Trasp_Orig", "Uds_Trasp_Orig")
            tableMapping.ColumnMappings.Add("Uds_Regalo_Trasp_Orig", "Uds_Regalo_Trasp_Orig")
            tableMapping.ColumnMappings.Add("Uds_Lote_Trazabilidad", "Uds_Lote_Trazabilidad")
            tableMapping.ColumnMappings.Add("PVerde", "PVerde")
            tableMapping.ColumnMappings.Add("PosicionVisual", "PosicionVisual")
            tableMapping.ColumnMappings.Add("Articulo_NSerie", "Articulo_NSerie")
            tableMapping.ColumnMappings.Add("Observaciones", "Observaciones")
            tableMapping.ColumnMappings.Add("Articulo_TyC", "Articulo_TyC")
            tableMapping.ColumnMappings.Add("Temporada_Articulo", "Temporada_Articulo")
            tableMapping.ColumnMappings.Add("Temporada_Actual", "Temporada_Actual")
            tableMapping.ColumnMappings.Add("PrecioCosteActualizar", "PrecioCosteActualizar")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [AlbaranesC_Lineas] WHERE (([Serie_Albaran] = @Original_Serie_Albaran"& _ 
                ") AND ([Codigo] = @Original_Codigo) AND ([Linea] = @Original_Linea) AND ([Cod_"& _ 
                "Articulo] = @Original_Cod_Articulo) AND ([Descripcion_Articulo] = @Original_Desc"& _ 
                "ripcion_Articulo) AND ([Uds] = @Original_Uds) AND ([Coeficiente] = @Original_Coe"& _ 
                "ficiente) AND ([Precio] = @Original_Precio) AND ([Dto] = @Original_Dto) AND ([To"& _ 
                "tal] = @Original_Total) AND ([Uds_Regaladas] = @Original_Uds_Regaladas) AND ([Co"& _ 
                "d_IVA] = @Original_Cod_IVA) AND ([Por_IVA] = @Original_Por_IVA) AND ([Por_RE] = "& _ 
                "@Original_Por_RE) AND ([Serie_Pedido] = @Original_Serie_Pedido) AND ([Cod_Pedido"& _ 
                "] = @Original_Cod_Pedido) AND ([Lin_Pedido] = @Original_Lin_Pedido) AND ([Fecha]"& _ 
                " = @Original_Fecha) AND ([Cod_Proveedor] = @Original_Cod_Proveedor) AND ([Cod_Al"& _ 
                "macen] = @Original_Cod_Almacen) AND ([Indice_Coeficiente] = @Original_Indice_Coe"& _ 
                "ficiente) AND ([Lote] = @Original_Lote) AND ([Fecha_Lote] = @Original_Fecha_Lote"& _ 
                ") AND ([Fecha_Caducidad] = @Original_Fecha_Caducidad) AND ([Articulo_Trazabilida"& _ 
                "d] = @Original_Articulo_Trazabilidad) AND ([Uds_Trasp_Orig] = @Original_Uds_Tras"& _ 
                "p_Orig) AND ([Uds_Regalo_Trasp_Orig] = @Original_Uds_Regalo_Trasp_Orig) AND ([Ud"& _ 
                "s_Lote_Trazabilidad] = @Original_Uds_Lote_Trazabilidad) AND ([PVerde] = @Origina"& _ 
                "l_PVerde) AND ([PosicionVisual] = @Original_PosicionVisual) AND ([Articulo_NSeri"& _ 
                "e] = @Original_Articulo_NSerie) AND ([Observaciones] = @Original_Observaciones) "& _ 
                "AND ([Articulo_TyC] = @Original_Articulo_TyC) AND ([Temporada_Articulo] = @Origin"& _ 
                "al_Temporada_Articulo) AND ([Temporada_Actual] = @Original_Temporada_Actual) AND "& _ 
                "([PrecioCosteActualizar] = @Original_PrecioCosteActualizar))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regaladas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regaladas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lin_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Lin_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Lote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Trasp_Orig", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Trasp_Orig", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regalo_Trasp_Orig", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regalo_Trasp_Orig", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVerde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVerde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PosicionVisual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada_Actual", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Actual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioCosteActualizar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteActualizar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [AlbaranesC_Lineas] ([Serie_Albaran], [Codigo], [Linea], [Cod_Articul"& _ 
                "o], [Descripcion_Articulo], [Uds], [Coeficiente], [Precio], [Dto], [Total], [Uds"& _ 
                "_Regaladas], [Cod_IVA], [Por_IVA], [Por_RE], [Serie_Pedido], [Cod_Pedido], [Lin_"& _ 
                "Pedido], [Fecha], [Cod_Proveedor], [Cod_Almacen], [Indice_Coeficiente], [Lote], "& _ 
                "[Fecha_Lote], [Fecha_Caducidad], [Articulo_Trazabilidad], [Uds_Trasp_Orig], [Uds"& _ 
                "_Regalo_Trasp_Orig], [Uds_Lote_Trazabilidad], [PVerde], [PosicionVisual], [Artic"& _ 
                "ulo_NSerie], [Observaciones], [Articulo_TyC], [Temporada_Articulo], [Temporada_A"& _ 
                "ctual], [PrecioCosteActualizar]) VALUES (@Serie_Albaran, @Codigo, @Linea, @Cod_A"& _ 
                "rticulo, @Descripcion_Articulo, @Uds, @Coeficiente, @Precio, @Dto, @Total, @Uds_"& _ 
                "Regaladas, @Cod_IVA, @Por_IVA, @Por_RE, @Serie_Pedido, @Cod_Pedido, @Lin_Pedido,"& _ 
                " @Fecha, @Cod_Proveedor, @Cod_Almacen, @Indice_Coeficiente, @Lote, @Fecha_Lote, "& _ 
                "@Fecha_Caducidad, @Articulo_Trazabilidad, @Uds_Trasp_Orig, @Uds_Regalo_Trasp_Ori"& _ 
                "g, @Uds_Lote_Trazabilidad, @PVerde, @PosicionVisual, @Articulo_NSerie, @Observac"& _ 
                "iones, @Articulo_TyC, @Temporada_Articulo, @Temporada_Actual, @PrecioCosteActual"& _ 
                "izar);"&ChrW(13)&ChrW(10)&"SELECT Serie_Albaran, Codigo, Linea, Cod_Articulo, Descr"& _ 
                "ipcion_Articulo, Uds, Coeficiente, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, P"& _ 
                "or_IVA, Por_RE, Serie_Pedido, Cod_Pedido, Lin_Pedido, Fecha, Cod_Proveedor, Cod_"& _ 
                "Almacen, Indice_Coeficiente, Lote, Fecha_Lote, Fecha_Caducidad, Articulo_Trazabil"& _ 
                "idad, Uds_Trasp_Orig, Uds_Regalo_Trasp_Orig, Uds_Lote_Trazabilidad, PVerde, Posic"& _ 
                "ionVisual, Articulo_NSerie, Observaciones, Articulo_TyC, Temporada_Articulo, Temp"& _ 
                "orada_Actual, PrecioCosteActualizar FROM AlbaranesC_Lineas WHERE (Codigo = @Codig"& _ 
                "o) AND (Linea = @Linea) AND (Serie_Albaran = @Serie_Albaran)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regaladas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regaladas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lin_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Lin_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Lote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Trasp_Orig", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Trasp_Orig", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regalo_Trasp_Orig", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regalo_Trasp_Orig", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVerde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVerde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosicionVisual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada_Actual", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Actual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioCosteActualizar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteActualizar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [AlbaranesC_Lineas] SET [Serie_Albaran] = @Serie_Albaran, [Codigo] = @Cod"& _ 
                "igo, [Linea] = @Linea, [Cod_Articulo] = @Cod_Articulo, [Descripcion_Articulo] = "& _ 
                "@Descripcion_Articulo, [Uds] = @Uds, [Coeficiente] = @Coeficiente, [Precio] = @P"& _ 
                "recio, [Dto] = @Dto, [Total] = @Total, [Uds_Regaladas] = @Uds_Regaladas, [Cod_IV"& _ 
                "A] = @Cod_IVA, [Por_IVA] = @Por_IVA, [Por_RE] = @Por_RE, [Serie_Pedido] = @Serie"& _ 
                "_Pedido, [Cod_Pedido] = @Cod_Pedido, [Lin_Pedido] = @Lin_Pedido, [Fecha] = @Fech"& _ 
                "a, [Cod_Proveedor] = @Cod_Proveedor, [Cod_Almacen] = @Cod_Almacen, [Indice_Coefi"& _ 
                "ciente] = @Indice_Coeficiente, [Lote] = @Lote, [Fecha_Lote] = @Fecha_Lote, [Fech"& _ 
                "a_Caducidad] = @Fecha_Caducidad, [Articulo_Trazabilidad] = @Articulo_Trazabilida"& _ 
                "d, [Uds_Trasp_Orig] = @Uds_Trasp_Orig, [Uds_Regalo_Trasp_Orig] = @Uds_Regalo_Tra"& _ 
                "sp_Orig, [Uds_Lote_Trazabilidad] = @Uds_Lote_Trazabilidad, [PVerde] = @PVerde, [P"& _ 
                "osicionVisual] = @PosicionVisual, [Articulo_NSerie] = @Articulo_NSerie, [Observac"& _ 
                "iones] = @Observaciones, [Articulo_TyC] = @Articulo_TyC, [Temporada_Articulo] = @"& _ 
                "Temporada_Articulo, [Temporada_Actual] = @Temporada_Actual, [PrecioCosteActualiz"& _ 
                "ar] = @PrecioCosteActualizar WHERE (([Serie_Albaran] = @Original_Serie_Albaran) "& _ 
                "AND ([Codigo] = @Original_Codigo) AND ([Linea] = @Original_Linea) AND ([Cod_Arti"& _ 
                "culo] = @Original_Cod_Articulo) AND ([Descripcion_Articulo] = @Original_Descripc"& _ 
                "ion_Articulo) AND ([Uds] = @Original_Uds) AND ([Coeficiente] = @Original_Coefici"& _ 
                "ente) AND ([Precio] = @Original_Precio) AND ([Dto] = @Original_Dto) AND ([Total]"& _ 
                " = @Original_Total) AND ([Uds_Regaladas] = @Original_Uds_Regaladas) AND ([Cod_IV"& _ 
                "A] = @Original_Cod_IVA) AND ([Por_IVA] = @Original_Por_IVA) AND ([Por_RE] = @Ori"& _ 
                "ginal_Por_RE) AND ([Serie_Pedido] = @Original_Serie_Pedido) AND ([Cod_Pedido] = "& _ 
                "@Original_Cod_Pedido) AND ([Lin_Pedido] = @Original_Lin_Pedido) AND ([Fecha] = @"& _ 
                "Original_Fecha) AND ([Cod_Proveedor] = @Original_Cod_Proveedor) AND ([Cod_Almace"& _ 
                "n] = @Original_Cod_Almacen) AND ([Indice_Coeficiente] = @Original_Indice_Coeficie"& _ 
                "nte) AND ([Lote] = @Original_Lote) AND ([Fecha_Lote] = @Original_Fecha_Lote) AND"& _ 
                " ([Fecha_Caducidad] = @Original_Fecha_Caducidad) AND ([Articulo_Trazabilidad] = "& _ 
                "@Original_Articulo_Trazabilidad) AND ([Uds_Trasp_Orig] = @Original_Uds_Trasp_Ori"& _ 
                "g) AND ([Uds_Regalo_Trasp_Orig] = @Original_Uds_Regalo_Trasp_Orig) AND ([Uds_Lot"& _ 
                "e_Trazabilidad] = @Original_Uds_Lote_Trazabilidad) AND ([PVerde] = @Original_PVe"& _ 
                "rde) AND ([PosicionVisual] = @Original_PosicionVisual) AND ([Articulo_NSerie] = @"& _ 
                "Original_Articulo_NSerie) AND ([Observaciones] = @Original_Observaciones) AND (["& _ 
                "Articulo_TyC] = @Original_Articulo_TyC) AND ([Temporada_Articulo] = @Original_Tem"& _ 
                "porada_Articulo) AND ([Temporada_Actual] = @Original_Temporada_Actual) AND ([Pre"& _ 
                "cioCosteActualizar] = @Original_PrecioCosteActualizar));"&ChrW(13)&ChrW(10)&"SELECT S"& _ 
                "erie_Albaran, Codigo, Linea, Cod_Articulo, Descripcion_Articulo, Uds, Coeficient"& _ 
                "e, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA, Por_RE, Serie_Pedido, Co"& _ 
                "d_Pedido, Lin_Pedido, Fecha, Cod_Proveedor, Cod_Almacen, Indice_Coeficiente, Lot"& _ 
                "e, Fecha_Lote, Fecha_Caducidad, Articulo_Trazabilidad, Uds_Trasp_Orig, Uds_Regal"& _ 
                "o_Trasp_Orig, Uds_Lote_Trazabilidad, PVerde, PosicionVisual, Articulo_NSerie, Obs"& _ 
                "ervaciones, Articulo_TyC, Temporada_Articulo, Temporada_Actual, PrecioCosteActual"& _ 
                "izar FROM AlbaranesC_Lineas WHERE (Codigo = @Codigo) AND (Linea = @Linea) AND (S"& _ 
                "erie_Albaran = @Serie_Albaran)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regaladas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regaladas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Por_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lin_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Lin_Pedido", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Lote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Lote", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Trasp_Orig", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Trasp_Orig", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regalo_Trasp_Orig", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regalo_Trasp_Orig", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PVerde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVerde", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PosicionVisual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Temporada_Actual", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Actual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PrecioCosteActualizar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteActualizar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Albaran", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 2, "Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regaladas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regaladas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Cod_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_IVA", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_IVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Por_RE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 2, "Por_RE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Pedido", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lin_Pedido", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Lin_Pedido", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Proveedor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 9, 0, "Cod_Proveedor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Cod_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Indice_Coeficiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Indice_Coeficiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Lote", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Lote", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Caducidad", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Caducidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_Trazabilidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Trasp_Orig", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Trasp_Orig", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regalo_Trasp_Orig", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regalo_Trasp_Orig", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Lote_Trazabilidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Lote_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PVerde", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PVerde", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PosicionVisual", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "PosicionVisual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_NSerie", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_NSerie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Articulo_TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada_Articulo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Temporada_Actual", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Temporada_Actual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PrecioCosteActualizar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PrecioCosteActualizar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatos_StocksConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Serie_Albaran, Codigo, Linea, Cod_Articulo, Descripcion_Articulo, "& _ 
                "Uds, Coeficiente, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA, Por_RE, S"& _ 
                "erie_Pedido, "&ChrW(13)&ChrW(10)&"                         Cod_Pedido, Lin_Pedido, Fe"& _ 
                "cha, Cod_Proveedor, Cod_Almacen, Indice_Coeficiente, Lote, Fecha_Lote, Fecha_Cad"& _ 
                "ucidad, Articulo_Trazabilidad, Uds_Trasp_Orig, "&ChrW(13)&ChrW(10)&"                         "& _ 
                "Uds_Regalo_Trasp_Orig, Uds_Lote_Trazabilidad, PVerd"& _ 
                "e, PosicionVisual, Articulo_NSerie, Observaciones, Articulo_TyC, Temporada_Artic"& _ 
                "ulo, Temporada_Actual, "&ChrW(13)&ChrW(10)&"                         PrecioCoste"& _ 
                "Actualizar"&ChrW(13)&ChrW(10)&"FROM            AlbaranesC_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsAlbaranesC.AlbaranesC_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsAlbaranesC.AlbaranesC_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsAlbaranesC.AlbaranesC_LineasDataTable = New DsAlbaranesC.AlbaranesC_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsAlbaranesC.AlbaranesC_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsAlbaranesC) As Integer
            Return Me.Adapter.Update(dataSet, "AlbaranesC_Lineas")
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
                    ByVal Original_Serie_Albaran As String,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Descripcion_Articulo As String,  _
                    ByVal Original_Uds As Decimal,  _
                    ByVal Original_Coeficiente As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Dto As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Uds_Regaladas As Decimal,  _
                    ByVal Original_Cod_IVA As Decimal,  _
                    ByVal Original_Por_IVA As Decimal,  _
                    ByVal Original_Por_RE As Decimal,  _
                    ByVal Original_Serie_Pedido As String,  _
                    ByVal Original_Cod_Pedido As Decimal,  _
                    ByVal Original_Lin_Pedido As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Cod_Proveedor As Decimal,  _
                    ByVal Original_Cod_Almacen As Decimal,  _
                    ByVal Original_Indice_Coeficiente As Decimal,  _
                    ByVal Original_Lote As String,  _
                    ByVal Original_Fecha_Lote As Date,  _
                    ByVal Original_Fecha_Caducidad As Date,  _
                    ByVal Original_Articulo_Trazabilidad As Boolean,  _
                    ByVal Original_Uds_Trasp_Orig As Decimal,  _
                    ByVal Original_Uds_Regalo_Trasp_Orig As Decimal,  _
                    ByVal Original_Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal Original_PVerde As Decimal,  _
                    ByVal Original_PosicionVisual As Decimal,  _
                    ByVal Original_Articulo_NSerie As Boolean,  _
                    ByVal Original_Observaciones As String,  _
                    ByVal Original_Articulo_TyC As Boolean,  _
                    ByVal Original_Temporada_Articulo As String,  _
                    ByVal Original_Temporada_Actual As String,  _
                    ByVal Original_PrecioCosteActualizar As Boolean) As Integer
            If (Original_Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaran")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Serie_Albaran,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Cod_Articulo,Decimal)
            If (Original_Descripcion_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Articulo")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Descripcion_Articulo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Coeficiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Dto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Uds_Regaladas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Cod_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Por_IVA,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Por_RE,Decimal)
            If (Original_Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Pedido")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Serie_Pedido,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Cod_Pedido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Lin_Pedido,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Cod_Proveedor,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Cod_Almacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Indice_Coeficiente,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Fecha_Lote,Date)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Fecha_Caducidad,Date)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Articulo_Trazabilidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Uds_Trasp_Orig,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Uds_Regalo_Trasp_Orig,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_PVerde,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_PosicionVisual,Decimal)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_Articulo_NSerie,Boolean)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Observaciones,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Articulo_TyC,Boolean)
            If (Original_Temporada_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Articulo")
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Temporada_Articulo,String)
            End If
            If (Original_Temporada_Actual Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Actual")
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Temporada_Actual,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_PrecioCosteActualizar,Boolean)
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
                    ByVal Serie_Albaran As String,  _
                    ByVal Codigo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Uds As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Uds_Regaladas As Decimal,  _
                    ByVal Cod_IVA As Decimal,  _
                    ByVal Por_IVA As Decimal,  _
                    ByVal Por_RE As Decimal,  _
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Lin_Pedido As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Cod_Almacen As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Lote As Date,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Uds_Trasp_Orig As Decimal,  _
                    ByVal Uds_Regalo_Trasp_Orig As Decimal,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal PVerde As Decimal,  _
                    ByVal PosicionVisual As Decimal,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Temporada_Articulo As String,  _
                    ByVal Temporada_Actual As String,  _
                    ByVal PrecioCosteActualizar As Boolean) As Integer
            If (Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaran")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Serie_Albaran,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Cod_Articulo,Decimal)
            If (Descripcion_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Articulo")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Descripcion_Articulo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Coeficiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Dto,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Uds_Regaladas,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Cod_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Por_IVA,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Por_RE,Decimal)
            If (Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Pedido")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Serie_Pedido,String)
            End If
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Cod_Pedido,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Lin_Pedido,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Cod_Proveedor,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Cod_Almacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(Indice_Coeficiente,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(Lote,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Fecha_Lote,Date)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Fecha_Caducidad,Date)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Articulo_Trazabilidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Uds_Trasp_Orig,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Uds_Regalo_Trasp_Orig,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(PVerde,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(PosicionVisual,Decimal)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(Articulo_NSerie,Boolean)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(Observaciones,String)
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CType(Articulo_TyC,Boolean)
            If (Temporada_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Articulo")
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Temporada_Articulo,String)
            End If
            If (Temporada_Actual Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Actual")
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Temporada_Actual,String)
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(PrecioCosteActualizar,Boolean)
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
                    ByVal Serie_Albaran As String,  _
                    ByVal Codigo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Uds As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Uds_Regaladas As Decimal,  _
                    ByVal Cod_IVA As Decimal,  _
                    ByVal Por_IVA As Decimal,  _
                    ByVal Por_RE As Decimal,  _
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Lin_Pedido As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Cod_Almacen As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Lote As Date,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Uds_Trasp_Orig As Decimal,  _
                    ByVal Uds_Regalo_Trasp_Orig As Decimal,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal PVerde As Decimal,  _
                    ByVal PosicionVisual As Decimal,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Temporada_Articulo As String,  _
                    ByVal Temporada_Actual As String,  _
                    ByVal PrecioCosteActualizar As Boolean,  _
                    ByVal Original_Serie_Albaran As String,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Descripcion_Articulo As String,  _
                    ByVal Original_Uds As Decimal,  _
                    ByVal Original_Coeficiente As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Dto As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Uds_Regaladas As Decimal,  _
                    ByVal Original_Cod_IVA As Decimal,  _
                    ByVal Original_Por_IVA As Decimal,  _
                    ByVal Original_Por_RE As Decimal,  _
                    ByVal Original_Serie_Pedido As String,  _
                    ByVal Original_Cod_Pedido As Decimal,  _
                    ByVal Original_Lin_Pedido As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Cod_Proveedor As Decimal,  _
                    ByVal Original_Cod_Almacen As Decimal,  _
                    ByVal Original_Indice_Coeficiente As Decimal,  _
                    ByVal Original_Lote As String,  _
                    ByVal Original_Fecha_Lote As Date,  _
                    ByVal Original_Fecha_Caducidad As Date,  _
                    ByVal Original_Articulo_Trazabilidad As Boolean,  _
                    ByVal Original_Uds_Trasp_Orig As Decimal,  _
                    ByVal Original_Uds_Regalo_Trasp_Orig As Decimal,  _
                    ByVal Original_Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal Original_PVerde As Decimal,  _
                    ByVal Original_PosicionVisual As Decimal,  _
                    ByVal Original_Articulo_NSerie As Boolean,  _
                    ByVal Original_Observaciones As String,  _
                    ByVal Original_Articulo_TyC As Boolean,  _
                    ByVal Original_Temporada_Articulo As String,  _
                    ByVal Original_Temporada_Actual As String,  _
                    ByVal Original_PrecioCosteActualizar As Boolean) As Integer
            If (Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Serie_Albaran,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Cod_Articulo,Decimal)
            If (Descripcion_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Articulo")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Descripcion_Articulo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Coeficiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Uds_Regaladas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Cod_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Por_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Por_RE,Decimal)
            If (Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Pedido")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Serie_Pedido,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Cod_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Lin_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Cod_Proveedor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Cod_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Indice_Coeficiente,Decimal)
            If (Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Fecha_Lote,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Fecha_Caducidad,Date)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Articulo_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Uds_Trasp_Orig,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Uds_Regalo_Trasp_Orig,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PVerde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PosicionVisual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Articulo_NSerie,Boolean)
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Articulo_TyC,Boolean)
            If (Temporada_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Articulo")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Temporada_Articulo,String)
            End If
            If (Temporada_Actual Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Temporada_Actual")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Temporada_Actual,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(PrecioCosteActualizar,Boolean)
            If (Original_Serie_Albaran Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Albaran")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Serie_Albaran,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Cod_Articulo,Decimal)
            If (Original_Descripcion_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Articulo")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Descripcion_Articulo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_Coeficiente,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_Dto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_Uds_Regaladas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_Cod_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_Por_IVA,Decimal)
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_Por_RE,Decimal)
            If (Original_Serie_Pedido Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Pedido")
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_Serie_Pedido,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_Cod_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_Lin_Pedido,Decimal)
            Me.Adapter.UpdateCommand.Parameters(53).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_Cod_Proveedor,Decimal)
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_Cod_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_Indice_Coeficiente,Decimal)
            If (Original_Lote Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote")
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_Lote,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_Fecha_Lote,Date)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Fecha_Caducidad,Date)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Articulo_Trazabilidad,Boolean)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(Original_Uds_Trasp_Orig,Decimal)
            Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_Uds_Regalo_Trasp_Orig,Decimal)
            Me.Adapter.UpdateCommand.Parameters(63).Value = CType(Original_Uds_Lote_Trazabilidad,Decimal)
            Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_PVerde,Decimal)
            Me.Adapter.UpdateCommand.Parameters(65).Value = CType(Original_PosicionVisual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_Articulo_NSerie,Boolean)
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(Original_Observaciones,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_Articulo_TyC,Boolean)
            If (Original_Temporada_Articulo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Articulo")
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(Original_Temporada_Articulo,String)
            End If
            If (Original_Temporada_Actual Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Temporada_Actual")
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_Temporada_Actual,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(71).Value = CType(Original_PrecioCosteActualizar,Boolean)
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
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Descripcion_Articulo As String,  _
                    ByVal Uds As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Uds_Regaladas As Decimal,  _
                    ByVal Cod_IVA As Decimal,  _
                    ByVal Por_IVA As Decimal,  _
                    ByVal Por_RE As Decimal,  _
                    ByVal Serie_Pedido As String,  _
                    ByVal Cod_Pedido As Decimal,  _
                    ByVal Lin_Pedido As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Cod_Proveedor As Decimal,  _
                    ByVal Cod_Almacen As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Fecha_Lote As Date,  _
                    ByVal Fecha_Caducidad As Date,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Uds_Trasp_Orig As Decimal,  _
                    ByVal Uds_Regalo_Trasp_Orig As Decimal,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal PVerde As Decimal,  _
                    ByVal PosicionVisual As Decimal,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal Observaciones As String,  _
                    ByVal Articulo_TyC As Boolean,  _
                    ByVal Temporada_Articulo As String,  _
                    ByVal Temporada_Actual As String,  _
                    ByVal PrecioCosteActualizar As Boolean,  _
                    ByVal Original_Serie_Albaran As String,  _
                    ByVal Original_Codigo As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Descripcion_Articulo As String,  _
                    ByVal Original_Uds As Decimal,  _
                    ByVal Original_Coeficiente As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Dto As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Uds_Regaladas As Decimal,  _
                    ByVal Original_Cod_IVA As Decimal,  _
                    ByVal Original_Por_IVA As Decimal,  _
                    ByVal Original_Por_RE As Decimal,  _
                    ByVal Original_Serie_Pedido As String,  _
                    ByVal Original_Cod_Pedido As Decimal,  _
                    ByVal Original_Lin_Pedido As Decimal,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Cod_Proveedor As Decimal,  _
                    ByVal Original_Cod_Almacen As Decimal,  _
                    ByVal Original_Indice_Coeficiente As Decimal,  _
                    ByVal Original_Lote As String,  _
                    ByVal Original_Fecha_Lote As Date,  _
                    ByVal Original_Fecha_Caducidad As Date,  _
                    ByVal Original_Articulo_Trazabilidad As Boolean,  _
                    ByVal Original_Uds_Trasp_Orig As Decimal,  _
                    ByVal Original_Uds_Regalo_Trasp_Orig As Decimal,  _
                    ByVal Original_Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal Original_PVerde As Decimal,  _
                    ByVal Original_PosicionVisual As Decimal,  _
                    ByVal Original_Articulo_NSerie As Boolean,  _
                    ByVal Original_Observaciones As String,  _
                    ByVal Original_Articulo_TyC As Boolean,  _
                    ByVal Original_Temporada_Articulo As String,  _
                    ByVal Original_Temporada_Actual As String,  _
                    ByVal Original_PrecioCosteActualizar As Boolean) As Integer
            Return Me.Update(Original_Serie_Albaran, Original_Codigo, Original_Linea, Cod_Articulo, Descripcion_Articulo, Uds, Coeficiente, Precio, Dto, Total, Uds_Regaladas, Cod_IVA, Por_IVA, Por_RE, Serie_Pedido, Cod_Pedido, Lin_Pedido, Fecha, Cod_Proveedor, Cod_Almacen, Indice_Coeficiente, Lote, Fecha_Lote, Fecha_Caducidad, Articulo_Trazabilidad, Uds_Trasp_Orig, Uds_Regalo_Trasp_Orig, Uds_Lote_Trazabilidad, PVerde, PosicionVisual, Articulo_NSerie, Observaciones, Articulo_TyC, Temporada_Articulo, Temporada_Actual, PrecioCosteActualizar, Original_Serie_Albaran, Original_Codigo, Original_Linea, Original_Cod_Articulo, Original_Descripcion_Articulo, Original_Uds, Original_Coeficiente, Original_Precio, Original_Dto, Original_Total, Original_Uds_Regaladas, Original_Cod_IVA, Original_Por_IVA, Original_Por_RE, Original_Serie_Pedido, Original_Cod_Pedido, Original_Lin_Pedido, Original_Fecha, Original_Cod_Proveedor, Original_Cod_Almacen, Original_Indice_Coeficiente, Original_Lote, Original_Fecha_Lote, Original_Fecha_Caducidad, Original_Articulo_Trazabilidad, Original_Uds_Trasp_Orig, Original_Uds_Regalo_Trasp_Orig, Original_Uds_Lote_Trazabilidad, Original_PVerde, Original_PosicionVisual, Original_Articulo_NSerie, Original_Observaciones, Original_Articulo_TyC, Original_Temporada_Articulo, Original_Temporada_Actual, Original_PrecioCosteActualizar)
        End Function
    End Class
    
End Namespace
