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
    Public Class CFCoreTaxRegistryTableAdapter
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
            tableMapping.DataSetTable = "CFCoreTaxRegistry"
            tableMapping.ColumnMappings.Add("ID", "ID")
            tableMapping.ColumnMappings.Add("Pending", "Pending")
            tableMapping.ColumnMappings.Add("SellerNIF", "SellerNIF")
            tableMapping.ColumnMappings.Add("OwnerID", "OwnerID")
            tableMapping.ColumnMappings.Add("InstallationID", "InstallationID")
            tableMapping.ColumnMappings.Add("FiscalControlVersionID", "FiscalControlVersionID")
            tableMapping.ColumnMappings.Add("TestMode", "TestMode")
            tableMapping.ColumnMappings.Add("TaxSendingMode", "TaxSendingMode")
            tableMapping.ColumnMappings.Add("RequirementCode", "RequirementCode")
            tableMapping.ColumnMappings.Add("IsCanceled", "IsCanceled")
            tableMapping.ColumnMappings.Add("DelayedSend", "DelayedSend")
            tableMapping.ColumnMappings.Add("ExternalSync", "ExternalSync")
            tableMapping.ColumnMappings.Add("InvoiceSeriesNumber", "InvoiceSeriesNumber")
            tableMapping.ColumnMappings.Add("InvoiceSeries", "InvoiceSeries")
            tableMapping.ColumnMappings.Add("InvoiceNumber", "InvoiceNumber")
            tableMapping.ColumnMappings.Add("GenerationDateTime", "GenerationDateTime")
            tableMapping.ColumnMappings.Add("GenerationOffsetHours", "GenerationOffsetHours")
            tableMapping.ColumnMappings.Add("XmlZipRegistry", "XmlZipRegistry")
            tableMapping.ColumnMappings.Add("Hash", "Hash")
            tableMapping.ColumnMappings.Add("QR", "QR")
            tableMapping.ColumnMappings.Add("DocumentIdentifier", "DocumentIdentifier")
            tableMapping.ColumnMappings.Add("DocumentIdentifierSub1", "DocumentIdentifierSub1")
            tableMapping.ColumnMappings.Add("DocumentIdentifierSub2", "DocumentIdentifierSub2")
            tableMapping.ColumnMappings.Add("CloudStatus", "CloudStatus")
            tableMapping.ColumnMappings.Add("CloudPresentationDate", "CloudPresentationDate")
            tableMapping.ColumnMappings.Add("CloudTrackingCode", "CloudTrackingCode")
            tableMapping.ColumnMappings.Add("CloudErrorCode", "CloudErrorCode")
            tableMapping.ColumnMappings.Add("CloudErrorMessage", "CloudErrorMessage")
            tableMapping.ColumnMappings.Add("CloudDuplicateId", "CloudDuplicateId")
            tableMapping.ColumnMappings.Add("PreviousDocSeriesNumber", "PreviousDocSeriesNumber")
            tableMapping.ColumnMappings.Add("PreviousDocSeries", "PreviousDocSeries")
            tableMapping.ColumnMappings.Add("PreviousDocNumber", "PreviousDocNumber")
            tableMapping.ColumnMappings.Add("PreviousDocIssueDate", "PreviousDocIssueDate")
            tableMapping.ColumnMappings.Add("PreviousDocHash", "PreviousDocHash")
            tableMapping.ColumnMappings.Add("Corrections", "Corrections")
            tableMapping.ColumnMappings.Add("Extension", "Extension")
            tableMapping.ColumnMappings.Add("FCR", "FCR")
            tableMapping.ColumnMappings.Add("Importe", "Importe")
            tableMapping.ColumnMappings.Add("Cuota", "Cuota")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [CFCoreTaxRegistry] WHERE (([ID] = @Original_ID) AND ([Pending] = @Or"& _ 
                "iginal_Pending) AND ([SellerNIF] = @Original_SellerNIF) AND ([OwnerID] = @Origin"& _ 
                "al_OwnerID) AND ([FiscalControlVersionID] = @Original_FiscalControlVersionID) AN"& _ 
                "D ([TestMode] = @Original_TestMode) AND ([TaxSendingMode] = @Original_TaxSending"& _ 
                "Mode) AND ([IsCanceled] = @Original_IsCanceled) AND ([DelayedSend] = @Original_D"& _ 
                "elayedSend) AND ([ExternalSync] = @Original_ExternalSync) AND ([InvoiceSeriesNum"& _ 
                "ber] = @Original_InvoiceSeriesNumber) AND ([InvoiceNumber] = @Original_InvoiceNu"& _ 
                "mber) AND ([GenerationDateTime] = @Original_GenerationDateTime) AND ([Generation"& _ 
                "OffsetHours] = @Original_GenerationOffsetHours) AND ([CloudStatus] = @Original_C"& _ 
                "loudStatus) AND ((@IsNull_CloudPresentationDate = 1 AND [CloudPresentationDate] "& _ 
                "IS NULL) OR ([CloudPresentationDate] = @Original_CloudPresentationDate)) AND ([P"& _ 
                "reviousDocNumber] = @Original_PreviousDocNumber) AND ((@IsNull_PreviousDocIssueD"& _ 
                "ate = 1 AND [PreviousDocIssueDate] IS NULL) OR ([PreviousDocIssueDate] = @Origin"& _ 
                "al_PreviousDocIssueDate)) AND ([FCR] = @Original_FCR) AND ([Importe] = @Original"& _ 
                "_Importe) AND ([Cuota] = @Original_Cuota))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SellerNIF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellerNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OwnerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FiscalControlVersionID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiscalControlVersionID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TestMode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxSendingMode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxSendingMode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsCanceled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCanceled", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelayedSend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelayedSend", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExternalSync", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalSync", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceSeriesNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSeriesNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GenerationDateTime", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GenerationOffsetHours", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationOffsetHours", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CloudStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CloudPresentationDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudPresentationDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CloudPresentationDate", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudPresentationDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PreviousDocNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PreviousDocIssueDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocIssueDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PreviousDocIssueDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocIssueDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FCR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FCR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [CFCoreTaxRegistry] ([Pending], [SellerNIF], [OwnerID], [Installation"& _ 
                "ID], [FiscalControlVersionID], [TestMode], [TaxSendingMode], [RequirementCode], "& _ 
                "[IsCanceled], [DelayedSend], [ExternalSync], [InvoiceSeriesNumber], [InvoiceSeri"& _ 
                "es], [InvoiceNumber], [GenerationDateTime], [GenerationOffsetHours], [XmlZipRegi"& _ 
                "stry], [Hash], [QR], [DocumentIdentifier], [DocumentIdentifierSub1], [DocumentId"& _ 
                "entifierSub2], [CloudStatus], [CloudPresentationDate], [CloudTrackingCode], [Clo"& _ 
                "udErrorCode], [CloudErrorMessage], [CloudDuplicateId], [PreviousDocSeriesNumber]"& _ 
                ", [PreviousDocSeries], [PreviousDocNumber], [PreviousDocIssueDate], [PreviousDoc"& _ 
                "Hash], [Corrections], [Extension], [FCR], [Importe], [Cuota]) VALUES (@Pending, "& _ 
                "@SellerNIF, @OwnerID, @InstallationID, @FiscalControlVersionID, @TestMode, @TaxS"& _ 
                "endingMode, @RequirementCode, @IsCanceled, @DelayedSend, @ExternalSync, @Invoice"& _ 
                "SeriesNumber, @InvoiceSeries, @InvoiceNumber, @GenerationDateTime, @GenerationOf"& _ 
                "fsetHours, @XmlZipRegistry, @Hash, @QR, @DocumentIdentifier, @DocumentIdentifier"& _ 
                "Sub1, @DocumentIdentifierSub2, @CloudStatus, @CloudPresentationDate, @CloudTrack"& _ 
                "ingCode, @CloudErrorCode, @CloudErrorMessage, @CloudDuplicateId, @PreviousDocSe"& _ 
                "riesNumber, @PreviousDocSeries, @PreviousDocNumber, @PreviousDocIssueDate, @Prev"& _ 
                "iousDocHash, @Corrections, @Extension, @FCR, @Importe, @Cuota);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)& _ 
                "SELECT ID, Pending, SellerNIF, OwnerID, InstallationID, FiscalControlVersionID, "& _ 
                "TestMode, TaxSendingMode, RequirementCode, IsCanceled, DelayedSend, ExternalSync"& _ 
                ", InvoiceSeriesNumber, InvoiceSeries, InvoiceNumber, GenerationDateTime, Generat"& _ 
                "ionOffsetHours, XmlZipRegistry, Hash, QR, DocumentIdentifier, DocumentIdentifier"& _ 
                "Sub1, DocumentIdentifierSub2, CloudStatus, CloudPresentationDate, CloudTrackingC"& _ 
                "ode, CloudErrorCode, CloudErrorMessage, CloudDuplicateId, PreviousDocSeriesNumbe"& _ 
                "r, PreviousDocSeries, PreviousDocNumber, PreviousDocIssueDate, PreviousDocHash, "& _ 
                "Corrections, Extension, FCR, Importe, Cuota FROM CFCoreTaxRegistry WHERE (ID = S"& _ 
                "COPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellerNIF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellerNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OwnerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstallationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstallationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiscalControlVersionID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiscalControlVersionID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestMode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxSendingMode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxSendingMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RequirementCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RequirementCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsCanceled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCanceled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelayedSend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelayedSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExternalSync", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceSeriesNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSeriesNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceSeries", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSeries", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenerationDateTime", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenerationOffsetHours", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationOffsetHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@XmlZipRegistry", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "XmlZipRegistry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hash", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentIdentifier", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentIdentifier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentIdentifierSub1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentIdentifierSub1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentIdentifierSub2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentIdentifierSub2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudPresentationDate", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudPresentationDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudTrackingCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudTrackingCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudErrorCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudErrorCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudErrorMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudErrorMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudDuplicateId", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudDuplicateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocSeriesNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocSeriesNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocSeries", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocSeries", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocIssueDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocIssueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocHash", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocHash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Corrections", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Corrections", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Extension", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Extension", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FCR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FCR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [CFCoreTaxRegistry] SET [Pending] = @Pending, [SellerNIF] = @SellerNIF, [O"& _ 
                "wnerID] = @OwnerID, [InstallationID] = @InstallationID, [FiscalControlVersionID]"& _ 
                " = @FiscalControlVersionID, [TestMode] = @TestMode, [TaxSendingMode] = @TaxSendi"& _ 
                "ngMode, [RequirementCode] = @RequirementCode, [IsCanceled] = @IsCanceled, [Delay"& _ 
                "edSend] = @DelayedSend, [ExternalSync] = @ExternalSync, [InvoiceSeriesNumber] = "& _ 
                "@InvoiceSeriesNumber, [InvoiceSeries] = @InvoiceSeries, [InvoiceNumber] = @Invoi"& _ 
                "ceNumber, [GenerationDateTime] = @GenerationDateTime, [GenerationOffsetHours] = "& _ 
                "@GenerationOffsetHours, [XmlZipRegistry] = @XmlZipRegistry, [Hash] = @Hash, [QR]"& _ 
                " = @QR, [DocumentIdentifier] = @DocumentIdentifier, [DocumentIdentifierSub1] = @"& _ 
                "DocumentIdentifierSub1, [DocumentIdentifierSub2] = @DocumentIdentifierSub2, [Clo"& _ 
                "udStatus] = @CloudStatus, [CloudPresentationDate] = @CloudPresentationDate, [Clo"& _ 
                "udTrackingCode] = @CloudTrackingCode, [CloudErrorCode] = @CloudErrorCode, [Cloud"& _ 
                "ErrorMessage] = @CloudErrorMessage, [CloudDuplicateId] = @CloudDuplicateId, [Pre"& _ 
                "viousDocSeriesNumber] = @PreviousDocSeriesNumber, [PreviousDocSeries] = @Previou"& _ 
                "sDocSeries, [PreviousDocNumber] = @PreviousDocNumber, [PreviousDocIssueDate] = @"& _ 
                "PreviousDocIssueDate, [PreviousDocHash] = @PreviousDocHash, [Corrections] = @Cor"& _ 
                "rections, [Extension] = @Extension, [FCR] = @FCR, [Importe] = @Importe, [Cuota]"& _ 
                " = @Cuota WHERE (([ID] = @Original_ID) AND ([Pending] = @Original_Pending) AND (["& _ 
                "SellerNIF] = @Original_SellerNIF) AND ([OwnerID] = @Original_OwnerID) AND ([Fisc"& _ 
                "alControlVersionID] = @Original_FiscalControlVersionID) AND ([TestMode] = @Origi"& _ 
                "nal_TestMode) AND ([TaxSendingMode] = @Original_TaxSendingMode) AND ([IsCanceled"& _ 
                "] = @Original_IsCanceled) AND ([DelayedSend] = @Original_DelayedSend) AND ([Exte"& _ 
                "rnalSync] = @Original_ExternalSync) AND ([InvoiceSeriesNumber] = @Original_Invoi"& _ 
                "ceSeriesNumber) AND ([InvoiceNumber] = @Original_InvoiceNumber) AND ([Generation"& _ 
                "DateTime] = @Original_GenerationDateTime) AND ([GenerationOffsetHours] = @Origin"& _ 
                "al_GenerationOffsetHours) AND ([CloudStatus] = @Original_CloudStatus) AND ((@IsN"& _ 
                "ull_CloudPresentationDate = 1 AND [CloudPresentationDate] IS NULL) OR ([CloudPre"& _ 
                "sentationDate] = @Original_CloudPresentationDate)) AND ([PreviousDocNumber] = @O"& _ 
                "riginal_PreviousDocNumber) AND ((@IsNull_PreviousDocIssueDate = 1 AND [PreviousD"& _ 
                "ocIssueDate] IS NULL) OR ([PreviousDocIssueDate] = @Original_PreviousDocIssueDat"& _ 
                "e)) AND ([FCR] = @Original_FCR) AND ([Importe] = @Original_Importe) AND ([Cuota]"& _ 
                " = @Original_Cuota));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT ID, Pending, Sel"& _ 
                "lerNIF, OwnerID, InstallationID, FiscalControlVersionID, TestMode, TaxSendingMod"& _ 
                "e, RequirementCode, IsCanceled, DelayedSend, ExternalSync, InvoiceSeriesNumber, "& _ 
                "InvoiceSeries, InvoiceNumber, GenerationDateTime, GenerationOffsetHours, XmlZipR"& _ 
                "egistry, Hash, QR, DocumentIdentifier, DocumentIdentifierSub1, DocumentIdentifie"& _ 
                "rSub2, CloudStatus, CloudPresentationDate, CloudTrackingCode, CloudErrorCode, Cl"& _ 
                "oudErrorMessage, CloudDuplicateId, PreviousDocSeriesNumber, PreviousDocSeries, P"& _ 
                "reviousDocNumber, PreviousDocIssueDate, PreviousDocHash, Corrections, Extension,"& _ 
                " FCR, Importe, Cuota FROM CFCoreTaxRegistry WHERE (ID = @ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SellerNIF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellerNIF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OwnerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstallationID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstallationID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FiscalControlVersionID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiscalControlVersionID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TestMode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxSendingMode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxSendingMode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RequirementCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RequirementCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsCanceled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCanceled", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelayedSend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelayedSend", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ExternalSync", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalSync", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceSeriesNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSeriesNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceSeries", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSeries", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InvoiceNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenerationDateTime", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationDateTime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GenerationOffsetHours", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationOffsetHours", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@XmlZipRegistry", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "XmlZipRegistry", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hash", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "QR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentIdentifier", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentIdentifier", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentIdentifierSub1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentIdentifierSub1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentIdentifierSub2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentIdentifierSub2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudStatus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudPresentationDate", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudPresentationDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudTrackingCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudTrackingCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudErrorCode", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudErrorCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudErrorMessage", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudErrorMessage", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CloudDuplicateId", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudDuplicateId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocSeriesNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocSeriesNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocSeries", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocSeries", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocNumber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocIssueDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocIssueDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PreviousDocHash", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocHash", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Corrections", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Corrections", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Extension", Global.System.Data.SqlDbType.VarBinary, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Extension", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FCR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FCR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SellerNIF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SellerNIF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OwnerID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OwnerID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FiscalControlVersionID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FiscalControlVersionID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TestMode", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TestMode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxSendingMode", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxSendingMode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IsCanceled", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IsCanceled", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelayedSend", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelayedSend", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ExternalSync", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ExternalSync", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceSeriesNumber", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceSeriesNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InvoiceNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InvoiceNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GenerationDateTime", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationDateTime", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GenerationOffsetHours", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GenerationOffsetHours", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CloudStatus", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudStatus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CloudPresentationDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudPresentationDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CloudPresentationDate", Global.System.Data.SqlDbType.DateTime2, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CloudPresentationDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PreviousDocNumber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocNumber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PreviousDocIssueDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocIssueDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PreviousDocIssueDate", Global.System.Data.SqlDbType.[Date], 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PreviousDocIssueDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FCR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FCR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Importe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuota", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 14, 5, "Cuota", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT        ID, Pending, SellerNIF, OwnerID, InstallationID, FiscalControlVersio"& _ 
                "nID, TestMode, TaxSendingMode, RequirementCode, IsCanceled, DelayedSend, ExternalSync, InvoiceSeriesNumber, InvoiceSeries, InvoiceNumber, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "GenerationDateTime, GenerationOffsetHours, XmlZipRegistry, Hash, QR, DocumentIde"& _ 
                "ntifier, DocumentIdentifierSub1, DocumentIdentifierSub2, CloudStatus, CloudPresen"& _ 
                "tationDate, CloudTrackingCode, CloudErrorCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " CloudErrorMessage, CloudDuplicateId, PreviousDocSeriesNumber, PreviousDocSeries"& _ 
                ", PreviousDocNumber, PreviousDocIssueDate, PreviousDocHash, Corrections, Extensi"& _ 
                "on, FCR, Importe, Cuota"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            CFCoreTaxRegistry"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsControlFiscalCore.CFCoreTaxRegistryDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsControlFiscalCore.CFCoreTaxRegistryDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsControlFiscalCore.CFCoreTaxRegistryDataTable = New DsControlFiscalCore.CFCoreTaxRegistryDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsControlFiscalCore.CFCoreTaxRegistryDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsControlFiscalCore) As Integer
            Return Me.Adapter.Update(dataSet, "CFCoreTaxRegistry")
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
        Public Overloads Overridable Function Delete(ByVal Original_ID As Integer, ByVal Original_Pending As Boolean, ByVal Original_SellerNIF As String, ByVal Original_OwnerID As String, ByVal Original_FiscalControlVersionID As Integer, ByVal Original_TestMode As Boolean, ByVal Original_TaxSendingMode As Integer, ByVal Original_IsCanceled As Boolean, ByVal Original_DelayedSend As Boolean, ByVal Original_ExternalSync As Boolean, ByVal Original_InvoiceSeriesNumber As String, ByVal Original_InvoiceNumber As Integer, ByVal Original_GenerationDateTime As Date, ByVal Original_GenerationOffsetHours As Integer, ByVal Original_CloudStatus As Integer, ByVal Original_CloudPresentationDate As Global.System.Nullable(Of Date), ByVal Original_PreviousDocNumber As Integer, ByVal Original_PreviousDocIssueDate As Global.System.Nullable(Of Date), ByVal Original_FCR As Boolean, ByVal Original_Importe As Decimal, ByVal Original_Cuota As Decimal) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Pending,Boolean)
            If (Original_SellerNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SellerNIF")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_SellerNIF,String)
            End If
            If (Original_OwnerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OwnerID")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_OwnerID,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_FiscalControlVersionID,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_TestMode,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_TaxSendingMode,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_IsCanceled,Boolean)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DelayedSend,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_ExternalSync,Boolean)
            If (Original_InvoiceSeriesNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceSeriesNumber")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_InvoiceSeriesNumber,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_InvoiceNumber,Integer)
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_GenerationDateTime,Date)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_GenerationOffsetHours,Integer)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_CloudStatus,Integer)
            If (Original_CloudPresentationDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_CloudPresentationDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_PreviousDocNumber,Integer)
            If (Original_PreviousDocIssueDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_PreviousDocIssueDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_FCR,Boolean)
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Importe,Decimal)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Cuota,Decimal)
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
        Public Overloads Overridable Function Insert(ByVal Pending As Boolean, ByVal SellerNIF As String, ByVal OwnerID As String, ByVal InstallationID As String, ByVal FiscalControlVersionID As Integer, ByVal TestMode As Boolean, ByVal TaxSendingMode As Integer, ByVal RequirementCode As String, ByVal IsCanceled As Boolean, ByVal DelayedSend As Boolean, ByVal ExternalSync As Boolean, ByVal InvoiceSeriesNumber As String, ByVal InvoiceSeries As String, ByVal InvoiceNumber As Integer, ByVal GenerationDateTime As Date, ByVal GenerationOffsetHours As Integer, ByVal XmlZipRegistry() As Byte, ByVal Hash As String, ByVal QR As String, ByVal DocumentIdentifier As String, ByVal DocumentIdentifierSub1 As String, ByVal DocumentIdentifierSub2 As String, ByVal CloudStatus As Integer, ByVal CloudPresentationDate As Global.System.Nullable(Of Date), ByVal CloudTrackingCode As String, ByVal CloudErrorCode As String, ByVal CloudErrorMessage As String, ByVal CloudDuplicateId As String, ByVal PreviousDocSeriesNumber As String, ByVal PreviousDocSeries As String, ByVal PreviousDocNumber As Integer, ByVal PreviousDocIssueDate As Global.System.Nullable(Of Date), ByVal PreviousDocHash As String, ByVal Corrections As String, ByVal Extension() As Byte, ByVal FCR As Boolean, ByVal Importe As Decimal, ByVal Cuota As Decimal) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Pending,Boolean)
            If (SellerNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SellerNIF")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SellerNIF,String)
            End If
            If (OwnerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OwnerID")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(OwnerID,String)
            End If
            If (InstallationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InstallationID")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(InstallationID,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(FiscalControlVersionID,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(TestMode,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(TaxSendingMode,Integer)
            If (RequirementCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(RequirementCode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(IsCanceled,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(DelayedSend,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(ExternalSync,Boolean)
            If (InvoiceSeriesNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceSeriesNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(InvoiceSeriesNumber,String)
            End If
            If (InvoiceSeries Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceSeries")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(InvoiceSeries,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(InvoiceNumber,Integer)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(GenerationDateTime,Date)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(GenerationOffsetHours,Integer)
            If (XmlZipRegistry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("XmlZipRegistry")
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(XmlZipRegistry,Byte())
            End If
            If (Hash Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Hash")
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(Hash,String)
            End If
            If (QR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QR")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(QR,String)
            End If
            If (DocumentIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentIdentifier")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(DocumentIdentifier,String)
            End If
            If (DocumentIdentifierSub1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentIdentifierSub1")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(DocumentIdentifierSub1,String)
            End If
            If (DocumentIdentifierSub2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentIdentifierSub2")
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DocumentIdentifierSub2,String)
            End If
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(CloudStatus,Integer)
            If (CloudPresentationDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(CloudPresentationDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CloudTrackingCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloudTrackingCode")
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(CloudTrackingCode,String)
            End If
            If (CloudErrorCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloudErrorCode")
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(CloudErrorCode,String)
            End If
            If (CloudErrorMessage Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloudErrorMessage")
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(CloudErrorMessage,String)
            End If
            If (CloudDuplicateId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloudDuplicateId")
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(CloudDuplicateId,String)
            End If
            If (PreviousDocSeriesNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PreviousDocSeriesNumber")
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(PreviousDocSeriesNumber,String)
            End If
            If (PreviousDocSeries Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PreviousDocSeries")
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(PreviousDocSeries,String)
            End If
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(PreviousDocNumber,Integer)
            If (PreviousDocIssueDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(PreviousDocIssueDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PreviousDocHash Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PreviousDocHash")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(PreviousDocHash,String)
            End If
            If (Corrections Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(Corrections,String)
            End If
            If (Extension Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(Extension,Byte())
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(FCR,Boolean)
            Me.Adapter.InsertCommand.Parameters(36).Value = CType(Importe,Decimal)
            Me.Adapter.InsertCommand.Parameters(37).Value = CType(Cuota,Decimal)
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
        Public Overloads Overridable Function Update(ByVal Pending As Boolean, ByVal SellerNIF As String, ByVal OwnerID As String, ByVal InstallationID As String, ByVal FiscalControlVersionID As Integer, ByVal TestMode As Boolean, ByVal TaxSendingMode As Integer, ByVal RequirementCode As String, ByVal IsCanceled As Boolean, ByVal DelayedSend As Boolean, ByVal ExternalSync As Boolean, ByVal InvoiceSeriesNumber As String, ByVal InvoiceSeries As String, ByVal InvoiceNumber As Integer, ByVal GenerationDateTime As Date, ByVal GenerationOffsetHours As Integer, ByVal XmlZipRegistry() As Byte, ByVal Hash As String, ByVal QR As String, ByVal DocumentIdentifier As String, ByVal DocumentIdentifierSub1 As String, ByVal DocumentIdentifierSub2 As String, ByVal CloudStatus As Integer, ByVal CloudPresentationDate As Global.System.Nullable(Of Date), ByVal CloudTrackingCode As String, ByVal CloudErrorCode As String, ByVal CloudErrorMessage As String, ByVal CloudDuplicateId As String, ByVal PreviousDocSeriesNumber As String, ByVal PreviousDocSeries As String, ByVal PreviousDocNumber As Integer, ByVal PreviousDocIssueDate As Global.System.Nullable(Of Date), ByVal PreviousDocHash As String, ByVal Corrections As String, ByVal Extension() As Byte, ByVal FCR As Boolean, ByVal Importe As Decimal, ByVal Cuota As Decimal, ByVal Original_ID As Integer, ByVal Original_Pending As Boolean, ByVal Original_SellerNIF As String, ByVal Original_OwnerID As String, ByVal Original_FiscalControlVersionID As Integer, ByVal Original_TestMode As Boolean, ByVal Original_TaxSendingMode As Integer, ByVal Original_IsCanceled As Boolean, ByVal Original_DelayedSend As Boolean, ByVal Original_ExternalSync As Boolean, ByVal Original_InvoiceSeriesNumber As String, ByVal Original_InvoiceNumber As Integer, ByVal Original_GenerationDateTime As Date, ByVal Original_GenerationOffsetHours As Integer, ByVal Original_CloudStatus As Integer, ByVal Original_CloudPresentationDate As Global.System.Nullable(Of Date), ByVal Original_PreviousDocNumber As Integer, ByVal Original_PreviousDocIssueDate As Global.System.Nullable(Of Date), ByVal Original_FCR As Boolean, ByVal Original_Importe As Decimal, ByVal Original_Cuota As Decimal, ByVal ID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Pending,Boolean)
            If (SellerNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SellerNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SellerNIF,String)
            End If
            If (OwnerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OwnerID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(OwnerID,String)
            End If
            If (InstallationID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InstallationID")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(InstallationID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(FiscalControlVersionID,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TestMode,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TaxSendingMode,Integer)
            If (RequirementCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(RequirementCode,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(IsCanceled,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DelayedSend,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(ExternalSync,Boolean)
            If (InvoiceSeriesNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceSeriesNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(InvoiceSeriesNumber,String)
            End If
            If (InvoiceSeries Is Nothing) Then
                Throw New Global.System.ArgumentNullException("InvoiceSeries")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(InvoiceSeries,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(InvoiceNumber,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(GenerationDateTime,Date)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(GenerationOffsetHours,Integer)
            If (XmlZipRegistry Is Nothing) Then
                Throw New Global.System.ArgumentNullException("XmlZipRegistry")
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(XmlZipRegistry,Byte())
            End If
            If (Hash Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Hash")
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Hash,String)
            End If
            If (QR Is Nothing) Then
                Throw New Global.System.ArgumentNullException("QR")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(QR,String)
            End If
            If (DocumentIdentifier Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentIdentifier")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(DocumentIdentifier,String)
            End If
            If (DocumentIdentifierSub1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentIdentifierSub1")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(DocumentIdentifierSub1,String)
            End If
            If (DocumentIdentifierSub2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DocumentIdentifierSub2")
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DocumentIdentifierSub2,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(22).Value = CType(CloudStatus,Integer)
            If (CloudPresentationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(CloudPresentationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (CloudTrackingCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloudTrackingCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(CloudTrackingCode,String)
            End If
            If (CloudErrorCode Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloudErrorCode")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(CloudErrorCode,String)
            End If
            If (CloudErrorMessage Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloudErrorMessage")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(CloudErrorMessage,String)
            End If
            If (CloudDuplicateId Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CloudDuplicateId")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(CloudDuplicateId,String)
            End If
            If (PreviousDocSeriesNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PreviousDocSeriesNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(PreviousDocSeriesNumber,String)
            End If
            If (PreviousDocSeries Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PreviousDocSeries")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(PreviousDocSeries,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(PreviousDocNumber,Integer)
            If (PreviousDocIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(PreviousDocIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (PreviousDocHash Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PreviousDocHash")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(PreviousDocHash,String)
            End If
            If (Corrections Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Corrections,String)
            End If
            If (Extension Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Extension,Byte())
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(FCR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_Pending,Boolean)
            If (Original_SellerNIF Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SellerNIF")
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_SellerNIF,String)
            End If
            If (Original_OwnerID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OwnerID")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_OwnerID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_FiscalControlVersionID,Integer)
            Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_TestMode,Boolean)
            Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_TaxSendingMode,Integer)
            Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_IsCanceled,Boolean)
            Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_DelayedSend,Boolean)
            Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_ExternalSync,Boolean)
            If (Original_InvoiceSeriesNumber Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_InvoiceSeriesNumber")
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_InvoiceSeriesNumber,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_InvoiceNumber,Integer)
            Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_GenerationDateTime,Date)
            Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_GenerationOffsetHours,Integer)
            Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_CloudStatus,Integer)
            If (Original_CloudPresentationDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_CloudPresentationDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(55).Value = CType(Original_PreviousDocNumber,Integer)
            If (Original_PreviousDocIssueDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(Original_PreviousDocIssueDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_FCR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(59).Value = CType(Original_Importe,Decimal)
            Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_Cuota,Decimal)
            Me.Adapter.UpdateCommand.Parameters(61).Value = CType(ID,Integer)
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
        Public Overloads Overridable Function Update(ByVal Pending As Boolean, ByVal SellerNIF As String, ByVal OwnerID As String, ByVal InstallationID As String, ByVal FiscalControlVersionID As Integer, ByVal TestMode As Boolean, ByVal TaxSendingMode As Integer, ByVal RequirementCode As String, ByVal IsCanceled As Boolean, ByVal DelayedSend As Boolean, ByVal ExternalSync As Boolean, ByVal InvoiceSeriesNumber As String, ByVal InvoiceSeries As String, ByVal InvoiceNumber As Integer, ByVal GenerationDateTime As Date, ByVal GenerationOffsetHours As Integer, ByVal XmlZipRegistry() As Byte, ByVal Hash As String, ByVal QR As String, ByVal DocumentIdentifier As String, ByVal DocumentIdentifierSub1 As String, ByVal DocumentIdentifierSub2 As String, ByVal CloudStatus As Integer, ByVal CloudPresentationDate As Global.System.Nullable(Of Date), ByVal CloudTrackingCode As String, ByVal CloudErrorCode As String, ByVal CloudErrorMessage As String, ByVal CloudDuplicateId As String, ByVal PreviousDocSeriesNumber As String, ByVal PreviousDocSeries As String, ByVal PreviousDocNumber As Integer, ByVal PreviousDocIssueDate As Global.System.Nullable(Of Date), ByVal PreviousDocHash As String, ByVal Corrections As String, ByVal Extension() As Byte, ByVal FCR As Boolean, ByVal Importe As Decimal, ByVal Cuota As Decimal, ByVal Original_ID As Integer, ByVal Original_Pending As Boolean, ByVal Original_SellerNIF As String, ByVal Original_OwnerID As String, ByVal Original_FiscalControlVersionID As Integer, ByVal Original_TestMode As Boolean, ByVal Original_TaxSendingMode As Integer, ByVal Original_IsCanceled As Boolean, ByVal Original_DelayedSend As Boolean, ByVal Original_ExternalSync As Boolean, ByVal Original_InvoiceSeriesNumber As String, ByVal Original_InvoiceNumber As Integer, ByVal Original_GenerationDateTime As Date, ByVal Original_GenerationOffsetHours As Integer, ByVal Original_CloudStatus As Integer, ByVal Original_CloudPresentationDate As Global.System.Nullable(Of Date), ByVal Original_PreviousDocNumber As Integer, ByVal Original_PreviousDocIssueDate As Global.System.Nullable(Of Date), ByVal Original_FCR As Boolean, ByVal Original_Importe As Decimal, ByVal Original_Cuota As Decimal) As Integer
            Return Me.Update(Pending, SellerNIF, OwnerID, InstallationID, FiscalControlVersionID, TestMode, TaxSendingMode, RequirementCode, IsCanceled, DelayedSend, ExternalSync, InvoiceSeriesNumber, InvoiceSeries, InvoiceNumber, GenerationDateTime, GenerationOffsetHours, XmlZipRegistry, Hash, QR, DocumentIdentifier, DocumentIdentifierSub1, DocumentIdentifierSub2, CloudStatus, CloudPresentationDate, CloudTrackingCode, CloudErrorCode, CloudErrorMessage, CloudDuplicateId, PreviousDocSeriesNumber, PreviousDocSeries, PreviousDocNumber, PreviousDocIssueDate, PreviousDocHash, Corrections, Extension, FCR, Importe, Cuota, Original_ID, Original_Pending, Original_SellerNIF, Original_OwnerID, Original_FiscalControlVersionID, Original_TestMode, Original_TaxSendingMode, Original_IsCanceled, Original_DelayedSend, Original_ExternalSync, Original_InvoiceSeriesNumber, Original_InvoiceNumber, Original_GenerationDateTime, Original_GenerationOffsetHours, Original_CloudStatus, Original_CloudPresentationDate, Original_PreviousDocNumber, Original_PreviousDocIssueDate, Original_FCR, Original_Importe, Original_Cuota, Original_ID)
        End Function
    End Class
    
End Namespace
