Namespace DsChequesRegaloTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ChequesRegaloTableAdapter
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
            tableMapping.DataSetTable = "ChequesRegalo"
            tableMapping.ColumnMappings.Add("Numero", "Numero")
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("Fecha", "Fecha")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Comentario", "Comentario")
            tableMapping.ColumnMappings.Add("Gastado", "Gastado")
            tableMapping.ColumnMappings.Add("Fecha_Gastado", "Fecha_Gastado")
            tableMapping.ColumnMappings.Add("DocGastado_Serie", "DocGastado_Serie")
            tableMapping.ColumnMappings.Add("DocGastado_Tipo", "DocGastado_Tipo")
            tableMapping.ColumnMappings.Add("DocGastado_Numero", "DocGastado_Numero")
            tableMapping.ColumnMappings.Add("DocGastado_Terminal", "DocGastado_Terminal")
            tableMapping.ColumnMappings.Add("DocGastado_Fecha", "DocGastado_Fecha")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[ChequesRegalo] WHERE (([Numero] = @Original_Numero) AND ([Ter"& _ 
                "minal] = @Original_Terminal) AND ([Fecha] = @Original_Fecha) AND ([Importe] = @O"& _ 
                "riginal_Importe) AND ([Comentario] = @Original_Comentario) AND ([Gastado] = @Ori"& _ 
                "ginal_Gastado) AND ([Fecha_Gastado] = @Original_Fecha_Gastado) AND ([DocGastado"& _ 
                "_Serie] = @Original_DocGastado_Serie) AND ([DocGastado_Tipo] = @Original_DocGast"& _ 
                "ado_Tipo) AND ([DocGastado_Numero] = @Original_DocGastado_Numero) AND ([DocGasta"& _ 
                "do_Terminal] = @Original_DocGastado_Terminal) AND ([DocGastado_Fecha] = @Origina"& _ 
                "l_DocGastado_Fecha))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gastado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocGastado_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocGastado_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocGastado_Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocGastado_Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocGastado_Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[ChequesRegalo] ([Numero], [Terminal], [Fecha], [Importe], [Com"& _ 
                "entario], [Gastado], [Fecha_Gastado], [DocGastado_Serie], [DocGastado_Tipo], [Do"& _ 
                "cGastado_Numero], [DocGastado_Terminal], [DocGastado_Fecha]) VALUES (@Numero, @T"& _ 
                "erminal, @Fecha, @Importe, @Comentario, @Gastado, @Fecha_Gastado, @DocGastado_Se"& _ 
                "rie, @DocGastado_Tipo, @DocGastado_Numero, @DocGastado_Terminal, @DocGastado_Fec"& _ 
                "ha);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Numero, Terminal, Fecha, Importe, Comentario, Gastado, Fecha_Ga"& _ 
                "stado, DocGastado_Serie, DocGastado_Tipo, DocGastado_Numero, DocGastado_Terminal"& _ 
                ", DocGastado_Fecha FROM ChequesRegalo WHERE (Numero = @Numero)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gastado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocGastado_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocGastado_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocGastado_Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocGastado_Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocGastado_Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[ChequesRegalo] SET [Numero] = @Numero, [Terminal] = @Terminal, [Fe"& _ 
                "cha] = @Fecha, [Importe] = @Importe, [Comentario] = @Comentario, [Gastado] = @Ga"& _ 
                "stado, [Fecha_Gastado] = @Fecha_Gastado, [DocGastado_Serie] = @DocGastado_Serie, "& _ 
                "[DocGastado_Tipo] = @DocGastado_Tipo, [DocGastado_Numero] = @DocGastado_Numero, ["& _ 
                "DocGastado_Terminal] = @DocGastado_Terminal, [DocGastado_Fecha] = @DocGastado_Fe"& _ 
                "cha WHERE (([Numero] = @Original_Numero) AND ([Terminal] = @Original_Terminal) A"& _ 
                "ND ([Fecha] = @Original_Fecha) AND ([Importe] = @Original_Importe) AND ([Comentar"& _ 
                "io] = @Original_Comentario) AND ([Gastado] = @Original_Gastado) AND ([Fecha_Gasta"& _ 
                "do] = @Original_Fecha_Gastado) AND ([DocGastado_Serie] = @Original_DocGastado_Se"& _ 
                "rie) AND ([DocGastado_Tipo] = @Original_DocGastado_Tipo) AND ([DocGastado_Numero"& _ 
                "] = @Original_DocGastado_Numero) AND ([DocGastado_Terminal] = @Original_DocGasta"& _ 
                "do_Terminal) AND ([DocGastado_Fecha] = @Original_DocGastado_Fecha));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Num"& _ 
                "ero, Terminal, Fecha, Importe, Comentario, Gastado, Fecha_Gastado, DocGastado_Se"& _ 
                "rie, DocGastado_Tipo, DocGastado_Numero, DocGastado_Terminal, DocGastado_Fecha FR"& _ 
                "OM ChequesRegalo WHERE (Numero = @Numero)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Gastado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Gastado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocGastado_Serie", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocGastado_Tipo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocGastado_Numero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocGastado_Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocGastado_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocGastado_Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Gastado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Gastado", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Gastado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Serie", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocGastado_Serie", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Tipo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 1, 0, "DocGastado_Tipo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Numero", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 6, 0, "DocGastado_Numero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "DocGastado_Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocGastado_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocGastado_Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.CapaDatos.My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Numero, Terminal, Fecha, Importe, Comentario, Gastado, Fecha_Gastado, DocG"& _ 
                "astado_Serie, DocGastado_Tipo, DocGastado_Numero, DocGastado_Terminal, DocGastado"& _ 
                "_Fecha FROM dbo.ChequesRegalo"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsChequesRegalo.ChequesRegaloDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsChequesRegalo.ChequesRegaloDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsChequesRegalo.ChequesRegaloDataTable = New DsChequesRegalo.ChequesRegaloDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsChequesRegalo.ChequesRegaloDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsChequesRegalo) As Integer
            Return Me.Adapter.Update(dataSet, "ChequesRegalo")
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
        Public Overloads Overridable Function Delete(ByVal Original_Numero As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Comentario As String, ByVal Original_Gastado As Boolean, ByVal Original_Fecha_Gastado As Date, ByVal Original_DocGastado_Serie As String, ByVal Original_DocGastado_Tipo As Decimal, ByVal Original_DocGastado_Numero As Decimal, ByVal Original_DocGastado_Terminal As Decimal, ByVal Original_DocGastado_Fecha As Date) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Fecha,Date)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Importe,Decimal)
            If (Original_Comentario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Comentario,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Gastado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Fecha_Gastado,Date)
            If (Original_DocGastado_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocGastado_Serie")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_DocGastado_Serie,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DocGastado_Tipo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_DocGastado_Numero,Decimal)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_DocGastado_Terminal,Decimal)
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_DocGastado_Fecha,Date)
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
        Public Overloads Overridable Function Insert(ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Comentario As String, ByVal Gastado As Boolean, ByVal Fecha_Gastado As Date, ByVal DocGastado_Serie As String, ByVal DocGastado_Tipo As Decimal, ByVal DocGastado_Numero As Decimal, ByVal DocGastado_Terminal As Decimal, ByVal DocGastado_Fecha As Date) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Fecha,Date)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Importe,Decimal)
            If (Comentario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Comentario,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Gastado,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Fecha_Gastado,Date)
            If (DocGastado_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocGastado_Serie")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DocGastado_Serie,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DocGastado_Tipo,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(DocGastado_Numero,Decimal)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(DocGastado_Terminal,Decimal)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(DocGastado_Fecha,Date)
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
        Public Overloads Overridable Function Update(ByVal Numero As Decimal, ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Comentario As String, ByVal Gastado As Boolean, ByVal Fecha_Gastado As Date, ByVal DocGastado_Serie As String, ByVal DocGastado_Tipo As Decimal, ByVal DocGastado_Numero As Decimal, ByVal DocGastado_Terminal As Decimal, ByVal DocGastado_Fecha As Date, ByVal Original_Numero As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Comentario As String, ByVal Original_Gastado As Boolean, ByVal Original_Fecha_Gastado As Date, ByVal Original_DocGastado_Serie As String, ByVal Original_DocGastado_Tipo As Decimal, ByVal Original_DocGastado_Numero As Decimal, ByVal Original_DocGastado_Terminal As Decimal, ByVal Original_DocGastado_Fecha As Date) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Importe,Decimal)
            If (Comentario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Comentario")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Comentario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Gastado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Fecha_Gastado,Date)
            If (DocGastado_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocGastado_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DocGastado_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DocGastado_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DocGastado_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DocGastado_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DocGastado_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Fecha,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Importe,Decimal)
            If (Original_Comentario Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Comentario")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Comentario,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Gastado,Boolean)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Fecha_Gastado,Date)
            If (Original_DocGastado_Serie Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DocGastado_Serie")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_DocGastado_Serie,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_DocGastado_Tipo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_DocGastado_Numero,Decimal)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_DocGastado_Terminal,Decimal)
            Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_DocGastado_Fecha,Date)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal Comentario As String, ByVal Gastado As Boolean, ByVal Fecha_Gastado As Date, ByVal DocGastado_Serie As String, ByVal DocGastado_Tipo As Decimal, ByVal DocGastado_Numero As Decimal, ByVal DocGastado_Terminal As Decimal, ByVal DocGastado_Fecha As Date, ByVal Original_Numero As Decimal, ByVal Original_Terminal As Decimal, ByVal Original_Fecha As Date, ByVal Original_Importe As Decimal, ByVal Original_Comentario As String, ByVal Original_Gastado As Boolean, ByVal Original_Fecha_Gastado As Date, ByVal Original_DocGastado_Serie As String, ByVal Original_DocGastado_Tipo As Decimal, ByVal Original_DocGastado_Numero As Decimal, ByVal Original_DocGastado_Terminal As Decimal, ByVal Original_DocGastado_Fecha As Date) As Integer
            Return Me.Update(Original_Numero, Terminal, Fecha, Importe, Comentario, Gastado, Fecha_Gastado, DocGastado_Serie, DocGastado_Tipo, DocGastado_Numero, DocGastado_Terminal, DocGastado_Fecha, Original_Numero, Original_Terminal, Original_Fecha, Original_Importe, Original_Comentario, Original_Gastado, Original_Fecha_Gastado, Original_DocGastado_Serie, Original_DocGastado_Tipo, Original_DocGastado_Numero, Original_DocGastado_Terminal, Original_DocGastado_Fecha)
        End Function
    End Class
    
End Namespace
