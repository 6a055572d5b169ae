Namespace DsDefinicionMenuTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class DefinicionMenu_PlatosTableAdapter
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
            tableMapping.DataSetTable = "DefinicionMenu_Platos"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("IndexGrupo", "IndexGrupo")
            tableMapping.ColumnMappings.Add("CodPLU", "CodPLU")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Suplemento1", "Suplemento1")
            tableMapping.ColumnMappings.Add("Suplemento2", "Suplemento2")
            tableMapping.ColumnMappings.Add("Suplemento3", "Suplemento3")
            tableMapping.ColumnMappings.Add("Suplemento4", "Suplemento4")
            tableMapping.ColumnMappings.Add("Suplemento5", "Suplemento5")
            tableMapping.ColumnMappings.Add("DescripcionIdioma2", "DescripcionIdioma2")
            tableMapping.ColumnMappings.Add("DescripcionIdioma3", "DescripcionIdioma3")
            tableMapping.ColumnMappings.Add("DescripcionIdioma4", "DescripcionIdioma4")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [DefinicionMenu_Platos] WHERE (([Codigo] = @Original_Codigo) AND (["& _ 
                "Linea] = @Original_Linea) AND ([IndexGrupo] = @Original_IndexGrupo) AND ([CodPLU"& _ 
                "] = @Original_CodPLU) AND ([Descripcion] = @Original_Descripcion) AND ([Suplemen"& _ 
                "to1] = @Original_Suplemento1) AND ([Suplemento2] = @Original_Suplemento2) AND (["& _ 
                "Suplemento3] = @Original_Suplemento3) AND ([Suplemento4] = @Original_Suplemento4"& _ 
                ") AND ([Suplemento5] = @Original_Suplemento5) AND ([DescripcionIdioma2] = @Origin"& _ 
                "al_DescripcionIdioma2) AND ([DescripcionIdioma3] = @Original_DescripcionIdioma3)"& _ 
                " AND ([DescripcionIdioma4] = @Original_DescripcionIdioma4))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IndexGrupo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "IndexGrupo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodPLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "CodPLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [DefinicionMenu_Platos] ([Codigo], [Linea], [IndexGrupo], [CodPLU], ["& _ 
                "Descripcion], [Suplemento1], [Suplemento2], [Suplemento3], [Suplemento4], [Suple"& _ 
                "mento5], [DescripcionIdioma2], [DescripcionIdioma3], [DescripcionIdioma4]) VALUE"& _ 
                "S (@Codigo, @Linea, @IndexGrupo, @CodPLU, @Descripcion, @Suplemento1, @Suplement"& _ 
                "o2, @Suplemento3, @Suplemento4, @Suplemento5, @DescripcionIdioma2, @DescripcionId"& _ 
                "ioma3, @DescripcionIdioma4);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Linea, IndexGrupo, CodPLU, De"& _ 
                "scripcion, Suplemento1, Suplemento2, Suplemento3, Suplemento4, Suplemento5, Desc"& _ 
                "ripcionIdioma2, DescripcionIdioma3, DescripcionIdioma4 FROM DefinicionMenu_Plato"& _ 
                "s WHERE (Codigo = @Codigo) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndexGrupo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "IndexGrupo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "CodPLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [DefinicionMenu_Platos] SET [Codigo] = @Codigo, [Linea] = @Linea, [IndexGr"& _ 
                "upo] = @IndexGrupo, [CodPLU] = @CodPLU, [Descripcion] = @Descripcion, [Suplement"& _ 
                "o1] = @Suplemento1, [Suplemento2] = @Suplemento2, [Suplemento3] = @Suplemento3, "& _ 
                "[Suplemento4] = @Suplemento4, [Suplemento5] = @Suplemento5, [DescripcionIdioma2]"& _ 
                " = @DescripcionIdioma2, [DescripcionIdioma3] = @DescripcionIdioma3, [Descripcion"& _ 
                "Idioma4] = @DescripcionIdioma4 WHERE (([Codigo] = @Original_Codigo) AND ([Linea]"& _ 
                " = @Original_Linea) AND ([IndexGrupo] = @Original_IndexGrupo) AND ([CodPLU] = @Or"& _ 
                "iginal_CodPLU) AND ([Descripcion] = @Original_Descripcion) AND ([Suplemento1] = "& _ 
                "@Original_Suplemento1) AND ([Suplemento2] = @Original_Suplemento2) AND ([Suplemen"& _ 
                "to3] = @Original_Suplemento3) AND ([Suplemento4] = @Original_Suplemento4) AND (["& _ 
                "Suplemento5] = @Original_Suplemento5) AND ([DescripcionIdioma2] = @Original_Descr"& _ 
                "ipcionIdioma2) AND ([DescripcionIdioma3] = @Original_DescripcionIdioma3) AND (["& _ 
                "DescripcionIdioma4] = @Original_DescripcionIdioma4));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo,"& _ 
                " Linea, IndexGrupo, CodPLU, Descripcion, Suplemento1, Suplemento2, Suplemento3, "& _ 
                "Suplemento4, Suplemento5, DescripcionIdioma2, DescripcionIdioma3, DescripcionIdio"& _ 
                "ma4 FROM DefinicionMenu_Platos WHERE (Codigo = @Codigo) AND (Linea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IndexGrupo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "IndexGrupo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodPLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "CodPLU", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Suplemento5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DescripcionIdioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IndexGrupo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "IndexGrupo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodPLU", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 13, 0, "CodPLU", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Suplemento5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Suplemento5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DescripcionIdioma4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DescripcionIdioma4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Linea, IndexGrupo, CodPLU, Descripcion, Suplemento1, Suplem"& _ 
                "ento2, Suplemento3, Suplemento4, Suplemento5, DescripcionIdioma2, DescripcionIdi"& _ 
                "oma3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DescripcionIdioma4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Definici"& _ 
                "onMenu_Platos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDefinicionMenu.DefinicionMenu_PlatosDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsDefinicionMenu.DefinicionMenu_PlatosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDefinicionMenu.DefinicionMenu_PlatosDataTable = New DsDefinicionMenu.DefinicionMenu_PlatosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDefinicionMenu.DefinicionMenu_PlatosDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDefinicionMenu) As Integer
            Return Me.Adapter.Update(dataSet, "DefinicionMenu_Platos")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_IndexGrupo As Decimal, ByVal Original_CodPLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Suplemento1 As Decimal, ByVal Original_Suplemento2 As Decimal, ByVal Original_Suplemento3 As Decimal, ByVal Original_Suplemento4 As Decimal, ByVal Original_Suplemento5 As Decimal, ByVal Original_DescripcionIdioma2 As String, ByVal Original_DescripcionIdioma3 As String, ByVal Original_DescripcionIdioma4 As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IndexGrupo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CodPLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Suplemento1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Suplemento2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Suplemento3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Suplemento4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Suplemento5,Decimal)
            If (Original_DescripcionIdioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma2")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_DescripcionIdioma2,String)
            End If
            If (Original_DescripcionIdioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma3")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_DescripcionIdioma3,String)
            End If
            If (Original_DescripcionIdioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma4")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_DescripcionIdioma4,String)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal IndexGrupo As Decimal, ByVal CodPLU As Decimal, ByVal Descripcion As String, ByVal Suplemento1 As Decimal, ByVal Suplemento2 As Decimal, ByVal Suplemento3 As Decimal, ByVal Suplemento4 As Decimal, ByVal Suplemento5 As Decimal, ByVal DescripcionIdioma2 As String, ByVal DescripcionIdioma3 As String, ByVal DescripcionIdioma4 As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(IndexGrupo,Decimal)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CodPLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Descripcion,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Suplemento1,Decimal)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Suplemento2,Decimal)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Suplemento3,Decimal)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(Suplemento4,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(Suplemento5,Decimal)
            If (DescripcionIdioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma2")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DescripcionIdioma2,String)
            End If
            If (DescripcionIdioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma3")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DescripcionIdioma3,String)
            End If
            If (DescripcionIdioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma4")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DescripcionIdioma4,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal IndexGrupo As Decimal, ByVal CodPLU As Decimal, ByVal Descripcion As String, ByVal Suplemento1 As Decimal, ByVal Suplemento2 As Decimal, ByVal Suplemento3 As Decimal, ByVal Suplemento4 As Decimal, ByVal Suplemento5 As Decimal, ByVal DescripcionIdioma2 As String, ByVal DescripcionIdioma3 As String, ByVal DescripcionIdioma4 As String, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_IndexGrupo As Decimal, ByVal Original_CodPLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Suplemento1 As Decimal, ByVal Original_Suplemento2 As Decimal, ByVal Original_Suplemento3 As Decimal, ByVal Original_Suplemento4 As Decimal, ByVal Original_Suplemento5 As Decimal, ByVal Original_DescripcionIdioma2 As String, ByVal Original_DescripcionIdioma3 As String, ByVal Original_DescripcionIdioma4 As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IndexGrupo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CodPLU,Decimal)
            If (Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Suplemento1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Suplemento2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Suplemento3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Suplemento4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Suplemento5,Decimal)
            If (DescripcionIdioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DescripcionIdioma2,String)
            End If
            If (DescripcionIdioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DescripcionIdioma3,String)
            End If
            If (DescripcionIdioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DescripcionIdioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(DescripcionIdioma4,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Codigo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_IndexGrupo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_CodPLU,Decimal)
            If (Original_Descripcion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Descripcion,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Suplemento1,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Suplemento2,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Suplemento3,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Suplemento4,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Suplemento5,Decimal)
            If (Original_DescripcionIdioma2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma2")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_DescripcionIdioma2,String)
            End If
            If (Original_DescripcionIdioma3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma3")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_DescripcionIdioma3,String)
            End If
            If (Original_DescripcionIdioma4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DescripcionIdioma4")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_DescripcionIdioma4,String)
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
        Public Overloads Overridable Function Update(ByVal IndexGrupo As Decimal, ByVal CodPLU As Decimal, ByVal Descripcion As String, ByVal Suplemento1 As Decimal, ByVal Suplemento2 As Decimal, ByVal Suplemento3 As Decimal, ByVal Suplemento4 As Decimal, ByVal Suplemento5 As Decimal, ByVal DescripcionIdioma2 As String, ByVal DescripcionIdioma3 As String, ByVal DescripcionIdioma4 As String, ByVal Original_Codigo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_IndexGrupo As Decimal, ByVal Original_CodPLU As Decimal, ByVal Original_Descripcion As String, ByVal Original_Suplemento1 As Decimal, ByVal Original_Suplemento2 As Decimal, ByVal Original_Suplemento3 As Decimal, ByVal Original_Suplemento4 As Decimal, ByVal Original_Suplemento5 As Decimal, ByVal Original_DescripcionIdioma2 As String, ByVal Original_DescripcionIdioma3 As String, ByVal Original_DescripcionIdioma4 As String) As Integer
            Return Me.Update(Original_Codigo, Original_Linea, IndexGrupo, CodPLU, Descripcion, Suplemento1, Suplemento2, Suplemento3, Suplemento4, Suplemento5, DescripcionIdioma2, DescripcionIdioma3, DescripcionIdioma4, Original_Codigo, Original_Linea, Original_IndexGrupo, Original_CodPLU, Original_Descripcion, Original_Suplemento1, Original_Suplemento2, Original_Suplemento3, Original_Suplemento4, Original_Suplemento5, Original_DescripcionIdioma2, Original_DescripcionIdioma3, Original_DescripcionIdioma4)
        End Function
    End Class
    
End Namespace
