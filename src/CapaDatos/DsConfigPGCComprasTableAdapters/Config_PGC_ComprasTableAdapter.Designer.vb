Namespace DsConfigPGCComprasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_PGC_ComprasTableAdapter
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
            tableMapping.DataSetTable = "Config_PGC_Compras"
            tableMapping.ColumnMappings.Add("Num_Serie_Compras", "Num_Serie_Compras")
            tableMapping.ColumnMappings.Add("Cta_Compras", "Cta_Compras")
            tableMapping.ColumnMappings.Add("Serie_Compras", "Serie_Compras")
            tableMapping.ColumnMappings.Add("Tipo_Traspaso", "Tipo_Traspaso")
            tableMapping.ColumnMappings.Add("Cod_Departametno", "Cod_Departametno")
            tableMapping.ColumnMappings.Add("Proyecto", "Proyecto")
            tableMapping.ColumnMappings.Add("AplicarCtaPorArticulo", "AplicarCtaPorArticulo")
            tableMapping.ColumnMappings.Add("CodigoEmpresa", "CodigoEmpresa")
            tableMapping.ColumnMappings.Add("CodigoCanal", "CodigoCanal")
            tableMapping.ColumnMappings.Add("IdDelegacion", "IdDelegacion")
            tableMapping.ColumnMappings.Add("CodigoProyecto", "CodigoProyecto")
            tableMapping.ColumnMappings.Add("CodigoDepartamento", "CodigoDepartamento")
            tableMapping.ColumnMappings.Add("CodigoSeccion", "CodigoSeccion")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_PGC_Compras] WHERE (([Num_Serie_Compras] = @Original_Num_Ser"& _ 
                "ie_Compras) AND ([Cta_Compras] = @Original_Cta_Compras) AND ([Serie_Compras] = @"& _ 
                "Original_Serie_Compras) AND ([Tipo_Traspaso] = @Original_Tipo_Traspaso) AND ([Co"& _ 
                "d_Departametno] = @Original_Cod_Departametno) AND ([Proyecto] = @Original_Proyec"& _ 
                "to) AND ([AplicarCtaPorArticulo] = @Original_AplicarCtaPorArticulo) AND ([Codigo"& _ 
                "Empresa] = @Original_CodigoEmpresa) AND ([CodigoCanal] = @Original_CodigoCanal) "& _ 
                "AND ([IdDelegacion] = @Original_IdDelegacion) AND ([CodigoProyecto] = @Original_"& _ 
                "CodigoProyecto) AND ([CodigoDepartamento] = @Original_CodigoDepartamento) AND (["& _ 
                "CodigoSeccion] = @Original_CodigoSeccion))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Traspaso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Traspaso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Departametno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departametno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proyecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoEmpresa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodigoEmpresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoCanal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCanal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdDelegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDelegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoProyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoProyecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoDepartamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDepartamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoSeccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoSeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_PGC_Compras] ([Num_Serie_Compras], [Cta_Compras], [Serie_Comp"& _ 
                "ras], [Tipo_Traspaso], [Cod_Departametno], [Proyecto], [AplicarCtaPorArticulo], "& _ 
                "[CodigoEmpresa], [CodigoCanal], [IdDelegacion], [CodigoProyecto], [CodigoDepartam"& _ 
                "ento], [CodigoSeccion]) VALUES (@Num_Serie_Compras, @Cta_Compras, @Serie_Compras"& _ 
                ", @Tipo_Traspaso, @Cod_Departametno, @Proyecto, @AplicarCtaPorArticulo, @CodigoE"& _ 
                "mpresa, @CodigoCanal, @IdDelegacion, @CodigoProyecto, @CodigoDepartamento, @Codi"& _ 
                "goSeccion);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Serie_Compras, Cta_Compras, Serie_Compras, Tipo_Traspaso, Co"& _ 
                "d_Departametno, Proyecto, AplicarCtaPorArticulo, CodigoEmpresa, CodigoCanal, IdDe"& _ 
                "legacion, CodigoProyecto, CodigoDepartamento, CodigoSeccion FROM Config_PGC_Comp"& _ 
                "ras WHERE (Num_Serie_Compras = @Num_Serie_Compras)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Traspaso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Traspaso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Departametno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departametno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proyecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoEmpresa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodigoEmpresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCanal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCanal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdDelegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDelegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoProyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoProyecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoDepartamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDepartamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoSeccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoSeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_PGC_Compras] SET [Num_Serie_Compras] = @Num_Serie_Compras, [Cta_Co"& _ 
                "mpras] = @Cta_Compras, [Serie_Compras] = @Serie_Compras, [Tipo_Traspaso] = @Tipo"& _ 
                "_Traspaso, [Cod_Departametno] = @Cod_Departametno, [Proyecto] = @Proyecto, [Apli"& _ 
                "carCtaPorArticulo] = @AplicarCtaPorArticulo, [CodigoEmpresa] = @CodigoEmpresa, ["& _ 
                "CodigoCanal] = @CodigoCanal, [IdDelegacion] = @IdDelegacion, [CodigoProyecto] = "& _ 
                "@CodigoProyecto, [CodigoDepartamento] = @CodigoDepartamento, [CodigoSeccion] = @"& _ 
                "CodigoSeccion WHERE (([Num_Serie_Compras] = @Original_Num_Serie_Compras) AND ([C"& _ 
                "ta_Compras] = @Original_Cta_Compras) AND ([Serie_Compras] = @Original_Serie_Comp"& _ 
                "ras) AND ([Tipo_Traspaso] = @Original_Tipo_Traspaso) AND ([Cod_Departametno] = @"& _ 
                "Original_Cod_Departametno) AND ([Proyecto] = @Original_Proyecto) AND ([AplicarCt"& _ 
                "aPorArticulo] = @Original_AplicarCtaPorArticulo) AND ([CodigoEmpresa] = @Origina"& _ 
                "l_CodigoEmpresa) AND ([CodigoCanal] = @Original_CodigoCanal) AND ([IdDelegacion]"& _ 
                " = @Original_IdDelegacion) AND ([CodigoProyecto] = @Original_CodigoProyecto) AND"& _ 
                " ([CodigoDepartamento] = @Original_CodigoDepartamento) AND ([CodigoSeccion] = @O"& _ 
                "riginal_CodigoSeccion));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num_Serie_Compras, Cta_Compras, Serie_Compras, Tipo_"& _ 
                "Traspaso, Cod_Departametno, Proyecto, AplicarCtaPorArticulo, CodigoEmpresa, Codi"& _ 
                "goCanal, IdDelegacion, CodigoProyecto, CodigoDepartamento, CodigoSeccion FROM Con"& _ 
                "fig_PGC_Compras WHERE (Num_Serie_Compras = @Num_Serie_Compras)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Serie_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cta_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Compras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Traspaso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Traspaso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Departametno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departametno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Proyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proyecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoEmpresa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodigoEmpresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoCanal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCanal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IdDelegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDelegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoProyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoProyecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoDepartamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDepartamento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoSeccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoSeccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Serie_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cta_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cta_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Compras", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Compras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Traspaso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Traspaso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Departametno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cod_Departametno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Proyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Proyecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AplicarCtaPorArticulo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AplicarCtaPorArticulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoEmpresa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 4, 0, "CodigoEmpresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoCanal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoCanal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IdDelegacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IdDelegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoProyecto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoProyecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoDepartamento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDepartamento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoSeccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoSeccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Num_Serie_Compras, Cta_Compras, Serie_Compras, Tipo_Traspaso, Cod_Dep"& _ 
                "artametno, Proyecto, AplicarCtaPorArticulo, CodigoEmpresa, CodigoCanal, IdDelega"& _ 
                "cion, CodigoProyecto, CodigoDepartamento, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         CodigoSeccion"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_PGC_Compras"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigPGCCompras.Config_PGC_ComprasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigPGCCompras.Config_PGC_ComprasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigPGCCompras.Config_PGC_ComprasDataTable = New DsConfigPGCCompras.Config_PGC_ComprasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigPGCCompras.Config_PGC_ComprasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigPGCCompras) As Integer
            Return Me.Adapter.Update(dataSet, "Config_PGC_Compras")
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
        Public Overloads Overridable Function Delete(ByVal Original_Num_Serie_Compras As String, ByVal Original_Cta_Compras As String, ByVal Original_Serie_Compras As String, ByVal Original_Tipo_Traspaso As Boolean, ByVal Original_Cod_Departametno As String, ByVal Original_Proyecto As String, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_CodigoEmpresa As Decimal, ByVal Original_CodigoCanal As String, ByVal Original_IdDelegacion As String, ByVal Original_CodigoProyecto As String, ByVal Original_CodigoDepartamento As String, ByVal Original_CodigoSeccion As String) As Integer
            If (Original_Num_Serie_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Serie_Compras")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Num_Serie_Compras,String)
            End If
            If (Original_Cta_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Compras")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Cta_Compras,String)
            End If
            If (Original_Serie_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Compras")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Serie_Compras,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Tipo_Traspaso,Boolean)
            If (Original_Cod_Departametno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_Departametno")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Cod_Departametno,String)
            End If
            If (Original_Proyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Proyecto")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Proyecto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_AplicarCtaPorArticulo,Boolean)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_CodigoEmpresa,Decimal)
            If (Original_CodigoCanal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoCanal")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_CodigoCanal,String)
            End If
            If (Original_IdDelegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdDelegacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_IdDelegacion,String)
            End If
            If (Original_CodigoProyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoProyecto")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_CodigoProyecto,String)
            End If
            If (Original_CodigoDepartamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoDepartamento")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_CodigoDepartamento,String)
            End If
            If (Original_CodigoSeccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoSeccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CodigoSeccion,String)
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
        Public Overloads Overridable Function Insert(ByVal Num_Serie_Compras As String, ByVal Cta_Compras As String, ByVal Serie_Compras As String, ByVal Tipo_Traspaso As Boolean, ByVal Cod_Departametno As String, ByVal Proyecto As String, ByVal AplicarCtaPorArticulo As Boolean, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String) As Integer
            If (Num_Serie_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Serie_Compras")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(Num_Serie_Compras,String)
            End If
            If (Cta_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Compras")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Cta_Compras,String)
            End If
            If (Serie_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Compras")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Serie_Compras,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tipo_Traspaso,Boolean)
            If (Cod_Departametno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_Departametno")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Cod_Departametno,String)
            End If
            If (Proyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Proyecto")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Proyecto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(AplicarCtaPorArticulo,Boolean)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(CodigoEmpresa,Decimal)
            If (CodigoCanal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoCanal")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(CodigoCanal,String)
            End If
            If (IdDelegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdDelegacion")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(IdDelegacion,String)
            End If
            If (CodigoProyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoProyecto")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(CodigoProyecto,String)
            End If
            If (CodigoDepartamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoDepartamento")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(CodigoDepartamento,String)
            End If
            If (CodigoSeccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoSeccion")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(CodigoSeccion,String)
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
        Public Overloads Overridable Function Update(ByVal Num_Serie_Compras As String, ByVal Cta_Compras As String, ByVal Serie_Compras As String, ByVal Tipo_Traspaso As Boolean, ByVal Cod_Departametno As String, ByVal Proyecto As String, ByVal AplicarCtaPorArticulo As Boolean, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String, ByVal Original_Num_Serie_Compras As String, ByVal Original_Cta_Compras As String, ByVal Original_Serie_Compras As String, ByVal Original_Tipo_Traspaso As Boolean, ByVal Original_Cod_Departametno As String, ByVal Original_Proyecto As String, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_CodigoEmpresa As Decimal, ByVal Original_CodigoCanal As String, ByVal Original_IdDelegacion As String, ByVal Original_CodigoProyecto As String, ByVal Original_CodigoDepartamento As String, ByVal Original_CodigoSeccion As String) As Integer
            If (Num_Serie_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Num_Serie_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Num_Serie_Compras,String)
            End If
            If (Cta_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cta_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Cta_Compras,String)
            End If
            If (Serie_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Serie_Compras,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Tipo_Traspaso,Boolean)
            If (Cod_Departametno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cod_Departametno")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Cod_Departametno,String)
            End If
            If (Proyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Proyecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Proyecto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AplicarCtaPorArticulo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(CodigoEmpresa,Decimal)
            If (CodigoCanal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoCanal")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(CodigoCanal,String)
            End If
            If (IdDelegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("IdDelegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(IdDelegacion,String)
            End If
            If (CodigoProyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoProyecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CodigoProyecto,String)
            End If
            If (CodigoDepartamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoDepartamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CodigoDepartamento,String)
            End If
            If (CodigoSeccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoSeccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CodigoSeccion,String)
            End If
            If (Original_Num_Serie_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Num_Serie_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Num_Serie_Compras,String)
            End If
            If (Original_Cta_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cta_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Cta_Compras,String)
            End If
            If (Original_Serie_Compras Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Compras")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Serie_Compras,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Tipo_Traspaso,Boolean)
            If (Original_Cod_Departametno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cod_Departametno")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Cod_Departametno,String)
            End If
            If (Original_Proyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Proyecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Proyecto,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_AplicarCtaPorArticulo,Boolean)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_CodigoEmpresa,Decimal)
            If (Original_CodigoCanal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoCanal")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_CodigoCanal,String)
            End If
            If (Original_IdDelegacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_IdDelegacion")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_IdDelegacion,String)
            End If
            If (Original_CodigoProyecto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoProyecto")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_CodigoProyecto,String)
            End If
            If (Original_CodigoDepartamento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoDepartamento")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_CodigoDepartamento,String)
            End If
            If (Original_CodigoSeccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoSeccion")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CodigoSeccion,String)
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
        Public Overloads Overridable Function Update(ByVal Cta_Compras As String, ByVal Serie_Compras As String, ByVal Tipo_Traspaso As Boolean, ByVal Cod_Departametno As String, ByVal Proyecto As String, ByVal AplicarCtaPorArticulo As Boolean, ByVal CodigoEmpresa As Decimal, ByVal CodigoCanal As String, ByVal IdDelegacion As String, ByVal CodigoProyecto As String, ByVal CodigoDepartamento As String, ByVal CodigoSeccion As String, ByVal Original_Num_Serie_Compras As String, ByVal Original_Cta_Compras As String, ByVal Original_Serie_Compras As String, ByVal Original_Tipo_Traspaso As Boolean, ByVal Original_Cod_Departametno As String, ByVal Original_Proyecto As String, ByVal Original_AplicarCtaPorArticulo As Boolean, ByVal Original_CodigoEmpresa As Decimal, ByVal Original_CodigoCanal As String, ByVal Original_IdDelegacion As String, ByVal Original_CodigoProyecto As String, ByVal Original_CodigoDepartamento As String, ByVal Original_CodigoSeccion As String) As Integer
            Return Me.Update(Original_Num_Serie_Compras, Cta_Compras, Serie_Compras, Tipo_Traspaso, Cod_Departametno, Proyecto, AplicarCtaPorArticulo, CodigoEmpresa, CodigoCanal, IdDelegacion, CodigoProyecto, CodigoDepartamento, CodigoSeccion, Original_Num_Serie_Compras, Original_Cta_Compras, Original_Serie_Compras, Original_Tipo_Traspaso, Original_Cod_Departametno, Original_Proyecto, Original_AplicarCtaPorArticulo, Original_CodigoEmpresa, Original_CodigoCanal, Original_IdDelegacion, Original_CodigoProyecto, Original_CodigoDepartamento, Original_CodigoSeccion)
        End Function
    End Class
    
End Namespace
