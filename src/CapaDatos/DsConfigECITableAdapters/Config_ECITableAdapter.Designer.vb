Namespace DsConfigECITableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Config_ECITableAdapter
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
            tableMapping.DataSetTable = "Config_ECI"
            tableMapping.ColumnMappings.Add("Terminal", "Terminal")
            tableMapping.ColumnMappings.Add("ClientId", "ClientId")
            tableMapping.ColumnMappings.Add("SecretId", "SecretId")
            tableMapping.ColumnMappings.Add("CodOperadorExterno", "CodOperadorExterno")
            tableMapping.ColumnMappings.Add("ExternalId", "ExternalId")
            tableMapping.ColumnMappings.Add("ActivarLog", "ActivarLog")
            tableMapping.ColumnMappings.Add("URLAuth", "URLAuth")
            tableMapping.ColumnMappings.Add("URLOrders", "URLOrders")
            tableMapping.ColumnMappings.Add("SegundosCancelar", "SegundosCancelar")
            tableMapping.ColumnMappings.Add("ProcesoSincrono", "ProcesoSincrono")
            tableMapping.ColumnMappings.Add("ModoPruebas", "ModoPruebas")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Config_ECI] WHERE (([Terminal] = @Original_Terminal) AND ([Cli"& _ 
                "entId] = @Original_ClientId) AND ([SecretId] = @Original_SecretId) AND ([CodOper"& _ 
                "adorExterno] = @Original_CodOperadorExterno) AND ([ExternalId] = @Original_Exter"& _ 
                "nalId) AND ([ActivarLog] = @Original_ActivarLog) AND ([URLAuth] = @Original_URLA"& _ 
                "uth) AND ([URLOrders] = @Original_URLOrders) AND ([SegundosCancelar] = @Original"& _ 
                "_SegundosCancelar) AND ([ProcesoSincrono] = @Original_ProcesoSincrono) AND ([Mod"& _ 
                "oPruebas] = @Original_ModoPruebas))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClientId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SecretId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecretId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodOperadorExterno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodOperadorExterno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExternalId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_URLAuth", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "URLAuth", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_URLOrders", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "URLOrders", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SegundosCancelar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SegundosCancelar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProcesoSincrono", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcesoSincrono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Config_ECI] ([Terminal], [ClientId], [SecretId], [CodOperadorE"& _ 
                "xterno], [ExternalId], [ActivarLog], [URLAuth], [URLOrders], [SegundosCancelar],"& _ 
                " [ProcesoSincrono], [ModoPruebas]) VALUES (@Terminal, @ClientId, @SecretId, @Cod"& _ 
                "OperadorExterno, @ExternalId, @ActivarLog, @URLAuth, @URLOrders, @SegundosCancel"& _ 
                "ar, @ProcesoSincrono, @ModoPruebas);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, ClientId,"& _ 
                " SecretId, CodOperadorExterno, ExternalId, ActivarLog, URLAuth, URLOrders, Segund"& _ 
                "osCancelar, ProcesoSincrono, ModoPruebas FROM Config_ECI WHERE (Terminal = @Term"& _ 
                "inal)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecretId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecretId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodOperadorExterno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodOperadorExterno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExternalId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@URLAuth", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "URLAuth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@URLOrders", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "URLOrders", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SegundosCancelar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SegundosCancelar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProcesoSincrono", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcesoSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Config_ECI] SET [Terminal] = @Terminal, [ClientId] = @ClientId, [Se"& _ 
                "cretId] = @SecretId, [CodOperadorExterno] = @CodOperadorExterno, [ExternalId] = "& _ 
                "@ExternalId, [ActivarLog] = @ActivarLog, [URLAuth] = @URLAuth, [URLOrders] = @URL"& _ 
                "Orders, [SegundosCancelar] = @SegundosCancelar, [ProcesoSincrono] = @ProcesoSinc"& _ 
                "rono, [ModoPruebas] = @ModoPruebas WHERE (([Terminal] = @Original_Terminal) AND ("& _ 
                "[ClientId] = @Original_ClientId) AND ([SecretId] = @Original_SecretId) AND ([Cod"& _ 
                "OperadorExterno] = @Original_CodOperadorExterno) AND ([ExternalId] = @Original_"& _ 
                "ExternalId) AND ([ActivarLog] = @Original_ActivarLog) AND ([URLAuth] = @Original"& _ 
                "_URLAuth) AND ([URLOrders] = @Original_URLOrders) AND ([SegundosCancelar] = @Ori"& _ 
                "ginal_SegundosCancelar) AND ([ProcesoSincrono] = @Original_ProcesoSincrono) AND "& _ 
                "([ModoPruebas] = @Original_ModoPruebas));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Terminal, Clie"& _ 
                "ntId, SecretId, CodOperadorExterno, ExternalId, ActivarLog, URLAuth, URLOrders, "& _ 
                "SegundosCancelar, ProcesoSincrono, ModoPruebas FROM Config_ECI WHERE (Terminal ="& _ 
                " @Terminal)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClientId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SecretId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecretId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodOperadorExterno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodOperadorExterno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExternalId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@URLAuth", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "URLAuth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@URLOrders", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "URLOrders", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SegundosCancelar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SegundosCancelar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProcesoSincrono", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcesoSincrono", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 5, 0, "Terminal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClientId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClientId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SecretId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SecretId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodOperadorExterno", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodOperadorExterno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExternalId", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ActivarLog", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ActivarLog", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_URLAuth", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "URLAuth", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_URLOrders", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "URLOrders", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SegundosCancelar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 3, 0, "SegundosCancelar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProcesoSincrono", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ProcesoSincrono", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ModoPruebas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ModoPruebas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT Terminal, ClientId, SecretId, CodOperadorExterno, ExternalId, ActivarLog, "& _ 
                "URLAuth, URLOrders, SegundosCancelar, ProcesoSincrono, ModoPruebas FROM dbo.Conf"& _ 
                "ig_ECI"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsConfigECI.Config_ECIDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsConfigECI.Config_ECIDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsConfigECI.Config_ECIDataTable = New DsConfigECI.Config_ECIDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsConfigECI.Config_ECIDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsConfigECI) As Integer
            Return Me.Adapter.Update(dataSet, "Config_ECI")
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
        Public Overloads Overridable Function Delete(ByVal Original_Terminal As Decimal, ByVal Original_ClientId As String, ByVal Original_SecretId As String, ByVal Original_CodOperadorExterno As String, ByVal Original_ExternalId As String, ByVal Original_ActivarLog As Boolean, ByVal Original_URLAuth As String, ByVal Original_URLOrders As String, ByVal Original_SegundosCancelar As Decimal, ByVal Original_ProcesoSincrono As Boolean, ByVal Original_ModoPruebas As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Terminal,Decimal)
            If (Original_ClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClientId")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_ClientId,String)
            End If
            If (Original_SecretId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SecretId")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_SecretId,String)
            End If
            If (Original_CodOperadorExterno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodOperadorExterno")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CodOperadorExterno,String)
            End If
            If (Original_ExternalId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExternalId")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ExternalId,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_ActivarLog,Boolean)
            If (Original_URLAuth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_URLAuth")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_URLAuth,String)
            End If
            If (Original_URLOrders Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_URLOrders")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_URLOrders,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_SegundosCancelar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ProcesoSincrono,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ModoPruebas,Boolean)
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
        Public Overloads Overridable Function Insert(ByVal Terminal As Decimal, ByVal ClientId As String, ByVal SecretId As String, ByVal CodOperadorExterno As String, ByVal ExternalId As String, ByVal ActivarLog As Boolean, ByVal URLAuth As String, ByVal URLOrders As String, ByVal SegundosCancelar As Decimal, ByVal ProcesoSincrono As Boolean, ByVal ModoPruebas As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (ClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClientId")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(ClientId,String)
            End If
            If (SecretId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SecretId")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SecretId,String)
            End If
            If (CodOperadorExterno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodOperadorExterno")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(CodOperadorExterno,String)
            End If
            If (ExternalId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExternalId")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ExternalId,String)
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(ActivarLog,Boolean)
            If (URLAuth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("URLAuth")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(URLAuth,String)
            End If
            If (URLOrders Is Nothing) Then
                Throw New Global.System.ArgumentNullException("URLOrders")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(URLOrders,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(SegundosCancelar,Decimal)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(ProcesoSincrono,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ModoPruebas,Boolean)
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
        Public Overloads Overridable Function Update(ByVal Terminal As Decimal, ByVal ClientId As String, ByVal SecretId As String, ByVal CodOperadorExterno As String, ByVal ExternalId As String, ByVal ActivarLog As Boolean, ByVal URLAuth As String, ByVal URLOrders As String, ByVal SegundosCancelar As Decimal, ByVal ProcesoSincrono As Boolean, ByVal ModoPruebas As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_ClientId As String, ByVal Original_SecretId As String, ByVal Original_CodOperadorExterno As String, ByVal Original_ExternalId As String, ByVal Original_ActivarLog As Boolean, ByVal Original_URLAuth As String, ByVal Original_URLOrders As String, ByVal Original_SegundosCancelar As Decimal, ByVal Original_ProcesoSincrono As Boolean, ByVal Original_ModoPruebas As Boolean) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Terminal,Decimal)
            If (ClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ClientId")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(ClientId,String)
            End If
            If (SecretId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SecretId")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(SecretId,String)
            End If
            If (CodOperadorExterno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodOperadorExterno")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CodOperadorExterno,String)
            End If
            If (ExternalId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ExternalId")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ExternalId,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ActivarLog,Boolean)
            If (URLAuth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("URLAuth")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(URLAuth,String)
            End If
            If (URLOrders Is Nothing) Then
                Throw New Global.System.ArgumentNullException("URLOrders")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(URLOrders,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(SegundosCancelar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(ProcesoSincrono,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ModoPruebas,Boolean)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_Terminal,Decimal)
            If (Original_ClientId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ClientId")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ClientId,String)
            End If
            If (Original_SecretId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SecretId")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_SecretId,String)
            End If
            If (Original_CodOperadorExterno Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodOperadorExterno")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_CodOperadorExterno,String)
            End If
            If (Original_ExternalId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ExternalId")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_ExternalId,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_ActivarLog,Boolean)
            If (Original_URLAuth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_URLAuth")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_URLAuth,String)
            End If
            If (Original_URLOrders Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_URLOrders")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_URLOrders,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_SegundosCancelar,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ProcesoSincrono,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_ModoPruebas,Boolean)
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
        Public Overloads Overridable Function Update(ByVal ClientId As String, ByVal SecretId As String, ByVal CodOperadorExterno As String, ByVal ExternalId As String, ByVal ActivarLog As Boolean, ByVal URLAuth As String, ByVal URLOrders As String, ByVal SegundosCancelar As Decimal, ByVal ProcesoSincrono As Boolean, ByVal ModoPruebas As Boolean, ByVal Original_Terminal As Decimal, ByVal Original_ClientId As String, ByVal Original_SecretId As String, ByVal Original_CodOperadorExterno As String, ByVal Original_ExternalId As String, ByVal Original_ActivarLog As Boolean, ByVal Original_URLAuth As String, ByVal Original_URLOrders As String, ByVal Original_SegundosCancelar As Decimal, ByVal Original_ProcesoSincrono As Boolean, ByVal Original_ModoPruebas As Boolean) As Integer
            Return Me.Update(Original_Terminal, ClientId, SecretId, CodOperadorExterno, ExternalId, ActivarLog, URLAuth, URLOrders, SegundosCancelar, ProcesoSincrono, ModoPruebas, Original_Terminal, Original_ClientId, Original_SecretId, Original_CodOperadorExterno, Original_ExternalId, Original_ActivarLog, Original_URLAuth, Original_URLOrders, Original_SegundosCancelar, Original_ProcesoSincrono, Original_ModoPruebas)
        End Function
    End Class
    
End Namespace
