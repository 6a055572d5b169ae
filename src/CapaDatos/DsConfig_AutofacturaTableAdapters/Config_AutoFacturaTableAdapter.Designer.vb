Namespace DsConfig_AutofacturaTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_AutoFacturaTableAdapter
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
            tableMapping.DataSetTable = "Config_AutoFactura"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Logo_Establecimiento", "Logo_Establecimiento")
            tableMapping.ColumnMappings.Add("Nombre_Establecimiento", "Nombre_Establecimiento")
            tableMapping.ColumnMappings.Add("Codigo_Config_Email", "Codigo_Config_Email")
            tableMapping.ColumnMappings.Add("Nif_Empresa", "Nif_Empresa")
            tableMapping.ColumnMappings.Add("NumeroOrden", "NumeroOrden")
            tableMapping.ColumnMappings.Add("Identificador", "Identificador")
            tableMapping.ColumnMappings.Add("Intervalo_ConsultaWeb", "Intervalo_ConsultaWeb")
            tableMapping.ColumnMappings.Add("Literal1", "Literal1")
            tableMapping.ColumnMappings.Add("Literal2", "Literal2")
            tableMapping.ColumnMappings.Add("Terminal_Escucha", "Terminal_Escucha")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Config_AutoFactura] WHERE (([Codigo] = @Original_Codigo) AND ([Logo"& _ 
                "_Establecimiento] = @Original_Logo_Establecimiento) AND ([Nombre_Establecimiento"& _ 
                "] = @Original_Nombre_Establecimiento) AND ([Codigo_Config_Email] = @Original_Cod"& _ 
                "igo_Config_Email) AND ([Nif_Empresa] = @Original_Nif_Empresa) AND ([NumeroOrden]"& _ 
                " = @Original_NumeroOrden) AND ([Identificador] = @Original_Identificador) AND (["& _ 
                "Intervalo_ConsultaWeb] = @Original_Intervalo_ConsultaWeb) AND ([Literal1] = @Ori"& _ 
                "ginal_Literal1) AND ([Literal2] = @Original_Literal2) AND ([Terminal_Escucha] = @"& _ 
                "Original_Terminal_Escucha))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Logo_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Logo_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Config_Email", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Config_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Empresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroOrden", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroOrden", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Intervalo_ConsultaWeb", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Intervalo_ConsultaWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Literal1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Literal1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Literal2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Literal2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Escucha", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Escucha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Config_AutoFactura] ([Codigo], [Logo_Establecimiento], [Nombre_Esta"& _ 
                "blecimiento], [Codigo_Config_Email], [Nif_Empresa], [NumeroOrden], [Identificador"& _ 
                "], [Intervalo_ConsultaWeb], [Literal1], [Literal2], [Terminal_Escucha]) VALUES ("& _ 
                "@Codigo, @Logo_Establecimiento, @Nombre_Establecimiento, @Codigo_Config_Email, @"& _ 
                "Nif_Empresa, @NumeroOrden, @Identificador, @Intervalo_ConsultaWeb, @Literal1, @L"& _ 
                "iteral2, @Terminal_Escucha);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Logo_Establecimiento, Nombre_Establecimient"& _ 
                "o, Codigo_Config_Email, Nif_Empresa, NumeroOrden, Identificador, Intervalo_Consu"& _ 
                "ltaWeb, Literal1, Literal2, Terminal_Escucha FROM Config_AutoFactura WHERE (Codig"& _ 
                "o = @Codigo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Logo_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Logo_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Config_Email", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Config_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Empresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroOrden", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroOrden", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Intervalo_ConsultaWeb", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Intervalo_ConsultaWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Literal1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Literal1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Literal2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Literal2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Escucha", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Escucha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Config_AutoFactura] SET [Codigo] = @Codigo, [Logo_Establecimiento] = @Log"& _ 
                "o_Establecimiento, [Nombre_Establecimiento] = @Nombre_Establecimiento, [Codigo_C"& _ 
                "onfig_Email] = @Codigo_Config_Email, [Nif_Empresa] = @Nif_Empresa, [NumeroOrden]"& _ 
                " = @NumeroOrden, [Identificador] = @Identificador, [Intervalo_ConsultaWeb] = @Int"& _ 
                "ervalo_ConsultaWeb, [Literal1] = @Literal1, [Literal2] = @Literal2, [Terminal_Esc"& _ 
                "ucha] = @Terminal_Escucha WHERE (([Codigo] = @Original_Codigo) AND ([Logo_Estable"& _ 
                "cimiento] = @Original_Logo_Establecimiento) AND ([Nombre_Establecimiento] = @Orig"& _ 
                "inal_Nombre_Establecimiento) AND ([Codigo_Config_Email] = @Original_Codigo_Config"& _ 
                "_Email) AND ([Nif_Empresa] = @Original_Nif_Empresa) AND ([NumeroOrden] = @Origin"& _ 
                "al_NumeroOrden) AND ([Identificador] = @Original_Identificador) AND ([Intervalo_C"& _ 
                "onsultaWeb] = @Original_Intervalo_ConsultaWeb) AND ([Literal1] = @Original_Litera"& _ 
                "l1) AND ([Literal2] = @Original_Literal2) AND ([Terminal_Escucha] = @Original_Ter"& _ 
                "minal_Escucha));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Codigo, Logo_Establecimiento, N"& _ 
                "ombre_Establecimiento, Codigo_Config_Email, Nif_Empresa, NumeroOrden, Identificad"& _ 
                "or, Intervalo_ConsultaWeb, Literal1, Literal2, Terminal_Escucha FROM Config_AutoF"& _ 
                "actura WHERE (Codigo = @Codigo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Logo_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Logo_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Config_Email", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Config_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Empresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumeroOrden", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroOrden", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Intervalo_ConsultaWeb", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Intervalo_ConsultaWeb", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Literal1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Literal1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Literal2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Literal2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Escucha", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Escucha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Logo_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Logo_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Establecimiento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Establecimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Config_Email", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 6, 0, "Codigo_Config_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif_Empresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumeroOrden", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 2, 0, "NumeroOrden", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Identificador", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Identificador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Intervalo_ConsultaWeb", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 3, 0, "Intervalo_ConsultaWeb", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Literal1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Literal1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Literal2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Literal2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Escucha", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal_Escucha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Logo_Establecimiento, Nombre_Establecimiento, Codigo_C"& _ 
                "onfig_Email, Nif_Empresa, NumeroOrden, Identificador, Intervalo_ConsultaWeb, Lit"& _ 
                "eral1, Literal2, Terminal_Escucha"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Config_"& _ 
                "AutoFactura"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfig_Autofactura.Config_AutoFacturaDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfig_Autofactura.Config_AutoFacturaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfig_Autofactura.Config_AutoFacturaDataTable = New DsConfig_Autofactura.Config_AutoFacturaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfig_Autofactura.Config_AutoFacturaDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfig_Autofactura) As Integer
            Return Me.Adapter.Update(dataSet, "Config_AutoFactura")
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
        Public Overloads Overridable Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Logo_Establecimiento As String, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Codigo_Config_Email As Decimal, ByVal Original_Nif_Empresa As String, ByVal Original_NumeroOrden As Decimal, ByVal Original_Identificador As String, ByVal Original_Intervalo_ConsultaWeb As Decimal, ByVal Original_Literal1 As String, ByVal Original_Literal2 As String, ByVal Original_Terminal_Escucha As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Logo_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Logo_Establecimiento")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Logo_Establecimiento,String)
            End If
            If (Original_Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establecimiento")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Nombre_Establecimiento,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Codigo_Config_Email,Decimal)
            If (Original_Nif_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif_Empresa")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Nif_Empresa,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_NumeroOrden,Decimal)
            If (Original_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Identificador")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Identificador,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Intervalo_ConsultaWeb,Decimal)
            If (Original_Literal1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Literal1")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Literal1,String)
            End If
            If (Original_Literal2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Literal2")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Literal2,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Terminal_Escucha,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Codigo As Decimal, ByVal Logo_Establecimiento As String, ByVal Nombre_Establecimiento As String, ByVal Codigo_Config_Email As Decimal, ByVal Nif_Empresa As String, ByVal NumeroOrden As Decimal, ByVal Identificador As String, ByVal Intervalo_ConsultaWeb As Decimal, ByVal Literal1 As String, ByVal Literal2 As String, ByVal Terminal_Escucha As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Logo_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Logo_Establecimiento")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Logo_Establecimiento,String)
            End If
            If (Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establecimiento")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Nombre_Establecimiento,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Codigo_Config_Email,Decimal)
            If (Nif_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif_Empresa")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Nif_Empresa,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(NumeroOrden,Decimal)
            If (Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Identificador")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Identificador,String)
            End If
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(Intervalo_ConsultaWeb,Decimal)
            If (Literal1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Literal1")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Literal1,String)
            End If
            If (Literal2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Literal2")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Literal2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(Terminal_Escucha,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Codigo As Decimal, ByVal Logo_Establecimiento As String, ByVal Nombre_Establecimiento As String, ByVal Codigo_Config_Email As Decimal, ByVal Nif_Empresa As String, ByVal NumeroOrden As Decimal, ByVal Identificador As String, ByVal Intervalo_ConsultaWeb As Decimal, ByVal Literal1 As String, ByVal Literal2 As String, ByVal Terminal_Escucha As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Logo_Establecimiento As String, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Codigo_Config_Email As Decimal, ByVal Original_Nif_Empresa As String, ByVal Original_NumeroOrden As Decimal, ByVal Original_Identificador As String, ByVal Original_Intervalo_ConsultaWeb As Decimal, ByVal Original_Literal1 As String, ByVal Original_Literal2 As String, ByVal Original_Terminal_Escucha As Decimal) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Logo_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Logo_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Logo_Establecimiento,String)
            End If
            If (Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Nombre_Establecimiento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Codigo_Config_Email,Decimal)
            If (Nif_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif_Empresa")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Nif_Empresa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(NumeroOrden,Decimal)
            If (Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Identificador")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Identificador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Intervalo_ConsultaWeb,Decimal)
            If (Literal1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Literal1")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Literal1,String)
            End If
            If (Literal2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Literal2")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Literal2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Terminal_Escucha,Decimal)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Codigo,Decimal)
            If (Original_Logo_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Logo_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_Logo_Establecimiento,String)
            End If
            If (Original_Nombre_Establecimiento Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Establecimiento")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Nombre_Establecimiento,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Codigo_Config_Email,Decimal)
            If (Original_Nif_Empresa Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif_Empresa")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Nif_Empresa,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_NumeroOrden,Decimal)
            If (Original_Identificador Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Identificador")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Identificador,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_Intervalo_ConsultaWeb,Decimal)
            If (Original_Literal1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Literal1")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Literal1,String)
            End If
            If (Original_Literal2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Literal2")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Literal2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Terminal_Escucha,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Logo_Establecimiento As String, ByVal Nombre_Establecimiento As String, ByVal Codigo_Config_Email As Decimal, ByVal Nif_Empresa As String, ByVal NumeroOrden As Decimal, ByVal Identificador As String, ByVal Intervalo_ConsultaWeb As Decimal, ByVal Literal1 As String, ByVal Literal2 As String, ByVal Terminal_Escucha As Decimal, ByVal Original_Codigo As Decimal, ByVal Original_Logo_Establecimiento As String, ByVal Original_Nombre_Establecimiento As String, ByVal Original_Codigo_Config_Email As Decimal, ByVal Original_Nif_Empresa As String, ByVal Original_NumeroOrden As Decimal, ByVal Original_Identificador As String, ByVal Original_Intervalo_ConsultaWeb As Decimal, ByVal Original_Literal1 As String, ByVal Original_Literal2 As String, ByVal Original_Terminal_Escucha As Decimal) As Integer
            Return Me.Update(Original_Codigo, Logo_Establecimiento, Nombre_Establecimiento, Codigo_Config_Email, Nif_Empresa, NumeroOrden, Identificador, Intervalo_ConsultaWeb, Literal1, Literal2, Terminal_Escucha, Original_Codigo, Original_Logo_Establecimiento, Original_Nombre_Establecimiento, Original_Codigo_Config_Email, Original_Nif_Empresa, Original_NumeroOrden, Original_Identificador, Original_Intervalo_ConsultaWeb, Original_Literal1, Original_Literal2, Original_Terminal_Escucha)
        End Function
    End Class
    
End Namespace
