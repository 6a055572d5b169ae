Namespace DsArticulosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Articulos_StockTableAdapter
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
            tableMapping.DataSetTable = "Articulos_Stock"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Codigo_Almacen", "Codigo_Almacen")
            tableMapping.ColumnMappings.Add("Stock_Minimo", "Stock_Minimo")
            tableMapping.ColumnMappings.Add("Stock_Maximo", "Stock_Maximo")
            tableMapping.ColumnMappings.Add("Uds_Iniciales", "Uds_Iniciales")
            tableMapping.ColumnMappings.Add("Uds_Compras", "Uds_Compras")
            tableMapping.ColumnMappings.Add("Uds_Ventas", "Uds_Ventas")
            tableMapping.ColumnMappings.Add("Stock_Actual", "Stock_Actual")
            tableMapping.ColumnMappings.Add("Uds_Regularizacion_In", "Uds_Regularizacion_In")
            tableMapping.ColumnMappings.Add("Uds_Regularizacion_Out", "Uds_Regularizacion_Out")
            tableMapping.ColumnMappings.Add("Uds_Traspaso_In", "Uds_Traspaso_In")
            tableMapping.ColumnMappings.Add("Uds_Traspaso_Out", "Uds_Traspaso_Out")
            tableMapping.ColumnMappings.Add("Uds_Fabricacion_In", "Uds_Fabricacion_In")
            tableMapping.ColumnMappings.Add("Uds_Fabricacion_Out", "Uds_Fabricacion_Out")
            tableMapping.ColumnMappings.Add("Importe_Inicial", "Importe_Inicial")
            tableMapping.ColumnMappings.Add("Importe_Compras", "Importe_Compras")
            tableMapping.ColumnMappings.Add("PMC", "PMC")
            tableMapping.ColumnMappings.Add("UPC", "UPC")
            tableMapping.ColumnMappings.Add("UltimaFechaUPC", "UltimaFechaUPC")
            tableMapping.ColumnMappings.Add("UDto", "UDto")
            tableMapping.ColumnMappings.Add("Importe_Traspasos", "Importe_Traspasos")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Articulos_Stock] WHERE (([Codigo] = @Original_Codigo) AND ([Linea]"& _ 
                " = @Original_Linea) AND ([Codigo_Almacen] = @Original_Codigo_Almacen) AND ([Sto"& _ 
                "ck_Minimo] = @Original_Stock_Minimo) AND ([Stock_Maximo] = @Original_Stock_Maxim"& _ 
                "o) AND ([Uds_Iniciales] = @Original_Uds_Iniciales) AND ([Uds_Compras] = @Origina"& _ 
                "l_Uds_Compras) AND ([Uds_Ventas] = @Original_Uds_Ventas) AND ([Stock_Actual] = @"& _ 
                "Original_Stock_Actual) AND ([Uds_Fabricacion_In] = @Original_Uds_Fabricacion_In)"& _ 
                " AND ([Uds_Fabricacion_Out] = @Original_Uds_Fabricacion_Out) AND ([Uds_Regulariz"& _ 
                "acion_In] = @Original_Uds_Regularizacion_In) AND ([Uds_Regularizacion_Out] = @Or"& _ 
                "iginal_Uds_Regularizacion_Out) AND ([Uds_Traspaso_In] = @Original_Uds_Traspaso_I"& _ 
                "n) AND ([Uds_Traspaso_Out] = @Original_Uds_Traspaso_Out) AND ([Importe_Compras] "& _ 
                "= @Original_Importe_Compras) AND ([Importe_Inicial] = @Original_Importe_Inicial)"& _ 
                " AND ([PMC] = @Original_PMC) AND ([UPC] = @Original_UPC) AND ([UltimaFechaUPC] ="& _ 
                " @Original_UltimaFechaUPC) AND ([UDto] = @Original_UDto) AND ([Importe_Traspasos"& _ 
                "] = @Original_Importe_Traspasos))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Almacen", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Minimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Minimo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Maximo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Maximo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Iniciales", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Iniciales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Actual", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Actual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Fabricacion_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Fabricacion_In", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Fabricacion_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Fabricacion_Out", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regularizacion_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regularizacion_In", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regularizacion_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regularizacion_Out", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Traspaso_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Traspaso_In", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Traspaso_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Traspaso_Out", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Inicial", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UltimaFechaUPC", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UltimaFechaUPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UDto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "UDto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Traspasos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Articulos_Stock] ([Codigo], [Linea], [Codigo_Almacen], [Stock_Minim"& _ 
                "o], [Stock_Maximo], [Uds_Iniciales], [Uds_Compras], [Uds_Ventas], [Stock_Actual]"& _ 
                ", [Uds_Fabricacion_In], [Uds_Fabricacion_Out], [Uds_Regularizacion_In], [Uds_Reg"& _ 
                "ularizacion_Out], [Uds_Traspaso_In], [Uds_Traspaso_Out], [Importe_Compras], [Imp"& _ 
                "orte_Inicial], [PMC], [UPC], [UltimaFechaUPC], [UDto], [Importe_Traspasos]) VALU"& _ 
                "ES (@Codigo, @Linea, @Codigo_Almacen, @Stock_Minimo, @Stock_Maximo, @Uds_Inicial"& _ 
                "es, @Uds_Compras, @Uds_Ventas, @Stock_Actual, @Uds_Fabricacion_In, @Uds_Fabricac"& _ 
                "ion_Out, @Uds_Regularizacion_In, @Uds_Regularizacion_Out, @Uds_Traspaso_In, @Uds"& _ 
                "_Traspaso_Out, @Importe_Compras, @Importe_Inicial, @PMC, @UPC, @UltimaFechaUPC, "& _ 
                "@UDto, @Importe_Traspasos);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Codigo_Almacen, Stock_Minim"& _ 
                "o, Stock_Maximo, Uds_Iniciales, Uds_Compras, Uds_Ventas, Stock_Actual, Uds_Fabri"& _ 
                "cacion_In, Uds_Fabricacion_Out, Uds_Regularizacion_In, Uds_Regularizacion_Out, U"& _ 
                "ds_Traspaso_In, Uds_Traspaso_Out, Importe_Compras, Importe_Inicial, PMC, UPC, Ul"& _ 
                "timaFechaUPC, UDto, Importe_Traspasos FROM Articulos_Stock WHERE (Codigo = @Codi"& _ 
                "go) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Almacen", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Minimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Minimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Maximo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Maximo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Iniciales", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Iniciales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Actual", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Actual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Fabricacion_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Fabricacion_In", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Fabricacion_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Fabricacion_Out", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regularizacion_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regularizacion_In", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regularizacion_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regularizacion_Out", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Traspaso_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Traspaso_In", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Traspaso_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Traspaso_Out", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Inicial", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UltimaFechaUPC", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UltimaFechaUPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "UDto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Traspasos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Articulos_Stock] SET [Codigo] = @Codigo, [Linea] = @Linea, [Codigo_Almac"& _ 
                "en] = @Codigo_Almacen, [Stock_Minimo] = @Stock_Minimo, [Stock_Maximo] = @Stock_M"& _ 
                "aximo, [Uds_Iniciales] = @Uds_Iniciales, [Uds_Compras] = @Uds_Compras, [Uds_Vent"& _ 
                "as] = @Uds_Ventas, [Stock_Actual] = @Stock_Actual, [Uds_Fabricacion_In] = @Uds_F"& _ 
                "abricacion_In, [Uds_Fabricacion_Out] = @Uds_Fabricacion_Out, [Uds_Regularizacion"& _ 
                "_In] = @Uds_Regularizacion_In, [Uds_Regularizacion_Out] = @Uds_Regularizacion_Ou"& _ 
                "t, [Uds_Traspaso_In] = @Uds_Traspaso_In, [Uds_Traspaso_Out] = @Uds_Traspaso_Out,"& _ 
                " [Importe_Compras] = @Importe_Compras, [Importe_Inicial] = @Importe_Inicial, [PM"& _ 
                "C] = @PMC, [UPC] = @UPC, [UltimaFechaUPC] = @UltimaFechaUPC, [UDto] = @UDto, [Imp"& _ 
                "orte_Traspasos] = @Importe_Traspasos WHERE (([Codigo] = @Original_Codigo) AND (["& _ 
                "Linea] = @Original_Linea) AND ([Codigo_Almacen] = @Original_Codigo_Almacen) AND "& _ 
                "([Stock_Minimo] = @Original_Stock_Minimo) AND ([Stock_Maximo] = @Original_Stock_"& _ 
                "Maximo) AND ([Uds_Iniciales] = @Original_Uds_Iniciales) AND ([Uds_Compras] = @Or"& _ 
                "iginal_Uds_Compras) AND ([Uds_Ventas] = @Original_Uds_Ventas) AND ([Stock_Actual"& _ 
                "] = @Original_Stock_Actual) AND ([Uds_Fabricacion_In] = @Original_Uds_Fabricacio"& _ 
                "n_In) AND ([Uds_Fabricacion_Out] = @Original_Uds_Fabricacion_Out) AND ([Uds_Regu"& _ 
                "larizacion_In] = @Original_Uds_Regularizacion_In) AND ([Uds_Regularizacion_Out] "& _ 
                "= @Original_Uds_Regularizacion_Out) AND ([Uds_Traspaso_In] = @Original_Uds_Trasp"& _ 
                "aso_In) AND ([Uds_Traspaso_Out] = @Original_Uds_Traspaso_Out) AND ([Importe_Comp"& _ 
                "ras] = @Original_Importe_Compras) AND ([Importe_Inicial] = @Original_Importe_Inic"& _ 
                "ial) AND ([PMC] = @Original_PMC) AND ([UPC] = @Original_UPC) AND ([UltimaFechaUP"& _ 
                "C] = @Original_UltimaFechaUPC) AND ([UDto] = @Original_UDto) AND ([Importe_Traspa"& _ 
                "sos] = @Original_Importe_Traspasos));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, Codigo_Almacen"& _ 
                ", Stock_Minimo, Stock_Maximo, Uds_Iniciales, Uds_Compras, Uds_Ventas, Stock_Actu"& _ 
                "al, Uds_Fabricacion_In, Uds_Fabricacion_Out, Uds_Regularizacion_In, Uds_Regulari"& _ 
                "zacion_Out, Uds_Traspaso_In, Uds_Traspaso_Out, Importe_Compras, Importe_Inicial,"& _ 
                " PMC, UPC, UltimaFechaUPC, UDto, Importe_Traspasos FROM Articulos_Stock WHERE (C"& _ 
                "odigo = @Codigo) AND (Linea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Almacen", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Minimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Minimo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Maximo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Maximo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Iniciales", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Iniciales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Stock_Actual", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Actual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Fabricacion_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Fabricacion_In", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Fabricacion_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Fabricacion_Out", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regularizacion_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regularizacion_In", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Regularizacion_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regularizacion_Out", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Traspaso_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Traspaso_In", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Uds_Traspaso_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Traspaso_Out", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Inicial", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Inicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UltimaFechaUPC", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UltimaFechaUPC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UDto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "UDto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Traspasos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Traspasos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Almacen", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Minimo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Minimo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Maximo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Maximo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Iniciales", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Iniciales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Ventas", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Stock_Actual", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Stock_Actual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Fabricacion_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Fabricacion_In", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Fabricacion_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Fabricacion_Out", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regularizacion_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regularizacion_In", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Regularizacion_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Regularizacion_Out", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Traspaso_In", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Traspaso_In", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Uds_Traspaso_Out", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Uds_Traspaso_Out", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Compras", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Inicial", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Inicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PMC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "PMC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UPC", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "UPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UltimaFechaUPC", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UltimaFechaUPC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UDto", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 2, "UDto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Traspasos", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe_Traspasos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, Linea, Codigo_Almacen, Stock_Minimo, Stock_Maximo, Uds_Iniciales,"& _ 
                " Uds_Compras, Uds_Ventas, Stock_Actual, Uds_Fabricacion_In, Uds_Fabricacion_Out,"& _ 
                " Uds_Regularizacion_In, Uds_Regularizacion_Out, Uds_Traspaso_In, Uds_Traspaso_Ou"& _ 
                "t, Importe_Compras, Importe_Inicial, PMC, UPC, UltimaFechaUPC, UDto, Importe_Tra"& _ 
                "spasos FROM Articulos_Stock"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulos.Articulos_StockDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulos.Articulos_StockDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulos.Articulos_StockDataTable = New DsArticulos.Articulos_StockDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulos.Articulos_StockDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulos) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos_Stock")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Almacen As Decimal, ByVal Original_Stock_Minimo As Decimal, ByVal Original_Stock_Maximo As Decimal, ByVal Original_Uds_Iniciales As Decimal, ByVal Original_Uds_Compras As Decimal, ByVal Original_Uds_Ventas As Decimal, ByVal Original_Stock_Actual As Decimal, ByVal Original_Uds_Fabricacion_In As Decimal, ByVal Original_Uds_Fabricacion_Out As Decimal, ByVal Original_Uds_Regularizacion_In As Decimal, ByVal Original_Uds_Regularizacion_Out As Decimal, ByVal Original_Uds_Traspaso_In As Decimal, ByVal Original_Uds_Traspaso_Out As Decimal, ByVal Original_Importe_Compras As Decimal, ByVal Original_Importe_Inicial As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_UltimaFechaUPC As Date, ByVal Original_UDto As Decimal, ByVal Original_Importe_Traspasos As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Almacen,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Stock_Minimo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Stock_Maximo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Uds_Iniciales,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Uds_Compras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Uds_Ventas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Stock_Actual,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Uds_Fabricacion_In,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Uds_Fabricacion_Out,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Uds_Regularizacion_In,Decimal)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Uds_Regularizacion_Out,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Uds_Traspaso_In,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Uds_Traspaso_Out,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Importe_Compras,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Importe_Inicial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_PMC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_UPC,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_UltimaFechaUPC,Date)
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_UDto,Decimal)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Importe_Traspasos,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Almacen As Decimal, ByVal Stock_Minimo As Decimal, ByVal Stock_Maximo As Decimal, ByVal Uds_Iniciales As Decimal, ByVal Uds_Compras As Decimal, ByVal Uds_Ventas As Decimal, ByVal Stock_Actual As Decimal, ByVal Uds_Fabricacion_In As Decimal, ByVal Uds_Fabricacion_Out As Decimal, ByVal Uds_Regularizacion_In As Decimal, ByVal Uds_Regularizacion_Out As Decimal, ByVal Uds_Traspaso_In As Decimal, ByVal Uds_Traspaso_Out As Decimal, ByVal Importe_Compras As Decimal, ByVal Importe_Inicial As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal UltimaFechaUPC As Date, ByVal UDto As Decimal, ByVal Importe_Traspasos As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Almacen,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Stock_Minimo,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Stock_Maximo,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Uds_Iniciales,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Uds_Compras,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Uds_Ventas,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Stock_Actual,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Uds_Fabricacion_In,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Uds_Fabricacion_Out,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(Uds_Regularizacion_In,Decimal)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Uds_Regularizacion_Out,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Uds_Traspaso_In,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Uds_Traspaso_Out,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Importe_Compras,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Importe_Inicial,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(PMC,Decimal)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(UPC,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(UltimaFechaUPC,Date)
            Me.Adapter.InsertCommand.Parameters(20).Value = CType(UDto,Decimal)
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Importe_Traspasos,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Almacen As Decimal, ByVal Stock_Minimo As Decimal, ByVal Stock_Maximo As Decimal, ByVal Uds_Iniciales As Decimal, ByVal Uds_Compras As Decimal, ByVal Uds_Ventas As Decimal, ByVal Stock_Actual As Decimal, ByVal Uds_Fabricacion_In As Decimal, ByVal Uds_Fabricacion_Out As Decimal, ByVal Uds_Regularizacion_In As Decimal, ByVal Uds_Regularizacion_Out As Decimal, ByVal Uds_Traspaso_In As Decimal, ByVal Uds_Traspaso_Out As Decimal, ByVal Importe_Compras As Decimal, ByVal Importe_Inicial As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal UltimaFechaUPC As Date, ByVal UDto As Decimal, ByVal Importe_Traspasos As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Almacen As Decimal, ByVal Original_Stock_Minimo As Decimal, ByVal Original_Stock_Maximo As Decimal, ByVal Original_Uds_Iniciales As Decimal, ByVal Original_Uds_Compras As Decimal, ByVal Original_Uds_Ventas As Decimal, ByVal Original_Stock_Actual As Decimal, ByVal Original_Uds_Fabricacion_In As Decimal, ByVal Original_Uds_Fabricacion_Out As Decimal, ByVal Original_Uds_Regularizacion_In As Decimal, ByVal Original_Uds_Regularizacion_Out As Decimal, ByVal Original_Uds_Traspaso_In As Decimal, ByVal Original_Uds_Traspaso_Out As Decimal, ByVal Original_Importe_Compras As Decimal, ByVal Original_Importe_Inicial As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_UltimaFechaUPC As Date, ByVal Original_UDto As Decimal, ByVal Original_Importe_Traspasos As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Stock_Minimo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Stock_Maximo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Uds_Iniciales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Uds_Compras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Uds_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Stock_Actual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Uds_Fabricacion_In,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Uds_Fabricacion_Out,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Uds_Regularizacion_In,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Uds_Regularizacion_Out,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Uds_Traspaso_In,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Uds_Traspaso_Out,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Importe_Compras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Importe_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(UltimaFechaUPC,Date)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(UDto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Importe_Traspasos,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Codigo_Almacen,Decimal)
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Stock_Minimo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Stock_Maximo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Uds_Iniciales,Decimal)
            Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Uds_Compras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Uds_Ventas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Stock_Actual,Decimal)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Uds_Fabricacion_In,Decimal)
            Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Uds_Fabricacion_Out,Decimal)
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Uds_Regularizacion_In,Decimal)
            Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Uds_Regularizacion_Out,Decimal)
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Uds_Traspaso_In,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Uds_Traspaso_Out,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Importe_Compras,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Importe_Inicial,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_PMC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_UPC,Decimal)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_UltimaFechaUPC,Date)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_UDto,Decimal)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_Importe_Traspasos,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo_Almacen As Decimal, ByVal Stock_Minimo As Decimal, ByVal Stock_Maximo As Decimal, ByVal Uds_Iniciales As Decimal, ByVal Uds_Compras As Decimal, ByVal Uds_Ventas As Decimal, ByVal Stock_Actual As Decimal, ByVal Uds_Fabricacion_In As Decimal, ByVal Uds_Fabricacion_Out As Decimal, ByVal Uds_Regularizacion_In As Decimal, ByVal Uds_Regularizacion_Out As Decimal, ByVal Uds_Traspaso_In As Decimal, ByVal Uds_Traspaso_Out As Decimal, ByVal Importe_Compras As Decimal, ByVal Importe_Inicial As Decimal, ByVal PMC As Decimal, ByVal UPC As Decimal, ByVal UltimaFechaUPC As Date, ByVal UDto As Decimal, ByVal Importe_Traspasos As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Almacen As Decimal, ByVal Original_Stock_Minimo As Decimal, ByVal Original_Stock_Maximo As Decimal, ByVal Original_Uds_Iniciales As Decimal, ByVal Original_Uds_Compras As Decimal, ByVal Original_Uds_Ventas As Decimal, ByVal Original_Stock_Actual As Decimal, ByVal Original_Uds_Fabricacion_In As Decimal, ByVal Original_Uds_Fabricacion_Out As Decimal, ByVal Original_Uds_Regularizacion_In As Decimal, ByVal Original_Uds_Regularizacion_Out As Decimal, ByVal Original_Uds_Traspaso_In As Decimal, ByVal Original_Uds_Traspaso_Out As Decimal, ByVal Original_Importe_Compras As Decimal, ByVal Original_Importe_Inicial As Decimal, ByVal Original_PMC As Decimal, ByVal Original_UPC As Decimal, ByVal Original_UltimaFechaUPC As Date, ByVal Original_UDto As Decimal, ByVal Original_Importe_Traspasos As Decimal) As Integer
            Return Me.Update(Original_Codigo, Original_Linea, Codigo_Almacen, Stock_Minimo, Stock_Maximo, Uds_Iniciales, Uds_Compras, Uds_Ventas, Stock_Actual, Uds_Fabricacion_In, Uds_Fabricacion_Out, Uds_Regularizacion_In, Uds_Regularizacion_Out, Uds_Traspaso_In, Uds_Traspaso_Out, Importe_Compras, Importe_Inicial, PMC, UPC, UltimaFechaUPC, UDto, Importe_Traspasos, Original_Codigo, Original_Linea, Original_Codigo_Almacen, Original_Stock_Minimo, Original_Stock_Maximo, Original_Uds_Iniciales, Original_Uds_Compras, Original_Uds_Ventas, Original_Stock_Actual, Original_Uds_Fabricacion_In, Original_Uds_Fabricacion_Out, Original_Uds_Regularizacion_In, Original_Uds_Regularizacion_Out, Original_Uds_Traspaso_In, Original_Uds_Traspaso_Out, Original_Importe_Compras, Original_Importe_Inicial, Original_PMC, Original_UPC, Original_UltimaFechaUPC, Original_UDto, Original_Importe_Traspasos)
        End Function
    End Class
    
End Namespace
