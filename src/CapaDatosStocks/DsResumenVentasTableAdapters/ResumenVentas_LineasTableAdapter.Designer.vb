Namespace DsResumenVentasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ResumenVentas_LineasTableAdapter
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
            tableMapping.DataSetTable = "ResumenVentas_Lineas"
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Cod_Articulo", "Cod_Articulo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Uds", "Uds")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Total", "Total")
            tableMapping.ColumnMappings.Add("Num_Serie", "Num_Serie")
            tableMapping.ColumnMappings.Add("Almacen", "Almacen")
            tableMapping.ColumnMappings.Add("Coste_PMC", "Coste_PMC")
            tableMapping.ColumnMappings.Add("Coste_UPC", "Coste_UPC")
            tableMapping.ColumnMappings.Add("Uds_Suplementos", "Uds_Suplementos")
            tableMapping.ColumnMappings.Add("Total_PVP_Suplementos", "Total_PVP_Suplementos")
            tableMapping.ColumnMappings.Add("Coste_PMC_Suplementos", "Coste_PMC_Suplementos")
            tableMapping.ColumnMappings.Add("Coste_UPC_Suplementos", "Coste_UPC_Suplementos")
            tableMapping.ColumnMappings.Add("Uds_Pendientes", "Uds_Pendientes")
            tableMapping.ColumnMappings.Add("TyC", "TyC")
            tableMapping.ColumnMappings.Add("D1", "D1")
            tableMapping.ColumnMappings.Add("D2", "D2")
            tableMapping.ColumnMappings.Add("D3", "D3")
            tableMapping.ColumnMappings.Add("Weblink", "Weblink")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [ResumenVentas_Lineas] WHERE (([Fecha] = @Original_Fecha) AND ([Term"& _ 
                "inal] = @Original_Terminal) AND ([Cod_Articulo] = @Original_Cod_Articulo) AND (["& _ 
                "Linea] = @Original_Linea) AND ([Tipo] = @Original_Tipo) AND ([Uds] = @Original_Ud"& _ 
                "s) AND ([Precio] = @Original_Precio) AND ([Total] = @Original_Total) AND ([Num_Se"& _ 
                "rie] = @Original_Num_Serie) AND ([Almacen] = @Original_Almacen) AND ([Coste_PMC] "& _ 
                "= @Original_Coste_PMC) AND ([Coste_UPC] = @Original_Coste_UPC) AND ([Uds_Suplement"& _ 
                "os] = @Original_Uds_Suplementos) AND ([Total_PVP_Suplementos] = @Original_Total_P"& _ 
                "VP_Suplementos) AND ([Coste_PMC_Suplementos] = @Original_Coste_PMC_Suplementos) A"& _ 
                "ND ([Coste_UPC_Suplementos] = @Original_Coste_UPC_Suplementos) AND ([Uds_Pendient"& _ 
                "es] = @Original_Uds_Pendientes) AND ([TyC] = @Original_TyC) AND ([D1] = @Original"& _ 
                "_D1) AND ([D2] = @Original_D2) AND ([D3] = @Original_D3) AND ([Weblink] = @Origin"& _ 
                "al_Weblink))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "Num_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_PVP_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_PVP_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_PMC_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_UPC_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Pendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Weblink", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Weblink", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [ResumenVentas_Lineas] ([Fecha], [Terminal], [Cod_Articulo], [Linea]"& _ 
                ", [Tipo], [Uds], [Precio], [Total], [Num_Serie], [Almacen], [Coste_PMC], [Coste_U"& _ 
                "PC], [Uds_Suplementos], [Total_PVP_Suplementos], [Coste_PMC_Suplementos], [Coste"& _ 
                "_UPC_Suplementos], [Uds_Pendientes], [TyC], [D1], [D2], [D3], [Weblink]) VALUES ("& _ 
                "@Fecha, @Terminal, @Cod_Articulo, @Linea, @Tipo, @Uds, @Precio, @Total, @Num_Seri"& _ 
                "e, @Almacen, @Coste_PMC, @Coste_UPC, @Uds_Suplementos, @Total_PVP_Suplementos, @"& _ 
                "Coste_PMC_Suplementos, @Coste_UPC_Suplementos, @Uds_Pendientes, @TyC, @D1, @D2, "& _ 
                "@D3, @Weblink);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Fecha, Terminal, Cod_"& _ 
                "Articulo, Linea, Tipo, Uds, Precio, Total, Num_Serie, Almacen, Coste_PMC, Coste"& _ 
                "_UPC, Uds_Suplementos, Total_PVP_Suplementos, Coste_PMC_Suplementos, Coste_UPC_S"& _ 
                "uplementos, Uds_Pendientes, TyC, D1, D2, D3, Weblink FROM ResumenVentas_Lineas W"& _ 
                "HERE (Cod_Articulo = @Cod_Articulo) AND (Fecha = @Fecha) AND (Linea = @Linea) AND"& _ 
                " (Terminal = @Terminal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "Num_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_PVP_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_PVP_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_PMC_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_UPC_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Pendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Weblink", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Weblink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [ResumenVentas_Lineas] SET [Fecha] = @Fecha, [Terminal] = @Terminal, [Cod_"& _ 
                "Articulo] = @Cod_Articulo, [Linea] = @Linea, [Tipo] = @Tipo, [Uds] = @Uds, [Prec"& _ 
                "io] = @Precio, [Total] = @Total, [Num_Serie] = @Num_Serie, [Almacen] = @Almacen,"& _ 
                " [Coste_PMC] = @Coste_PMC, [Coste_UPC] = @Coste_UPC, [Uds_Suplementos] = @Uds_Sup"& _ 
                "lementos, [Total_PVP_Suplementos] = @Total_PVP_Suplementos, [Coste_PMC_Suplement"& _ 
                "os] = @Coste_PMC_Suplementos, [Coste_UPC_Suplementos] = @Coste_UPC_Suplementos, ["& _ 
                "Uds_Pendientes] = @Uds_Pendientes, [TyC] = @TyC, [D1] = @D1, [D2] = @D2, [D3] = @"& _ 
                "D3, [Weblink] = @Weblink WHERE (([Fecha] = @Original_Fecha) AND ([Terminal] = @Or"& _ 
                "iginal_Terminal) AND ([Cod_Articulo] = @Original_Cod_Articulo) AND ([Linea] = @Or"& _ 
                "iginal_Linea) AND ([Tipo] = @Original_Tipo) AND ([Uds] = @Original_Uds) AND ([Pr"& _ 
                "ecio] = @Original_Precio) AND ([Total] = @Original_Total) AND ([Num_Serie] = @Or"& _ 
                "iginal_Num_Serie) AND ([Almacen] = @Original_Almacen) AND ([Coste_PMC] = @Origina"& _ 
                "l_Coste_PMC) AND ([Coste_UPC] = @Original_Coste_UPC) AND ([Uds_Suplementos] = @Or"& _ 
                "iginal_Uds_Suplementos) AND ([Total_PVP_Suplementos] = @Original_Total_PVP_Suplem"& _ 
                "entos) AND ([Coste_PMC_Suplementos] = @Original_Coste_PMC_Suplementos) AND ([Cost"& _ 
                "e_UPC_Suplementos] = @Original_Coste_UPC_Suplementos) AND ([Uds_Pendientes] = @Or"& _ 
                "iginal_Uds_Pendientes) AND ([TyC] = @Original_TyC) AND ([D1] = @Original_D1) AND "& _ 
                "([D2] = @Original_D2) AND ([D3] = @Original_D3) AND ([Weblink] = @Original_Weblin"& _ 
                "k));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Fecha, Terminal, Cod_Articulo, Linea, Tipo"& _ 
                ", Uds, Precio, Total, Num_Serie, Almacen, Coste_PMC, Coste_UPC, Uds_Suplementos, "& _ 
                "Total_PVP_Suplementos, Coste_PMC_Suplementos, Coste_UPC_Suplementos, Uds_Pendient"& _ 
                "es, TyC, D1, D2, D3, Weblink FROM ResumenVentas_Lineas WHERE (Cod_Articulo = @Cod"& _ 
                "_Articulo) AND (Fecha = @Fecha) AND (Linea = @Linea) AND (Terminal = @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "Num_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_PVP_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_PVP_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_PMC_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coste_UPC_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Pendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Weblink", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Weblink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 2, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 12, 0, "Num_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_PMC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_UPC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_PVP_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Total_PVP_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_PMC_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_PMC_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coste_UPC_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Coste_UPC_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Pendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TyC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TyC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_D3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "D3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Weblink", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Weblink", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos_Stocks.My.MySettings.Default.CapaDatos_StocksConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Fecha, Terminal, Cod_Articulo, Linea, Tipo, Uds, Precio, Total, Nu"& _ 
                "m_Serie, Almacen, Coste_PMC, Coste_UPC, Uds_Suplementos, Total_PVP_Suplementos, "& _ 
                "Coste_PMC_Suplementos, Coste_UPC_Suplementos, Uds_Pendientes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        TyC, D1, D2, D3, Weblink"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ResumenVentas_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsResumenVentas.ResumenVentas_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsResumenVentas.ResumenVentas_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsResumenVentas.ResumenVentas_LineasDataTable = New DsResumenVentas.ResumenVentas_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsResumenVentas.ResumenVentas_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsResumenVentas) As Integer
            Return Me.Adapter.Update(dataSet, "ResumenVentas_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Fecha As Date, ByVal Original_Terminal As Decimal, ByVal Original_Cod_Articulo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Tipo As Decimal, ByVal Original_Uds As Decimal, ByVal Original_Precio As Decimal, ByVal Original_Total As Decimal, ByVal Original_Num_Serie As Decimal, ByVal Original_Almacen As Decimal, ByVal Original_Coste_PMC As Decimal, ByVal Original_Coste_UPC As Decimal, ByVal Original_Uds_Suplementos As Decimal, ByVal Original_Total_PVP_Suplementos As Decimal, ByVal Original_Coste_PMC_Suplementos As Decimal, ByVal Original_Coste_UPC_Suplementos As Decimal, ByVal Original_Uds_Pendientes As Decimal, ByVal Original_TyC As Boolean, ByVal Original_D1 As Decimal, ByVal Original_D2 As Decimal, ByVal Original_D3 As Decimal, ByVal Original_Weblink As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Cod_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Uds,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Total,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Num_Serie,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Almacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Coste_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Coste_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Uds_Suplementos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Total_PVP_Suplementos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Coste_PMC_Suplementos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Coste_UPC_Suplementos,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Uds_Pendientes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_TyC,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_D1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_D2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_D3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Weblink,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Cod_Articulo As Decimal, ByVal Linea As Decimal, ByVal Tipo As Decimal, ByVal Uds As Decimal, ByVal Precio As Decimal, ByVal Total As Decimal, ByVal Num_Serie As Decimal, ByVal Almacen As Decimal, ByVal Coste_PMC As Decimal, ByVal Coste_UPC As Decimal, ByVal Uds_Suplementos As Decimal, ByVal Total_PVP_Suplementos As Decimal, ByVal Coste_PMC_Suplementos As Decimal, ByVal Coste_UPC_Suplementos As Decimal, ByVal Uds_Pendientes As Decimal, ByVal TyC As Boolean, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal Weblink As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cod_Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Uds,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Total,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Num_Serie,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Almacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Coste_PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Coste_UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Uds_Suplementos,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Total_PVP_Suplementos,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Coste_PMC_Suplementos,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Coste_UPC_Suplementos,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Uds_Pendientes,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(TyC,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(D1,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(D2,Decimal)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(D3,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Weblink,Boolean)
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
                    ByVal Fecha As Date,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Num_Serie As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Coste_PMC As Decimal,  _
                    ByVal Coste_UPC As Decimal,  _
                    ByVal Uds_Suplementos As Decimal,  _
                    ByVal Total_PVP_Suplementos As Decimal,  _
                    ByVal Coste_PMC_Suplementos As Decimal,  _
                    ByVal Coste_UPC_Suplementos As Decimal,  _
                    ByVal Uds_Pendientes As Decimal,  _
                    ByVal TyC As Boolean,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Weblink As Boolean,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Tipo As Decimal,  _
                    ByVal Original_Uds As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Num_Serie As Decimal,  _
                    ByVal Original_Almacen As Decimal,  _
                    ByVal Original_Coste_PMC As Decimal,  _
                    ByVal Original_Coste_UPC As Decimal,  _
                    ByVal Original_Uds_Suplementos As Decimal,  _
                    ByVal Original_Total_PVP_Suplementos As Decimal,  _
                    ByVal Original_Coste_PMC_Suplementos As Decimal,  _
                    ByVal Original_Coste_UPC_Suplementos As Decimal,  _
                    ByVal Original_Uds_Pendientes As Decimal,  _
                    ByVal Original_TyC As Boolean,  _
                    ByVal Original_D1 As Decimal,  _
                    ByVal Original_D2 As Decimal,  _
                    ByVal Original_D3 As Decimal,  _
                    ByVal Original_Weblink As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cod_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Num_Serie,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Coste_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Coste_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Uds_Suplementos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Total_PVP_Suplementos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Coste_PMC_Suplementos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Coste_UPC_Suplementos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Uds_Pendientes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TyC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(D1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(D2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(D3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Weblink,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Cod_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Uds,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Precio,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Total,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Num_Serie,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Coste_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Coste_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Uds_Suplementos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Total_PVP_Suplementos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Coste_PMC_Suplementos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Coste_UPC_Suplementos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Uds_Pendientes,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_TyC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_D1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_D2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_D3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Weblink,Boolean)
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
                    ByVal Tipo As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Num_Serie As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Coste_PMC As Decimal,  _
                    ByVal Coste_UPC As Decimal,  _
                    ByVal Uds_Suplementos As Decimal,  _
                    ByVal Total_PVP_Suplementos As Decimal,  _
                    ByVal Coste_PMC_Suplementos As Decimal,  _
                    ByVal Coste_UPC_Suplementos As Decimal,  _
                    ByVal Uds_Pendientes As Decimal,  _
                    ByVal TyC As Boolean,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Weblink As Boolean,  _
                    ByVal Original_Fecha As Date,  _
                    ByVal Original_Terminal As Decimal,  _
                    ByVal Original_Cod_Articulo As Decimal,  _
                    ByVal Original_Linea As Decimal,  _
                    ByVal Original_Tipo As Decimal,  _
                    ByVal Original_Uds As Decimal,  _
                    ByVal Original_Precio As Decimal,  _
                    ByVal Original_Total As Decimal,  _
                    ByVal Original_Num_Serie As Decimal,  _
                    ByVal Original_Almacen As Decimal,  _
                    ByVal Original_Coste_PMC As Decimal,  _
                    ByVal Original_Coste_UPC As Decimal,  _
                    ByVal Original_Uds_Suplementos As Decimal,  _
                    ByVal Original_Total_PVP_Suplementos As Decimal,  _
                    ByVal Original_Coste_PMC_Suplementos As Decimal,  _
                    ByVal Original_Coste_UPC_Suplementos As Decimal,  _
                    ByVal Original_Uds_Pendientes As Decimal,  _
                    ByVal Original_TyC As Boolean,  _
                    ByVal Original_D1 As Decimal,  _
                    ByVal Original_D2 As Decimal,  _
                    ByVal Original_D3 As Decimal,  _
                    ByVal Original_Weblink As Boolean) As Integer
            Return Me.Update(Original_Fecha, Original_Terminal, Original_Cod_Articulo, Original_Linea, Tipo, Uds, Precio, Total, Num_Serie, Almacen, Coste_PMC, Coste_UPC, Uds_Suplementos, Total_PVP_Suplementos, Coste_PMC_Suplementos, Coste_UPC_Suplementos, Uds_Pendientes, TyC, D1, D2, D3, Weblink, Original_Fecha, Original_Terminal, Original_Cod_Articulo, Original_Linea, Original_Tipo, Original_Uds, Original_Precio, Original_Total, Original_Num_Serie, Original_Almacen, Original_Coste_PMC, Original_Coste_UPC, Original_Uds_Suplementos, Original_Total_PVP_Suplementos, Original_Coste_PMC_Suplementos, Original_Coste_UPC_Suplementos, Original_Uds_Pendientes, Original_TyC, Original_D1, Original_D2, Original_D3, Original_Weblink)
        End Function
    End Class
    
End Namespace
