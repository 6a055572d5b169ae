Namespace DsConfigSubscripcionesExtendidasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_SubscripcionesExtendidasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "Config_SubscripcionesExtendidas"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("CrearCliente_RecibirComandas", "CrearCliente_RecibirComandas")
            tableMapping.ColumnMappings.Add("Sinqro_SellingPointId", "Sinqro_SellingPointId")
            tableMapping.ColumnMappings.Add("TipoFinalizacionComadas", "TipoFinalizacionComadas")
            tableMapping.ColumnMappings.Add("TamanyoColaComandasRecibidas", "TamanyoColaComandasRecibidas")
            tableMapping.ColumnMappings.Add("ArticuloParaInactivo", "ArticuloParaInactivo")
            tableMapping.ColumnMappings.Add("CrearClienteSiMarketId", "CrearClienteSiMarketId")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_SubscripcionesExtendidas] WHERE (([Codigo] = @Original_"& _ 
                "Codigo) AND ([CrearCliente_RecibirComandas] = @Original_CrearCliente_RecibirCom"& _ 
                "andas) AND ([Sinqro_SellingPointId] = @Original_Sinqro_SellingPointId) AND ([Tip"& _ 
                "oFinalizacionComadas] = @Original_TipoFinalizacionComadas) AND ([TamanyoColaCom"& _ 
                "andasRecibidas] = @Original_TamanyoColaComandasRecibidas) AND ([ArticuloParaIna"& _ 
                "ctivo] = @Original_ArticuloParaInactivo) AND ([CrearClienteSiMarketId] = @Origin"& _ 
                "al_CrearClienteSiMarketId))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrearCliente_RecibirComandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrearCliente_RecibirComandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sinqro_SellingPointId", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Sinqro_SellingPointId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoFinalizacionComadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoFinalizacionComadas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TamanyoColaComandasRecibidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "TamanyoColaComandasRecibidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArticuloParaInactivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "ArticuloParaInactivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrearClienteSiMarketId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrearClienteSiMarketId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_SubscripcionesExtendidas] ([Codigo], [CrearCliente_Reci"& _ 
                "birComandas], [Sinqro_SellingPointId], [TipoFinalizacionComadas], [TamanyoColaC"& _ 
                "omandasRecibidas], [ArticuloParaInactivo], [CrearClienteSiMarketId]) VALUES (@C"& _ 
                "odigo, @CrearCliente_RecibirComandas, @Sinqro_SellingPointId, @TipoFinalizacion"& _ 
                "Comadas, @TamanyoColaComandasRecibidas, @ArticuloParaInactivo, @CrearClienteSiM"& _ 
                "arketId);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo,"& _ 
                " CrearCliente_RecibirComandas, Sinqro_SellingPointId, TipoFinalizacionComadas, T"& _ 
                "amanyoColaComandasRecibidas, ArticuloParaInactivo, CrearClienteSiMarketId FROM C"& _ 
                "onfig_SubscripcionesExtendidas WHERE (Codigo = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrearCliente_RecibirComandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrearCliente_RecibirComandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sinqro_SellingPointId", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Sinqro_SellingPointId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoFinalizacionComadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoFinalizacionComadas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TamanyoColaComandasRecibidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "TamanyoColaComandasRecibidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArticuloParaInactivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "ArticuloParaInactivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrearClienteSiMarketId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrearClienteSiMarketId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_SubscripcionesExtendidas] SET [Codigo] = @Codigo, [CrearClie"& _ 
                "nte_RecibirComandas] = @CrearCliente_RecibirComandas, [Sinqro_SellingPointId] = "& _ 
                "@Sinqro_SellingPointId, [TipoFinalizacionComadas] = @TipoFinalizacionComadas, [T"& _ 
                "amanyoColaComandasRecibidas] = @TamanyoColaComandasRecibidas, [ArticuloParaInact"& _ 
                "ivo] = @ArticuloParaInactivo, [CrearClienteSiMarketId] = @CrearClienteSiMarketId"& _ 
                " WHERE (([Codigo] = @Original_Codigo) AND ([CrearCliente_RecibirComandas] = @Ori"& _ 
                "ginal_CrearCliente_RecibirComandas) AND ([Sinqro_SellingPointId] = @Original_Sin"& _ 
                "qro_SellingPointId) AND ([TipoFinalizacionComadas] = @Original_TipoFinalizacionC"& _ 
                "omadas) AND ([TamanyoColaComandasRecibidas] = @Original_TamanyoColaComandasRecib"& _ 
                "idas) AND ([ArticuloParaInactivo] = @Original_ArticuloParaInactivo) AND ([CrearC"& _ 
                "lienteSiMarketId] = @Original_CrearClienteSiMarketId));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELEC"& _ 
                "T Codigo, CrearCliente_RecibirComandas, Sinqro_SellingPointId, TipoFinalizacionC"& _ 
                "omadas, TamanyoColaComandasRecibidas, ArticuloParaInactivo, CrearClienteSiMarket"& _ 
                "Id FROM Config_SubscripcionesExtendidas WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrearCliente_RecibirComandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrearCliente_RecibirComandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sinqro_SellingPointId", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Sinqro_SellingPointId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoFinalizacionComadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoFinalizacionComadas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TamanyoColaComandasRecibidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "TamanyoColaComandasRecibidas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArticuloParaInactivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "ArticuloParaInactivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CrearClienteSiMarketId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrearClienteSiMarketId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrearCliente_RecibirComandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrearCliente_RecibirComandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sinqro_SellingPointId", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Sinqro_SellingPointId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoFinalizacionComadas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "TipoFinalizacionComadas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TamanyoColaComandasRecibidas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "TamanyoColaComandasRecibidas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArticuloParaInactivo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "ArticuloParaInactivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CrearClienteSiMarketId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CrearClienteSiMarketId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Codigo, CrearCliente_RecibirComandas, Sinqro_SellingPointId, TipoFinalizac"& _ 
                "ionComadas, TamanyoColaComandasRecibidas, ArticuloParaInactivo, CrearClienteSiMa"& _ 
                "rketId FROM dbo.Config_SubscripcionesExtendidas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidasDataTable = New DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigSubscripcionesExtendidas.Config_SubscripcionesExtendidasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigSubscripcionesExtendidas) As Integer
            Return Me.Adapter.Update(dataSet, "Config_SubscripcionesExtendidas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_CrearCliente_RecibirComandas As Boolean, ByVal Original_Sinqro_SellingPointId As Decimal, ByVal Original_TipoFinalizacionComadas As Decimal, ByVal Original_TamanyoColaComandasRecibidas As Decimal, ByVal Original_ArticuloParaInactivo As Decimal, ByVal Original_CrearClienteSiMarketId As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_CrearCliente_RecibirComandas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Sinqro_SellingPointId,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_TipoFinalizacionComadas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_TamanyoColaComandasRecibidas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ArticuloParaInactivo,Decimal)
            If (Original_CrearClienteSiMarketId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CrearClienteSiMarketId")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CrearClienteSiMarketId,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal CrearCliente_RecibirComandas As Boolean, ByVal Sinqro_SellingPointId As Decimal, ByVal TipoFinalizacionComadas As Decimal, ByVal TamanyoColaComandasRecibidas As Decimal, ByVal ArticuloParaInactivo As Decimal, ByVal CrearClienteSiMarketId As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(CrearCliente_RecibirComandas,Boolean)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Sinqro_SellingPointId,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(TipoFinalizacionComadas,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(TamanyoColaComandasRecibidas,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ArticuloParaInactivo,Decimal)
            If (CrearClienteSiMarketId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrearClienteSiMarketId")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(CrearClienteSiMarketId,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal CrearCliente_RecibirComandas As Boolean, ByVal Sinqro_SellingPointId As Decimal, ByVal TipoFinalizacionComadas As Decimal, ByVal TamanyoColaComandasRecibidas As Decimal, ByVal ArticuloParaInactivo As Decimal, ByVal CrearClienteSiMarketId As String, ByVal Original_Codigo As Decimal, ByVal Original_CrearCliente_RecibirComandas As Boolean, ByVal Original_Sinqro_SellingPointId As Decimal, ByVal Original_TipoFinalizacionComadas As Decimal, ByVal Original_TamanyoColaComandasRecibidas As Decimal, ByVal Original_ArticuloParaInactivo As Decimal, ByVal Original_CrearClienteSiMarketId As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(CrearCliente_RecibirComandas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Sinqro_SellingPointId,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TipoFinalizacionComadas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TamanyoColaComandasRecibidas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ArticuloParaInactivo,Decimal)
            If (CrearClienteSiMarketId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CrearClienteSiMarketId")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(CrearClienteSiMarketId,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_CrearCliente_RecibirComandas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Sinqro_SellingPointId,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_TipoFinalizacionComadas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_TamanyoColaComandasRecibidas,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ArticuloParaInactivo,Decimal)
            If (Original_CrearClienteSiMarketId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CrearClienteSiMarketId")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_CrearClienteSiMarketId,String)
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
        Public Overloads Overridable Function Update(ByVal CrearCliente_RecibirComandas As Boolean, ByVal Sinqro_SellingPointId As Decimal, ByVal TipoFinalizacionComadas As Decimal, ByVal TamanyoColaComandasRecibidas As Decimal, ByVal ArticuloParaInactivo As Decimal, ByVal CrearClienteSiMarketId As String, ByVal Original_Codigo As Decimal, ByVal Original_CrearCliente_RecibirComandas As Boolean, ByVal Original_Sinqro_SellingPointId As Decimal, ByVal Original_TipoFinalizacionComadas As Decimal, ByVal Original_TamanyoColaComandasRecibidas As Decimal, ByVal Original_ArticuloParaInactivo As Decimal, ByVal Original_CrearClienteSiMarketId As String) As Integer
            Return Me.Update(Original_Codigo, CrearCliente_RecibirComandas, Sinqro_SellingPointId, TipoFinalizacionComadas, TamanyoColaComandasRecibidas, ArticuloParaInactivo, CrearClienteSiMarketId, Original_Codigo, Original_CrearCliente_RecibirComandas, Original_Sinqro_SellingPointId, Original_TipoFinalizacionComadas, Original_TamanyoColaComandasRecibidas, Original_ArticuloParaInactivo, Original_CrearClienteSiMarketId)
        End Function
    End Class
    
End Namespace
