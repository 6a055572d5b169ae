Namespace DsFabricacionesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Fabricaciones_SublineasTableAdapter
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
            tableMapping.DataSetTable = "Fabricaciones_Sublineas"
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Sublinea", "Sublinea")
            tableMapping.ColumnMappings.Add("Cod_Articulo_Fabricado", "Cod_Articulo_Fabricado")
            tableMapping.ColumnMappings.Add("Lote_Articulo_Fabricado", "Lote_Articulo_Fabricado")
            tableMapping.ColumnMappings.Add("Orden_Fabricacion", "Orden_Fabricacion")
            tableMapping.ColumnMappings.Add("Cod_Articulo_Ingrediente", "Cod_Articulo_Ingrediente")
            tableMapping.ColumnMappings.Add("Lote_Ingrediente", "Lote_Ingrediente")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Fabricaciones_Sublineas] WHERE (([Fecha] = @Original_Fecha) AN"& _ 
                "D ([Linea] = @Original_Linea) AND ([Sublinea] = @Original_Sublinea) AND ([Cod_Ar"& _ 
                "ticulo_Fabricado] = @Original_Cod_Articulo_Fabricado) AND ([Lote_Articulo_Fabric"& _ 
                "ado] = @Original_Lote_Articulo_Fabricado) AND ([Orden_Fabricacion] = @Original_O"& _ 
                "rden_Fabricacion) AND ([Cod_Articulo_Ingrediente] = @Original_Cod_Articulo_Ingred"& _ 
                "iente) AND ([Lote_Ingrediente] = @Original_Lote_Ingrediente))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sublinea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Sublinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo_Fabricado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo_Fabricado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote_Articulo_Fabricado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote_Articulo_Fabricado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Orden_Fabricacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Orden_Fabricacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo_Ingrediente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo_Ingrediente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote_Ingrediente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote_Ingrediente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Fabricaciones_Sublineas] ([Fecha], [Linea], [Sublinea], [Cod_A"& _ 
                "rticulo_Fabricado], [Lote_Articulo_Fabricado], [Orden_Fabricacion], [Cod_Articulo"& _ 
                "_Ingrediente], [Lote_Ingrediente]) VALUES (@Fecha, @Linea, @Sublinea, @Cod_Articu"& _ 
                "lo_Fabricado, @Lote_Articulo_Fabricado, @Orden_Fabricacion, @Cod_Articulo_Ingredi"& _ 
                "ente, @Lote_Ingrediente);" & vbCrLf & "SELECT Fecha, Linea, Sublinea, Cod_Articulo_Fabricado, Lote_Articu"& _ 
                "lo_Fabricado, Orden_Fabricacion, Cod_Articulo_Ingrediente, Lote_Ingrediente FROM"& _ 
                " Fabricaciones_Sublineas WHERE (Fecha = @Fecha) AND (Linea = @Linea) AND (Sublin"& _ 
                "ea = @Sublinea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sublinea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Sublinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo_Fabricado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo_Fabricado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote_Articulo_Fabricado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote_Articulo_Fabricado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Orden_Fabricacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Orden_Fabricacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo_Ingrediente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo_Ingrediente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote_Ingrediente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote_Ingrediente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Fabricaciones_Sublineas] SET [Fecha] = @Fecha, [Linea] = @Linea, [S"& _ 
                "ublinea] = @Sublinea, [Cod_Articulo_Fabricado] = @Cod_Articulo_Fabricado, [Lote_"& _ 
                "Articulo_Fabricado] = @Lote_Articulo_Fabricado, [Orden_Fabricacion] = @Orden_Fab"& _ 
                "ricacion, [Cod_Articulo_Ingrediente] = @Cod_Articulo_Ingrediente, [Lote_Ingredie"& _ 
                "nte] = @Lote_Ingrediente WHERE (([Fecha] = @Original_Fecha) AND ([Linea] = @Origi"& _ 
                "nal_Linea) AND ([Sublinea] = @Original_Sublinea) AND ([Cod_Articulo_Fabricado] = "& _ 
                "@Original_Cod_Articulo_Fabricado) AND ([Lote_Articulo_Fabricado] = @Original_Lot"& _ 
                "e_Articulo_Fabricado) AND ([Orden_Fabricacion] = @Original_Orden_Fabricacion) AND"& _ 
                " ([Cod_Articulo_Ingrediente] = @Original_Cod_Articulo_Ingrediente) AND ([Lote_Ing"& _ 
                "rediente] = @Original_Lote_Ingrediente));" & vbCrLf & "SELECT Fecha, Linea, Sublinea, Cod_Articu"& _ 
                "lo_Fabricado, Lote_Articulo_Fabricado, Orden_Fabricacion, Cod_Articulo_Ingredient"& _ 
                "e, Lote_Ingrediente FROM Fabricaciones_Sublineas WHERE (Fecha = @Fecha) AND (Line"& _ 
                "a = @Linea) AND (Sublinea = @Sublinea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sublinea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Sublinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo_Fabricado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo_Fabricado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote_Articulo_Fabricado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote_Articulo_Fabricado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Orden_Fabricacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Orden_Fabricacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cod_Articulo_Ingrediente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo_Ingrediente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lote_Ingrediente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote_Ingrediente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sublinea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Sublinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo_Fabricado", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo_Fabricado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote_Articulo_Fabricado", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote_Articulo_Fabricado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Orden_Fabricacion", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Orden_Fabricacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cod_Articulo_Ingrediente", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Cod_Articulo_Ingrediente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lote_Ingrediente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lote_Ingrediente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Fecha, Linea, Sublinea, Cod_Articulo_Fabricado, Lote_Articulo_Fabricado, Or"& _ 
                "den_Fabricacion, Cod_Articulo_Ingrediente, Lote_Ingrediente FROM dbo.Fabricacione"& _ 
                "s_Sublineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsFabricaciones.Fabricaciones_SublineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsFabricaciones.Fabricaciones_SublineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsFabricaciones.Fabricaciones_SublineasDataTable = New DsFabricaciones.Fabricaciones_SublineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsFabricaciones.Fabricaciones_SublineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsFabricaciones) As Integer
            Return Me.Adapter.Update(dataSet, "Fabricaciones_Sublineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Sublinea As Decimal, ByVal Original_Cod_Articulo_Fabricado As Decimal, ByVal Original_Lote_Articulo_Fabricado As String, ByVal Original_Orden_Fabricacion As Decimal, ByVal Original_Cod_Articulo_Ingrediente As Decimal, ByVal Original_Lote_Ingrediente As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Sublinea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Cod_Articulo_Fabricado,Decimal)
            If (Original_Lote_Articulo_Fabricado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote_Articulo_Fabricado")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Lote_Articulo_Fabricado,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Orden_Fabricacion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Cod_Articulo_Ingrediente,Decimal)
            If (Original_Lote_Ingrediente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote_Ingrediente")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Lote_Ingrediente,String)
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
        Public Overloads Overridable Function Insert(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Sublinea As Decimal, ByVal Cod_Articulo_Fabricado As Decimal, ByVal Lote_Articulo_Fabricado As String, ByVal Orden_Fabricacion As Decimal, ByVal Cod_Articulo_Ingrediente As Decimal, ByVal Lote_Ingrediente As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Sublinea,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Cod_Articulo_Fabricado,Decimal)
            If (Lote_Articulo_Fabricado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote_Articulo_Fabricado")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Lote_Articulo_Fabricado,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Orden_Fabricacion,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Cod_Articulo_Ingrediente,Decimal)
            If (Lote_Ingrediente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote_Ingrediente")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Lote_Ingrediente,String)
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
        Public Overloads Overridable Function Update(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Sublinea As Decimal, ByVal Cod_Articulo_Fabricado As Decimal, ByVal Lote_Articulo_Fabricado As String, ByVal Orden_Fabricacion As Decimal, ByVal Cod_Articulo_Ingrediente As Decimal, ByVal Lote_Ingrediente As String, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Sublinea As Decimal, ByVal Original_Cod_Articulo_Fabricado As Decimal, ByVal Original_Lote_Articulo_Fabricado As String, ByVal Original_Orden_Fabricacion As Decimal, ByVal Original_Cod_Articulo_Ingrediente As Decimal, ByVal Original_Lote_Ingrediente As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Sublinea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Cod_Articulo_Fabricado,Decimal)
            If (Lote_Articulo_Fabricado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote_Articulo_Fabricado")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Lote_Articulo_Fabricado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Orden_Fabricacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Cod_Articulo_Ingrediente,Decimal)
            If (Lote_Ingrediente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Lote_Ingrediente")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Lote_Ingrediente,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Sublinea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Cod_Articulo_Fabricado,Decimal)
            If (Original_Lote_Articulo_Fabricado Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote_Articulo_Fabricado")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Lote_Articulo_Fabricado,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Orden_Fabricacion,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Cod_Articulo_Ingrediente,Decimal)
            If (Original_Lote_Ingrediente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Lote_Ingrediente")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Lote_Ingrediente,String)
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
        Public Overloads Overridable Function Update(ByVal Cod_Articulo_Fabricado As Decimal, ByVal Lote_Articulo_Fabricado As String, ByVal Orden_Fabricacion As Decimal, ByVal Cod_Articulo_Ingrediente As Decimal, ByVal Lote_Ingrediente As String, ByVal Original_Fecha As Date, ByVal Original_Linea As Decimal, ByVal Original_Sublinea As Decimal, ByVal Original_Cod_Articulo_Fabricado As Decimal, ByVal Original_Lote_Articulo_Fabricado As String, ByVal Original_Orden_Fabricacion As Decimal, ByVal Original_Cod_Articulo_Ingrediente As Decimal, ByVal Original_Lote_Ingrediente As String) As Integer
            Return Me.Update(Original_Fecha, Original_Linea, Original_Sublinea, Cod_Articulo_Fabricado, Lote_Articulo_Fabricado, Orden_Fabricacion, Cod_Articulo_Ingrediente, Lote_Ingrediente, Original_Fecha, Original_Linea, Original_Sublinea, Original_Cod_Articulo_Fabricado, Original_Lote_Articulo_Fabricado, Original_Orden_Fabricacion, Original_Cod_Articulo_Ingrediente, Original_Lote_Ingrediente)
        End Function
    End Class
    
End Namespace
