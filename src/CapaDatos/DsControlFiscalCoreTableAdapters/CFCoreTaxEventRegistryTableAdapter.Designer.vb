Namespace DsControlFiscalCoreTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class CFCoreTaxEventRegistryTableAdapter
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
            tableMapping.DataSetTable = "CFCoreTaxEventRegistry"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("SellerNIF", "SellerNIF")
            tableMapping.ColumnMappings.Add("OwnerID", "OwnerID")
            tableMapping.ColumnMappings.Add("InstallationID", "InstallationID")
            tableMapping.ColumnMappings.Add("TestMode", "TestMode")
            tableMapping.ColumnMappings.Add("EventType", "EventType")
            tableMapping.ColumnMappings.Add("DateTimeZone", "DateTimeZone")
            tableMapping.ColumnMappings.Add("XmlZipRegistry", "XmlZipRegistry")
            tableMapping.ColumnMappings.Add("Hash", "Hash")
            tableMapping.ColumnMappings.Add("ExternalSync", "ExternalSync")
            tableMapping.ColumnMappings.Add("FCR", "FCR")
            tableMapping.ColumnMappings.Add("GenerationDateTime", "GenerationDateTime")
            tableMapping.ColumnMappings.Add("SyncID", "SyncID")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [CFCoreTaxEventRegistry] WHERE (([ID] = @Original_ID) AND ([SellerNIF]"& _ 
                " = @Original_SellerNIF) AND ([OwnerID] = @Original_OwnerID) AND ([InstallationID"& _ 
                "] = @Original_InstallationID) AND ([TestMode] = @Original_TestMode) AND ([EventT"& _ 
                "ype] = @Original_EventType) AND ([DateTimeZone] = @Original_DateTimeZone) AND (["& _ 
                "Hash] = @Original_Hash) AND ([ExternalSync] = @Original_ExternalSync) AND ([FCR]"& _ 
                " = @Original_FCR) AND ([GenerationDateTime] = @Original_GenerationDateTime) AND "& _ 
                "([SyncID] = @Original_SyncID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SellerNIF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellerNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OwnerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InstallationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstallationID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TestMode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EventType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EventType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateTimeZone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateTimeZone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hash", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExternalSync", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalSync", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FCR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FCR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GenerationDateTime", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SyncID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SyncID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [CFCoreTaxEventRegistry] ([SellerNIF], [OwnerID], [InstallationID], ["& _ 
                "TestMode], [EventType], [DateTimeZone], [XmlZipRegistry], [Hash], [ExternalSync]"& _ 
                ", [FCR], [GenerationDateTime], [SyncID]) VALUES (@SellerNIF, @OwnerID, @Installat"& _ 
                "ionID, @TestMode, @EventType, @DateTimeZone, @XmlZipRegistry, @Hash, @ExternalSy"& _ 
                "nc, @FCR, @GenerationDateTime, @SyncID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellerNIF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellerNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OwnerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstallationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstallationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestMode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EventType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EventType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateTimeZone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateTimeZone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@XmlZipRegistry", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "XmlZipRegistry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hash", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExternalSync", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FCR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FCR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenerationDateTime", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SyncID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SyncID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [CFCoreTaxEventRegistry] SET [SellerNIF] = @SellerNIF, [OwnerID] = @OwnerID"& _ 
                ", [InstallationID] = @InstallationID, [TestMode] = @TestMode, [EventType] = @Eve"& _ 
                "ntType, [DateTimeZone] = @DateTimeZone, [XmlZipRegistry] = @XmlZipRegistry, [Has"& _ 
                "h] = @Hash, [ExternalSync] = @ExternalSync, [FCR] = @FCR, [GenerationDateTime] ="& _ 
                " @GenerationDateTime, [SyncID] = @SyncID WHERE (([ID] = @Original_ID) AND ([Sell"& _ 
                "erNIF] = @Original_SellerNIF) AND ([OwnerID] = @Original_OwnerID) AND ([Installat"& _ 
                "ionID] = @Original_InstallationID) AND ([TestMode] = @Original_TestMode) AND ([E"& _ 
                "ventType] = @Original_EventType) AND ([DateTimeZone] = @Original_DateTimeZone) A"& _ 
                "ND ([Hash] = @Original_Hash) AND ([ExternalSync] = @Original_ExternalSync) AND ("& _ 
                "[FCR] = @Original_FCR) AND ([GenerationDateTime] = @Original_GenerationDateTime)"& _ 
                " AND ([SyncID] = @Original_SyncID))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellerNIF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellerNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OwnerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstallationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstallationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestMode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EventType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EventType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DateTimeZone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateTimeZone", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@XmlZipRegistry", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "XmlZipRegistry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hash", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExternalSync", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FCR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FCR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenerationDateTime", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SyncID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SyncID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SellerNIF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellerNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OwnerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InstallationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstallationID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TestMode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EventType", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EventType", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DateTimeZone", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DateTimeZone", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hash", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExternalSync", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalSync", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FCR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FCR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GenerationDateTime", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SyncID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SyncID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.TpvNetConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        ID, SellerNIF, OwnerID, InstallationID, TestMode, EventType, Dat"& _ 
                "eTimeZone, XmlZipRegistry, Hash, ExternalSync, FCR, GenerationDateTime, SyncID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            CFCoreTaxEventRegistry"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsControlFiscalCore.CFCoreTaxEventRegistryDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsControlFiscalCore.CFCoreTaxEventRegistryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsControlFiscalCore.CFCoreTaxEventRegistryDataTable = New DsControlFiscalCore.CFCoreTaxEventRegistryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsControlFiscalCore.CFCoreTaxEventRegistryDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsControlFiscalCore) As Integer
            Return Me.Adapter.Update(dataSet, "CFCoreTaxEventRegistry")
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
        Public Overloads Overridable Function Delete(ByVal Original_ID As Integer, ByVal Original_SellerNIF As String, ByVal Original_OwnerID As String, ByVal Original_InstallationID As String, ByVal Original_TestMode As Boolean, ByVal Original_EventType As Integer, ByVal Original_DateTimeZone As String, ByVal Original_Hash As String, ByVal Original_ExternalSync As Boolean, ByVal Original_FCR As Boolean, ByVal Original_GenerationDateTime As Date, ByVal Original_SyncID As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
            If (Original_SellerNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SellerNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_SellerNIF,String)
            End If
            If (Original_OwnerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OwnerID")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_OwnerID,String)
            End If
            If (Original_InstallationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InstallationID")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_InstallationID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_TestMode,Boolean)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_EventType,Integer)
            If (Original_DateTimeZone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DateTimeZone")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DateTimeZone,String)
            End If
            If (Original_Hash Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Hash")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Hash,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ExternalSync,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_FCR,Boolean)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_GenerationDateTime,Date)
            If (Original_SyncID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SyncID")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_SyncID,String)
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
        Public Overloads Overridable Function Insert(ByVal SellerNIF As String, ByVal OwnerID As String, ByVal InstallationID As String, ByVal TestMode As Boolean, ByVal EventType As Integer, ByVal DateTimeZone As String, ByVal XmlZipRegistry() As Byte, ByVal Hash As String, ByVal ExternalSync As Boolean, ByVal FCR As Boolean, ByVal GenerationDateTime As Date, ByVal SyncID As String) As Integer
            If (SellerNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SellerNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(SellerNIF,String)
            End If
            If (OwnerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OwnerID")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(OwnerID,String)
            End If
            If (InstallationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InstallationID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(InstallationID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(TestMode,Boolean)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(EventType,Integer)
            If (DateTimeZone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DateTimeZone")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DateTimeZone,String)
            End If
            If (XmlZipRegistry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("XmlZipRegistry")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(XmlZipRegistry,Byte())
            End If
            If (Hash Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Hash")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Hash,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(ExternalSync,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(FCR,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(GenerationDateTime,Date)
            If (SyncID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SyncID")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(SyncID,String)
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
        Public Overloads Overridable Function Update(ByVal SellerNIF As String, ByVal OwnerID As String, ByVal InstallationID As String, ByVal TestMode As Boolean, ByVal EventType As Integer, ByVal DateTimeZone As String, ByVal XmlZipRegistry() As Byte, ByVal Hash As String, ByVal ExternalSync As Boolean, ByVal FCR As Boolean, ByVal GenerationDateTime As Date, ByVal SyncID As String, ByVal Original_ID As Integer, ByVal Original_SellerNIF As String, ByVal Original_OwnerID As String, ByVal Original_InstallationID As String, ByVal Original_TestMode As Boolean, ByVal Original_EventType As Integer, ByVal Original_DateTimeZone As String, ByVal Original_Hash As String, ByVal Original_ExternalSync As Boolean, ByVal Original_FCR As Boolean, ByVal Original_GenerationDateTime As Date, ByVal Original_SyncID As String) As Integer
            If (SellerNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SellerNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SellerNIF,String)
            End If
            If (OwnerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OwnerID")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(OwnerID,String)
            End If
            If (InstallationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InstallationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(InstallationID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TestMode,Boolean)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(EventType,Integer)
            If (DateTimeZone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DateTimeZone")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DateTimeZone,String)
            End If
            If (XmlZipRegistry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("XmlZipRegistry")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(XmlZipRegistry,Byte())
            End If
            If (Hash Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Hash")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Hash,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(ExternalSync,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(FCR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(GenerationDateTime,Date)
            If (SyncID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SyncID")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(SyncID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ID,Integer)
            If (Original_SellerNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SellerNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_SellerNIF,String)
            End If
            If (Original_OwnerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OwnerID")
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_OwnerID,String)
            End If
            If (Original_InstallationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InstallationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_InstallationID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_TestMode,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_EventType,Integer)
            If (Original_DateTimeZone Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DateTimeZone")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_DateTimeZone,String)
            End If
            If (Original_Hash Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Hash")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Hash,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_ExternalSync,Boolean)
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_FCR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(Original_GenerationDateTime,Date)
            If (Original_SyncID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SyncID")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_SyncID,String)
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
    End Class
    
End Namespace
