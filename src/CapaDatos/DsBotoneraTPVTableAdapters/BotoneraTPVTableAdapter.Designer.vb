Namespace DsBotoneraTPVTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class BotoneraTPVTableAdapter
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
            tableMapping.DataSetTable = "BotoneraTPV"
            tableMapping.ColumnMappings.Add("CodigoTerminal", "CodigoTerminal")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("Pagina", "Pagina")
            tableMapping.ColumnMappings.Add("Fila", "Fila")
            tableMapping.ColumnMappings.Add("Columna", "Columna")
            tableMapping.ColumnMappings.Add("TamanyoH", "TamanyoH")
            tableMapping.ColumnMappings.Add("TamanyoW", "TamanyoW")
            tableMapping.ColumnMappings.Add("Funcion", "Funcion")
            tableMapping.ColumnMappings.Add("ColoFiltro", "ColoFiltro")
            tableMapping.ColumnMappings.Add("Texto1", "Texto1")
            tableMapping.ColumnMappings.Add("Texto2", "Texto2")
            tableMapping.ColumnMappings.Add("FuncionInterna", "FuncionInterna")
            tableMapping.ColumnMappings.Add("CodTeclaProgramada", "CodTeclaProgramada")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[BotoneraTPV] WHERE (([CodigoTerminal] = @Original_CodigoTermin"& _ 
                "al) AND ([Tipo] = @Original_Tipo) AND ([Pagina] = @Original_Pagina) AND ([Fila] "& _ 
                "= @Original_Fila) AND ([Columna] = @Original_Columna) AND ([TamanyoH] = @Origina"& _ 
                "l_TamanyoH) AND ([TamanyoW] = @Original_TamanyoW) AND ([Funcion] = @Original_Fun"& _ 
                "cion) AND ([ColoFiltro] = @Original_ColoFiltro) AND ([Texto1] = @Original_Texto1"& _ 
                ") AND ([Texto2] = @Original_Texto2) AND ([FuncionInterna] = @Original_FuncionInt"& _ 
                "erna) AND ([CodTeclaProgramada] = @Original_CodTeclaProgramada))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "CodigoTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pagina", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fila", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fila", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Columna", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Columna", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TamanyoH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanyoH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TamanyoW", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanyoW", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Funcion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Funcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColoFiltro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColoFiltro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FuncionInterna", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FuncionInterna", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodTeclaProgramada", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodTeclaProgramada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[BotoneraTPV] ([CodigoTerminal], [Tipo], [Pagina], [Fila], [Col"& _ 
                "umna], [TamanyoH], [TamanyoW], [Funcion], [ColoFiltro], [Texto1], [Texto2], [Fun"& _ 
                "cionInterna], [CodTeclaProgramada]) VALUES (@CodigoTerminal, @Tipo, @Pagina, @Fi"& _ 
                "la, @Columna, @TamanyoH, @TamanyoW, @Funcion, @ColoFiltro, @Texto1, @Texto2, @Fu"& _ 
                "ncionInterna, @CodTeclaProgramada);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT CodigoTerminal, Tipo, Pagina, F"& _ 
                "ila, Columna, TamanyoH, TamanyoW, Funcion, ColoFiltro, Texto1, Texto2, FuncionIn"& _ 
                "terna, CodTeclaProgramada FROM BotoneraTPV WHERE (CodigoTerminal = @CodigoTermina"& _ 
                "l) AND (Columna = @Columna) AND (Fila = @Fila) AND (Pagina = @Pagina) AND (Tipo "& _ 
                "= @Tipo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "CodigoTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pagina", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fila", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fila", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Columna", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Columna", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TamanyoH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanyoH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TamanyoW", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanyoW", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Funcion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Funcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColoFiltro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColoFiltro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuncionInterna", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FuncionInterna", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodTeclaProgramada", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodTeclaProgramada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[BotoneraTPV] SET [CodigoTerminal] = @CodigoTerminal, [Tipo] = @Tipo"& _ 
                ", [Pagina] = @Pagina, [Fila] = @Fila, [Columna] = @Columna, [TamanyoH] = @Tamanyo"& _ 
                "H, [TamanyoW] = @TamanyoW, [Funcion] = @Funcion, [ColoFiltro] = @ColoFiltro, [Te"& _ 
                "xto1] = @Texto1, [Texto2] = @Texto2, [FuncionInterna] = @FuncionInterna, [CodTec"& _ 
                "laProgramada] = @CodTeclaProgramada WHERE (([CodigoTerminal] = @Original_CodigoT"& _ 
                "erminal) AND ([Tipo] = @Original_Tipo) AND ([Pagina] = @Original_Pagina) AND ([F"& _ 
                "ila] = @Original_Fila) AND ([Columna] = @Original_Columna) AND ([TamanyoH] = @Ori"& _ 
                "ginal_TamanyoH) AND ([TamanyoW] = @Original_TamanyoW) AND ([Funcion] = @Original"& _ 
                "_Funcion) AND ([ColoFiltro] = @Original_ColoFiltro) AND ([Texto1] = @Original_Te"& _ 
                "xto1) AND ([Texto2] = @Original_Texto2) AND ([FuncionInterna] = @Original_Funcion"& _ 
                "Interna) AND ([CodTeclaProgramada] = @Original_CodTeclaProgramada));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT"& _ 
                " CodigoTerminal, Tipo, Pagina, Fila, Columna, TamanyoH, TamanyoW, Funcion, ColoF"& _ 
                "iltro, Texto1, Texto2, FuncionInterna, CodTeclaProgramada FROM BotoneraTPV WHERE"& _ 
                " (CodigoTerminal = @CodigoTerminal) AND (Columna = @Columna) AND (Fila = @Fila) "& _ 
                "AND (Pagina = @Pagina) AND (Tipo = @Tipo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "CodigoTerminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pagina", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fila", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fila", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Columna", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Columna", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TamanyoH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanyoH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TamanyoW", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanyoW", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Funcion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Funcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColoFiltro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColoFiltro", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FuncionInterna", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FuncionInterna", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodTeclaProgramada", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodTeclaProgramada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoTerminal", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "CodigoTerminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pagina", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pagina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fila", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fila", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Columna", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Columna", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TamanyoH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanyoH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TamanyoW", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TamanyoW", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Funcion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Funcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColoFiltro", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColoFiltro", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FuncionInterna", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FuncionInterna", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodTeclaProgramada", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "CodTeclaProgramada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT CodigoTerminal, Tipo, Pagina, Fila, Columna, TamanyoH, TamanyoW, Funcion,"& _ 
                " ColoFiltro, Texto1, Texto2, FuncionInterna, CodTeclaProgramada FROM dbo.Botonera"& _ 
                "TPV"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsBotoneraTPV.BotoneraTPVDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsBotoneraTPV.BotoneraTPVDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsBotoneraTPV.BotoneraTPVDataTable = New DsBotoneraTPV.BotoneraTPVDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsBotoneraTPV.BotoneraTPVDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsBotoneraTPV) As Integer
            Return Me.Adapter.Update(dataSet, "BotoneraTPV")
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
        Public Overloads Overridable Function Delete(ByVal Original_CodigoTerminal As Decimal, ByVal Original_Tipo As Integer, ByVal Original_Pagina As Integer, ByVal Original_Fila As Integer, ByVal Original_Columna As Integer, ByVal Original_TamanyoH As Integer, ByVal Original_TamanyoW As Integer, ByVal Original_Funcion As Integer, ByVal Original_ColoFiltro As Integer, ByVal Original_Texto1 As String, ByVal Original_Texto2 As String, ByVal Original_FuncionInterna As String, ByVal Original_CodTeclaProgramada As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CodigoTerminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Tipo,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Pagina,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Fila,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Columna,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_TamanyoH,Integer)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_TamanyoW,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Funcion,Integer)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ColoFiltro,Integer)
            If (Original_Texto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto1")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Texto1,String)
            End If
            If (Original_Texto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto2")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Texto2,String)
            End If
            If (Original_FuncionInterna Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FuncionInterna")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_FuncionInterna,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_CodTeclaProgramada,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal CodigoTerminal As Decimal, ByVal Tipo As Integer, ByVal Pagina As Integer, ByVal Fila As Integer, ByVal Columna As Integer, ByVal TamanyoH As Integer, ByVal TamanyoW As Integer, ByVal Funcion As Integer, ByVal ColoFiltro As Integer, ByVal Texto1 As String, ByVal Texto2 As String, ByVal FuncionInterna As String, ByVal CodTeclaProgramada As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodigoTerminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Tipo,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Pagina,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Fila,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Columna,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(TamanyoH,Integer)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(TamanyoW,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Funcion,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(ColoFiltro,Integer)
            If (Texto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto1")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Texto1,String)
            End If
            If (Texto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto2")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Texto2,String)
            End If
            If (FuncionInterna Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FuncionInterna")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(FuncionInterna,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(CodTeclaProgramada,Decimal)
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
        Public Overloads Overridable Function Update(ByVal CodigoTerminal As Decimal, ByVal Tipo As Integer, ByVal Pagina As Integer, ByVal Fila As Integer, ByVal Columna As Integer, ByVal TamanyoH As Integer, ByVal TamanyoW As Integer, ByVal Funcion As Integer, ByVal ColoFiltro As Integer, ByVal Texto1 As String, ByVal Texto2 As String, ByVal FuncionInterna As String, ByVal CodTeclaProgramada As Decimal, ByVal Original_CodigoTerminal As Decimal, ByVal Original_Tipo As Integer, ByVal Original_Pagina As Integer, ByVal Original_Fila As Integer, ByVal Original_Columna As Integer, ByVal Original_TamanyoH As Integer, ByVal Original_TamanyoW As Integer, ByVal Original_Funcion As Integer, ByVal Original_ColoFiltro As Integer, ByVal Original_Texto1 As String, ByVal Original_Texto2 As String, ByVal Original_FuncionInterna As String, ByVal Original_CodTeclaProgramada As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodigoTerminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Pagina,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Fila,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Columna,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TamanyoH,Integer)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TamanyoW,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Funcion,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ColoFiltro,Integer)
            If (Texto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto1")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Texto1,String)
            End If
            If (Texto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Texto2")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Texto2,String)
            End If
            If (FuncionInterna Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FuncionInterna")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(FuncionInterna,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(CodTeclaProgramada,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_CodigoTerminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Tipo,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Pagina,Integer)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Fila,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Columna,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_TamanyoH,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_TamanyoW,Integer)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Funcion,Integer)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_ColoFiltro,Integer)
            If (Original_Texto1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto1")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Texto1,String)
            End If
            If (Original_Texto2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Texto2")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Texto2,String)
            End If
            If (Original_FuncionInterna Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FuncionInterna")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_FuncionInterna,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_CodTeclaProgramada,Decimal)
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
        Public Overloads Overridable Function Update(ByVal TamanyoH As Integer, ByVal TamanyoW As Integer, ByVal Funcion As Integer, ByVal ColoFiltro As Integer, ByVal Texto1 As String, ByVal Texto2 As String, ByVal FuncionInterna As String, ByVal CodTeclaProgramada As Decimal, ByVal Original_CodigoTerminal As Decimal, ByVal Original_Tipo As Integer, ByVal Original_Pagina As Integer, ByVal Original_Fila As Integer, ByVal Original_Columna As Integer, ByVal Original_TamanyoH As Integer, ByVal Original_TamanyoW As Integer, ByVal Original_Funcion As Integer, ByVal Original_ColoFiltro As Integer, ByVal Original_Texto1 As String, ByVal Original_Texto2 As String, ByVal Original_FuncionInterna As String, ByVal Original_CodTeclaProgramada As Decimal) As Integer
            Return Me.Update(Original_CodigoTerminal, Original_Tipo, Original_Pagina, Original_Fila, Original_Columna, TamanyoH, TamanyoW, Funcion, ColoFiltro, Texto1, Texto2, FuncionInterna, CodTeclaProgramada, Original_CodigoTerminal, Original_Tipo, Original_Pagina, Original_Fila, Original_Columna, Original_TamanyoH, Original_TamanyoW, Original_Funcion, Original_ColoFiltro, Original_Texto1, Original_Texto2, Original_FuncionInterna, Original_CodTeclaProgramada)
        End Function
    End Class
    
End Namespace
