Namespace DsArticulosIdiomasTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Articulos_Idiomas_LineasTableAdapter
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
            tableMapping.DataSetTable = "Articulos_Idiomas_Lineas"
            tableMapping.ColumnMappings.Add("Articulo", "Articulo")
            tableMapping.ColumnMappings.Add("Linea", "Linea")
            tableMapping.ColumnMappings.Add("Codigo_Idioma", "Codigo_Idioma")
            tableMapping.ColumnMappings.Add("Descripcion_General", "Descripcion_General")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_1", "Descripcion_Proporcion_1")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_2", "Descripcion_Proporcion_2")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_3", "Descripcion_Proporcion_3")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_4", "Descripcion_Proporcion_4")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_5", "Descripcion_Proporcion_5")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_6", "Descripcion_Proporcion_6")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_7", "Descripcion_Proporcion_7")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_8", "Descripcion_Proporcion_8")
            tableMapping.ColumnMappings.Add("Descripcion_Proporcion_9", "Descripcion_Proporcion_9")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin1_Vending", "Desc_Grafico_Lin1_Vending")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin2_Vending", "Desc_Grafico_Lin2_Vending")
            tableMapping.ColumnMappings.Add("Desc_Grafico_Lin3_Vending", "Desc_Grafico_Lin3_Vending")
            tableMapping.ColumnMappings.Add("Descripcion_Ampliada", "Descripcion_Ampliada")
            tableMapping.ColumnMappings.Add("Descripcion_AmpliadaDos", "Descripcion_AmpliadaDos")
            tableMapping.ColumnMappings.Add("Descripcion_Adicional", "Descripcion_Adicional")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Articulos_Idiomas_Lineas] WHERE (([Articulo] = @Original_Articulo) "& _ 
                "AND ([Linea] = @Original_Linea) AND ([Codigo_Idioma] = @Original_Codigo_Idioma)"& _ 
                " AND ([Descripcion_General] = @Original_Descripcion_General) AND ([Descripcion_P"& _ 
                "roporcion_1] = @Original_Descripcion_Proporcion_1) AND ([Descripcion_Proporcion_"& _ 
                "2] = @Original_Descripcion_Proporcion_2) AND ([Descripcion_Proporcion_3] = @Orig"& _ 
                "inal_Descripcion_Proporcion_3) AND ([Descripcion_Proporcion_4] = @Original_Descr"& _ 
                "ipcion_Proporcion_4) AND ([Descripcion_Proporcion_5] = @Original_Descripcion_Pro"& _ 
                "porcion_5) AND ([Descripcion_Proporcion_6] = @Original_Descripcion_Proporcion_6) "& _ 
                "AND ([Descripcion_Proporcion_7] = @Original_Descripcion_Proporcion_7) AND ([Desc"& _ 
                "ripcion_Proporcion_8] = @Original_Descripcion_Proporcion_8) AND ([Descripcion_Pr"& _ 
                "oporcion_9] = @Original_Descripcion_Proporcion_9) AND ([Desc_Grafico_Lin1_Vendin"& _ 
                "g] = @Original_Desc_Grafico_Lin1_Vending) AND ([Desc_Grafico_Lin2_Vending] = @Or"& _ 
                "iginal_Desc_Grafico_Lin2_Vending) AND ([Desc_Grafico_Lin3_Vending] = @Original_D"& _ 
                "esc_Grafico_Lin3_Vending) AND ([Descripcion_Ampliada] = @Original_Descripcion_Am"& _ 
                "pliada) AND ([Descripcion_AmpliadaDos] = @Original_Descripcion_AmpliadaDos) AND "& _ 
                "([Descripcion_Adicional] = @Original_Descripcion_Adicional))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Idioma", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Idioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_General", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_AmpliadaDos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_AmpliadaDos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Adicional", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Adicional", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Articulos_Idiomas_Lineas] ([Articulo], [Linea], [Codigo_Idioma], [De"& _ 
                "scripcion_General], [Descripcion_Proporcion_1], [Descripcion_Proporcion_2], [De"& _ 
                "scripcion_Proporcion_3], [Descripcion_Proporcion_4], [Descripcion_Proporcion_5],"& _ 
                " [Descripcion_Proporcion_6], [Descripcion_Proporcion_7], [Descripcion_Proporcion"& _ 
                "_8], [Descripcion_Proporcion_9], [Desc_Grafico_Lin1_Vending], [Desc_Grafico_Lin2"& _ 
                "_Vending], [Desc_Grafico_Lin3_Vending], [Descripcion_Ampliada], [Descripcion_Amp"& _ 
                "liadaDos], [Descripcion_Adicional]) VALUES (@Articulo, @Linea, @Codigo_Idioma, @"& _ 
                "Descripcion_General, @Descripcion_Proporcion_1, @Descripcion_Proporcion_2, @Desc"& _ 
                "ripcion_Proporcion_3, @Descripcion_Proporcion_4, @Descripcion_Proporcion_5, @Des"& _ 
                "cripcion_Proporcion_6, @Descripcion_Proporcion_7, @Descripcion_Proporcion_8, @De"& _ 
                "scripcion_Proporcion_9, @Desc_Grafico_Lin1_Vending, @Desc_Grafico_Lin2_Vending, "& _ 
                "@Desc_Grafico_Lin3_Vending, @Descripcion_Ampliada, @Descripcion_AmpliadaDos, @Des"& _ 
                "cripcion_Adicional);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, Linea, Codigo_Idioma, Descripcion_General, "& _ 
                "Descripcion_Proporcion_1, Descripcion_Proporcion_2, Descripcion_Proporcion_3, De"& _ 
                "scripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Desc"& _ 
                "ripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, Desc_G"& _ 
                "rafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Descri"& _ 
                "pcion_Ampliada, Descripcion_AmpliadaDos, Descripcion_Adicional FROM Articulos_Id"& _ 
                "iomas_Lineas WHERE (Articulo = @Articulo) AND (Linea = @Linea)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Idioma", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Idioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_General", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_AmpliadaDos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_AmpliadaDos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Adicional", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Adicional", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Articulos_Idiomas_Lineas] SET [Articulo] = @Articulo, [Linea] = @Linea, ["& _ 
                "Codigo_Idioma] = @Codigo_Idioma, [Descripcion_General] = @Descripcion_General, ["& _ 
                "Descripcion_Proporcion_1] = @Descripcion_Proporcion_1, [Descripcion_Proporcion_2"& _ 
                "] = @Descripcion_Proporcion_2, [Descripcion_Proporcion_3] = @Descripcion_Proporc"& _ 
                "ion_3, [Descripcion_Proporcion_4] = @Descripcion_Proporcion_4, [Descripcion_Prop"& _ 
                "orcion_5] = @Descripcion_Proporcion_5, [Descripcion_Proporcion_6] = @Descripcion"& _ 
                "_Proporcion_6, [Descripcion_Proporcion_7] = @Descripcion_Proporcion_7, [Descripc"& _ 
                "ion_Proporcion_8] = @Descripcion_Proporcion_8, [Descripcion_Proporcion_9] = @Des"& _ 
                "cripcion_Proporcion_9, [Desc_Grafico_Lin1_Vending] = @Desc_Grafico_Lin1_Vending,"& _ 
                " [Desc_Grafico_Lin2_Vending] = @Desc_Grafico_Lin2_Vending, [Desc_Grafico_Lin3_Ven"& _ 
                "ding] = @Desc_Grafico_Lin3_Vending, [Descripcion_Ampliada] = @Descripcion_Ampli"& _ 
                "ada, [Descripcion_AmpliadaDos] = @Descripcion_AmpliadaDos, [Descripcion_Adiciona"& _ 
                "l] = @Descripcion_Adicional WHERE (([Articulo] = @Original_Articulo) AND ([Linea]"& _ 
                " = @Original_Linea) AND ([Codigo_Idioma] = @Original_Codigo_Idioma) AND ([Descri"& _ 
                "pcion_General] = @Original_Descripcion_General) AND ([Descripcion_Proporcion_1] ="& _ 
                " @Original_Descripcion_Proporcion_1) AND ([Descripcion_Proporcion_2] = @Original"& _ 
                "_Descripcion_Proporcion_2) AND ([Descripcion_Proporcion_3] = @Original_Descripci"& _ 
                "on_Proporcion_3) AND ([Descripcion_Proporcion_4] = @Original_Descripcion_Proporc"& _ 
                "ion_4) AND ([Descripcion_Proporcion_5] = @Original_Descripcion_Proporcion_5) AND "& _ 
                "([Descripcion_Proporcion_6] = @Original_Descripcion_Proporcion_6) AND ([Descripc"& _ 
                "ion_Proporcion_7] = @Original_Descripcion_Proporcion_7) AND ([Descripcion_Propor"& _ 
                "cion_8] = @Original_Descripcion_Proporcion_8) AND ([Descripcion_Proporcion_9] = @"& _ 
                "Original_Descripcion_Proporcion_9) AND ([Desc_Grafico_Lin1_Vending] = @Original_D"& _ 
                "esc_Grafico_Lin1_Vending) AND ([Desc_Grafico_Lin2_Vending] = @Original_Desc_Graf"& _ 
                "ico_Lin2_Vending) AND ([Desc_Grafico_Lin3_Vending] = @Original_Desc_Grafico_Lin3"& _ 
                "_Vending) AND ([Descripcion_Ampliada] = @Original_Descripcion_Ampliada) AND ([De"& _ 
                "scripcion_AmpliadaDos] = @Original_Descripcion_AmpliadaDos) AND ([Descripcion_Ad"& _ 
                "icional] = @Original_Descripcion_Adicional));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Articulo, Lin"& _ 
                "ea, Codigo_Idioma, Descripcion_General, Descripcion_Proporcion_1, Descripcion_Pr"& _ 
                "oporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Prop"& _ 
                "orcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Propor"& _ 
                "cion_8, Descripcion_Proporcion_9, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_V"& _ 
                "ending, Desc_Grafico_Lin3_Vending, Descripcion_Ampliada, Descripcion_AmpliadaDos"& _ 
                ", Descripcion_Adicional FROM Articulos_Idiomas_Lineas WHERE (Articulo = @Articulo"& _ 
                ") AND (Linea = @Linea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Idioma", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Idioma", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_General", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_General", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Proporcion_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Ampliada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_AmpliadaDos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_AmpliadaDos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion_Adicional", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Adicional", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Articulo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 13, 0, "Articulo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Linea", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Idioma", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Codigo_Idioma", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_General", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_General", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_6", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_7", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_8", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Proporcion_9", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Proporcion_9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin1_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin1_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin2_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin2_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desc_Grafico_Lin3_Vending", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desc_Grafico_Lin3_Vending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Ampliada", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Ampliada", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_AmpliadaDos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_AmpliadaDos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion_Adicional", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion_Adicional", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Articulo, Linea, Codigo_Idioma, Descripcion_General, Descripcion_P"& _ 
                "roporcion_1, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Pro"& _ 
                "porcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, De"& _ 
                "sc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, D"& _ 
                "escripcion_Ampliada, Descripcion_AmpliadaDos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Descripcion_Adicional"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Articulos_Idiomas_Lineas"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsArticulosIdiomas.Articulos_Idiomas_LineasDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsArticulosIdiomas.Articulos_Idiomas_LineasDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsArticulosIdiomas.Articulos_Idiomas_LineasDataTable = New DsArticulosIdiomas.Articulos_Idiomas_LineasDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsArticulosIdiomas.Articulos_Idiomas_LineasDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsArticulosIdiomas) As Integer
            Return Me.Adapter.Update(dataSet, "Articulos_Idiomas_Lineas")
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
        Public Overloads Overridable Function Delete(ByVal Original_Articulo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Idioma As Decimal, ByVal Original_Descripcion_General As String, ByVal Original_Descripcion_Proporcion_1 As String, ByVal Original_Descripcion_Proporcion_2 As String, ByVal Original_Descripcion_Proporcion_3 As String, ByVal Original_Descripcion_Proporcion_4 As String, ByVal Original_Descripcion_Proporcion_5 As String, ByVal Original_Descripcion_Proporcion_6 As String, ByVal Original_Descripcion_Proporcion_7 As String, ByVal Original_Descripcion_Proporcion_8 As String, ByVal Original_Descripcion_Proporcion_9 As String, ByVal Original_Desc_Grafico_Lin1_Vending As String, ByVal Original_Desc_Grafico_Lin2_Vending As String, ByVal Original_Desc_Grafico_Lin3_Vending As String, ByVal Original_Descripcion_Ampliada As String, ByVal Original_Descripcion_AmpliadaDos As String, ByVal Original_Descripcion_Adicional As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Articulo,Decimal)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Linea,Decimal)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Codigo_Idioma,Decimal)
            If (Original_Descripcion_General Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_General")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Descripcion_General,String)
            End If
            If (Original_Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_1")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Descripcion_Proporcion_1,String)
            End If
            If (Original_Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_2")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Descripcion_Proporcion_2,String)
            End If
            If (Original_Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_3")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Descripcion_Proporcion_3,String)
            End If
            If (Original_Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_4")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Descripcion_Proporcion_4,String)
            End If
            If (Original_Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_5")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Descripcion_Proporcion_5,String)
            End If
            If (Original_Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_6")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Descripcion_Proporcion_6,String)
            End If
            If (Original_Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_7")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Descripcion_Proporcion_7,String)
            End If
            If (Original_Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_8")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Descripcion_Proporcion_8,String)
            End If
            If (Original_Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_9")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Descripcion_Proporcion_9,String)
            End If
            If (Original_Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Desc_Grafico_Lin1_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Desc_Grafico_Lin2_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Desc_Grafico_Lin3_Vending,String)
            End If
            If (Original_Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada")
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Descripcion_Ampliada,String)
            End If
            If (Original_Descripcion_AmpliadaDos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_AmpliadaDos")
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Descripcion_AmpliadaDos,String)
            End If
            If (Original_Descripcion_Adicional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Adicional")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Descripcion_Adicional,String)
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
        Public Overloads Overridable Function Insert(ByVal Articulo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal, ByVal Descripcion_General As String, ByVal Descripcion_Proporcion_1 As String, ByVal Descripcion_Proporcion_2 As String, ByVal Descripcion_Proporcion_3 As String, ByVal Descripcion_Proporcion_4 As String, ByVal Descripcion_Proporcion_5 As String, ByVal Descripcion_Proporcion_6 As String, ByVal Descripcion_Proporcion_7 As String, ByVal Descripcion_Proporcion_8 As String, ByVal Descripcion_Proporcion_9 As String, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Descripcion_Ampliada As String, ByVal Descripcion_AmpliadaDos As String, ByVal Descripcion_Adicional As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Articulo,Decimal)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(Codigo_Idioma,Decimal)
            If (Descripcion_General Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_General")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Descripcion_General,String)
            End If
            If (Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_1")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Descripcion_Proporcion_1,String)
            End If
            If (Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_2")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Descripcion_Proporcion_2,String)
            End If
            If (Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_3")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Descripcion_Proporcion_3,String)
            End If
            If (Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_4")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Descripcion_Proporcion_4,String)
            End If
            If (Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_5")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Descripcion_Proporcion_5,String)
            End If
            If (Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_6")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Descripcion_Proporcion_6,String)
            End If
            If (Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_7")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Descripcion_Proporcion_7,String)
            End If
            If (Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_8")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Descripcion_Proporcion_8,String)
            End If
            If (Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_9")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Descripcion_Proporcion_9,String)
            End If
            If (Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(Desc_Grafico_Lin1_Vending,String)
            End If
            If (Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(Desc_Grafico_Lin2_Vending,String)
            End If
            If (Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(Desc_Grafico_Lin3_Vending,String)
            End If
            If (Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(Descripcion_Ampliada,String)
            End If
            If (Descripcion_AmpliadaDos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_AmpliadaDos")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Descripcion_AmpliadaDos,String)
            End If
            If (Descripcion_Adicional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Adicional")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(Descripcion_Adicional,String)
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
        Public Overloads Overridable Function Update(ByVal Articulo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Idioma As Decimal, ByVal Descripcion_General As String, ByVal Descripcion_Proporcion_1 As String, ByVal Descripcion_Proporcion_2 As String, ByVal Descripcion_Proporcion_3 As String, ByVal Descripcion_Proporcion_4 As String, ByVal Descripcion_Proporcion_5 As String, ByVal Descripcion_Proporcion_6 As String, ByVal Descripcion_Proporcion_7 As String, ByVal Descripcion_Proporcion_8 As String, ByVal Descripcion_Proporcion_9 As String, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Descripcion_Ampliada As String, ByVal Descripcion_AmpliadaDos As String, ByVal Descripcion_Adicional As String, ByVal Original_Articulo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Idioma As Decimal, ByVal Original_Descripcion_General As String, ByVal Original_Descripcion_Proporcion_1 As String, ByVal Original_Descripcion_Proporcion_2 As String, ByVal Original_Descripcion_Proporcion_3 As String, ByVal Original_Descripcion_Proporcion_4 As String, ByVal Original_Descripcion_Proporcion_5 As String, ByVal Original_Descripcion_Proporcion_6 As String, ByVal Original_Descripcion_Proporcion_7 As String, ByVal Original_Descripcion_Proporcion_8 As String, ByVal Original_Descripcion_Proporcion_9 As String, ByVal Original_Desc_Grafico_Lin1_Vending As String, ByVal Original_Desc_Grafico_Lin2_Vending As String, ByVal Original_Desc_Grafico_Lin3_Vending As String, ByVal Original_Descripcion_Ampliada As String, ByVal Original_Descripcion_AmpliadaDos As String, ByVal Original_Descripcion_Adicional As String) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Codigo_Idioma,Decimal)
            If (Descripcion_General Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_General")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Descripcion_General,String)
            End If
            If (Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Descripcion_Proporcion_1,String)
            End If
            If (Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Descripcion_Proporcion_2,String)
            End If
            If (Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Descripcion_Proporcion_3,String)
            End If
            If (Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Descripcion_Proporcion_4,String)
            End If
            If (Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Descripcion_Proporcion_5,String)
            End If
            If (Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Descripcion_Proporcion_6,String)
            End If
            If (Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_7")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Descripcion_Proporcion_7,String)
            End If
            If (Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_8")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Descripcion_Proporcion_8,String)
            End If
            If (Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Proporcion_9")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Descripcion_Proporcion_9,String)
            End If
            If (Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Desc_Grafico_Lin1_Vending,String)
            End If
            If (Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Desc_Grafico_Lin2_Vending,String)
            End If
            If (Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Desc_Grafico_Lin3_Vending,String)
            End If
            If (Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Ampliada")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Descripcion_Ampliada,String)
            End If
            If (Descripcion_AmpliadaDos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_AmpliadaDos")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Descripcion_AmpliadaDos,String)
            End If
            If (Descripcion_Adicional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Descripcion_Adicional")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Descripcion_Adicional,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Articulo,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Linea,Decimal)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Codigo_Idioma,Decimal)
            If (Original_Descripcion_General Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_General")
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_Descripcion_General,String)
            End If
            If (Original_Descripcion_Proporcion_1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_1")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Descripcion_Proporcion_1,String)
            End If
            If (Original_Descripcion_Proporcion_2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_2")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_Descripcion_Proporcion_2,String)
            End If
            If (Original_Descripcion_Proporcion_3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_3")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Descripcion_Proporcion_3,String)
            End If
            If (Original_Descripcion_Proporcion_4 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_4")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Descripcion_Proporcion_4,String)
            End If
            If (Original_Descripcion_Proporcion_5 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_5")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Descripcion_Proporcion_5,String)
            End If
            If (Original_Descripcion_Proporcion_6 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_6")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Descripcion_Proporcion_6,String)
            End If
            If (Original_Descripcion_Proporcion_7 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_7")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Descripcion_Proporcion_7,String)
            End If
            If (Original_Descripcion_Proporcion_8 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_8")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_Descripcion_Proporcion_8,String)
            End If
            If (Original_Descripcion_Proporcion_9 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Proporcion_9")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Descripcion_Proporcion_9,String)
            End If
            If (Original_Desc_Grafico_Lin1_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin1_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Desc_Grafico_Lin1_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin2_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin2_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Desc_Grafico_Lin2_Vending,String)
            End If
            If (Original_Desc_Grafico_Lin3_Vending Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Desc_Grafico_Lin3_Vending")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Desc_Grafico_Lin3_Vending,String)
            End If
            If (Original_Descripcion_Ampliada Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Ampliada")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Descripcion_Ampliada,String)
            End If
            If (Original_Descripcion_AmpliadaDos Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_AmpliadaDos")
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Descripcion_AmpliadaDos,String)
            End If
            If (Original_Descripcion_Adicional Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Descripcion_Adicional")
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Descripcion_Adicional,String)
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
        Public Overloads Overridable Function Update(ByVal Codigo_Idioma As Decimal, ByVal Descripcion_General As String, ByVal Descripcion_Proporcion_1 As String, ByVal Descripcion_Proporcion_2 As String, ByVal Descripcion_Proporcion_3 As String, ByVal Descripcion_Proporcion_4 As String, ByVal Descripcion_Proporcion_5 As String, ByVal Descripcion_Proporcion_6 As String, ByVal Descripcion_Proporcion_7 As String, ByVal Descripcion_Proporcion_8 As String, ByVal Descripcion_Proporcion_9 As String, ByVal Desc_Grafico_Lin1_Vending As String, ByVal Desc_Grafico_Lin2_Vending As String, ByVal Desc_Grafico_Lin3_Vending As String, ByVal Descripcion_Ampliada As String, ByVal Descripcion_AmpliadaDos As String, ByVal Descripcion_Adicional As String, ByVal Original_Articulo As Decimal, ByVal Original_Linea As Decimal, ByVal Original_Codigo_Idioma As Decimal, ByVal Original_Descripcion_General As String, ByVal Original_Descripcion_Proporcion_1 As String, ByVal Original_Descripcion_Proporcion_2 As String, ByVal Original_Descripcion_Proporcion_3 As String, ByVal Original_Descripcion_Proporcion_4 As String, ByVal Original_Descripcion_Proporcion_5 As String, ByVal Original_Descripcion_Proporcion_6 As String, ByVal Original_Descripcion_Proporcion_7 As String, ByVal Original_Descripcion_Proporcion_8 As String, ByVal Original_Descripcion_Proporcion_9 As String, ByVal Original_Desc_Grafico_Lin1_Vending As String, ByVal Original_Desc_Grafico_Lin2_Vending As String, ByVal Original_Desc_Grafico_Lin3_Vending As String, ByVal Original_Descripcion_Ampliada As String, ByVal Original_Descripcion_AmpliadaDos As String, ByVal Original_Descripcion_Adicional As String) As Integer
            Return Me.Update(Original_Articulo, Original_Linea, Codigo_Idioma, Descripcion_General, Descripcion_Proporcion_1, Descripcion_Proporcion_2, Descripcion_Proporcion_3, Descripcion_Proporcion_4, Descripcion_Proporcion_5, Descripcion_Proporcion_6, Descripcion_Proporcion_7, Descripcion_Proporcion_8, Descripcion_Proporcion_9, Desc_Grafico_Lin1_Vending, Desc_Grafico_Lin2_Vending, Desc_Grafico_Lin3_Vending, Descripcion_Ampliada, Descripcion_AmpliadaDos, Descripcion_Adicional, Original_Articulo, Original_Linea, Original_Codigo_Idioma, Original_Descripcion_General, Original_Descripcion_Proporcion_1, Original_Descripcion_Proporcion_2, Original_Descripcion_Proporcion_3, Original_Descripcion_Proporcion_4, Original_Descripcion_Proporcion_5, Original_Descripcion_Proporcion_6, Original_Descripcion_Proporcion_7, Original_Descripcion_Proporcion_8, Original_Descripcion_Proporcion_9, Original_Desc_Grafico_Lin1_Vending, Original_Desc_Grafico_Lin2_Vending, Original_Desc_Grafico_Lin3_Vending, Original_Descripcion_Ampliada, Original_Descripcion_AmpliadaDos, Original_Descripcion_Adicional)
        End Function
    End Class
    
End Namespace
