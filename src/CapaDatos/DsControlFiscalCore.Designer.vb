Option Strict Off
Option Explicit On

' Typed DataSet DsControlFiscalCore: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsControlFiscalCore
    Inherits Global.System.Data.DataSet

    Private tableCFCoreChaining As CFCoreChainingDataTable

    Private tableCFCoreTaxEventRegistry As CFCoreTaxEventRegistryDataTable

    Private tableCFCoreTaxRegistry As CFCoreTaxRegistryDataTable
    Private tableCFCoreChainingTaxEvent As CFCoreChainingTaxEventDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFCoreChaining() As CFCoreChainingDataTable
        Get
            Return Me.tableCFCoreChaining
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFCoreTaxEventRegistry() As CFCoreTaxEventRegistryDataTable
        Get
            Return Me.tableCFCoreTaxEventRegistry
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFCoreTaxRegistry() As CFCoreTaxRegistryDataTable
        Get
            Return Me.tableCFCoreTaxRegistry
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CFCoreChainingTaxEvent() As CFCoreChainingTaxEventDataTable
        Get
            Return Me.tableCFCoreChainingTaxEvent
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsControlFiscalCore = CType(MyBase.Clone,DsControlFiscalCore)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCFCoreChaining = CType(MyBase.Tables("CFCoreChaining"),CFCoreChainingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFCoreChaining) Is Nothing) Then
                Me.tableCFCoreChaining.InitVars
            End If
        End If
        Me.tableCFCoreTaxEventRegistry = CType(MyBase.Tables("CFCoreTaxEventRegistry"),CFCoreTaxEventRegistryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFCoreTaxEventRegistry) Is Nothing) Then
                Me.tableCFCoreTaxEventRegistry.InitVars
            End If
        End If
        Me.tableCFCoreTaxRegistry = CType(MyBase.Tables("CFCoreTaxRegistry"),CFCoreTaxRegistryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFCoreTaxRegistry) Is Nothing) Then
                Me.tableCFCoreTaxRegistry.InitVars
            End If
        End If
        Me.tableCFCoreChainingTaxEvent = CType(MyBase.Tables("CFCoreChainingTaxEvent"),CFCoreChainingTaxEventDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCFCoreChainingTaxEvent) Is Nothing) Then
                Me.tableCFCoreChainingTaxEvent.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsControlFiscalCore"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsControlFiscalCore.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCFCoreChaining = New CFCoreChainingDataTable()
        MyBase.Tables.Add(Me.tableCFCoreChaining)
        Me.tableCFCoreTaxEventRegistry = New CFCoreTaxEventRegistryDataTable()
        MyBase.Tables.Add(Me.tableCFCoreTaxEventRegistry)
        Me.tableCFCoreTaxRegistry = New CFCoreTaxRegistryDataTable()
        MyBase.Tables.Add(Me.tableCFCoreTaxRegistry)
        Me.tableCFCoreChainingTaxEvent = New CFCoreChainingTaxEventDataTable()
        MyBase.Tables.Add(Me.tableCFCoreChainingTaxEvent)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub CFCoreChainingRowChangeEventHandler(ByVal sender As Object, ByVal e As CFCoreChainingRowChangeEvent)

    Public Delegate Sub CFCoreTaxEventRegistryRowChangeEventHandler(ByVal sender As Object, ByVal e As CFCoreTaxEventRegistryRowChangeEvent)

    Public Delegate Sub CFCoreTaxRegistryRowChangeEventHandler(ByVal sender As Object, ByVal e As CFCoreTaxRegistryRowChangeEvent)

    Partial Public Class CFCoreChainingDataTable
        Inherits Global.System.Data.TypedTableBase(Of CFCoreChainingRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnInstallationID As Global.System.Data.DataColumn

        Private columnSellerNIF As Global.System.Data.DataColumn

        Private columnPreviousDocSeriesNumber As Global.System.Data.DataColumn

        Private columnPreviousDocSeries As Global.System.Data.DataColumn

        Private columnPreviousDocNumber As Global.System.Data.DataColumn

        Private columnPreviousDocIssueDate As Global.System.Data.DataColumn

        Private columnPreviousDocHash As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CFCoreChaining"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property InstallationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationID
            End Get
        End Property

        Public ReadOnly Property SellerNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerNIF
            End Get
        End Property

        Public ReadOnly Property PreviousDocSeriesNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocSeriesNumber
            End Get
        End Property

        Public ReadOnly Property PreviousDocSeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocSeries
            End Get
        End Property

        Public ReadOnly Property PreviousDocNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocNumber
            End Get
        End Property

        Public ReadOnly Property PreviousDocIssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocIssueDate
            End Get
        End Property

        Public ReadOnly Property PreviousDocHashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocHash
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CFCoreChainingRow
            Get
                Return CType(Me.Rows(index),CFCoreChainingRow)
            End Get
        End Property

        Public Event CFCoreChainingRowChanging As CFCoreChainingRowChangeEventHandler

        Public Event CFCoreChainingRowChanged As CFCoreChainingRowChangeEventHandler

        Public Event CFCoreChainingRowDeleting As CFCoreChainingRowChangeEventHandler

        Public Event CFCoreChainingRowDeleted As CFCoreChainingRowChangeEventHandler

        Public Overloads Sub AddCFCoreChainingRow(ByVal row As CFCoreChainingRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCFCoreChainingRow(ByVal ID As Integer, ByVal InstallationID As String, ByVal SellerNIF As String, ByVal PreviousDocSeriesNumber As String, ByVal PreviousDocSeries As String, ByVal PreviousDocNumber As Integer, ByVal PreviousDocIssueDate As Date, ByVal PreviousDocHash As String) As CFCoreChainingRow
            Dim rowCFCoreChainingRow As CFCoreChainingRow = CType(Me.NewRow,CFCoreChainingRow)
            Dim columnValuesArray() As Object = New Object() {ID, InstallationID, SellerNIF, PreviousDocSeriesNumber, PreviousDocSeries, PreviousDocNumber, PreviousDocIssueDate, PreviousDocHash}
            rowCFCoreChainingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCFCoreChainingRow)
            Return rowCFCoreChainingRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CFCoreChainingDataTable = CType(MyBase.Clone,CFCoreChainingDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CFCoreChainingDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnInstallationID = MyBase.Columns("InstallationID")
            Me.columnSellerNIF = MyBase.Columns("SellerNIF")
            Me.columnPreviousDocSeriesNumber = MyBase.Columns("PreviousDocSeriesNumber")
            Me.columnPreviousDocSeries = MyBase.Columns("PreviousDocSeries")
            Me.columnPreviousDocNumber = MyBase.Columns("PreviousDocNumber")
            Me.columnPreviousDocIssueDate = MyBase.Columns("PreviousDocIssueDate")
            Me.columnPreviousDocHash = MyBase.Columns("PreviousDocHash")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnInstallationID = New Global.System.Data.DataColumn("InstallationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationID)
            Me.columnSellerNIF = New Global.System.Data.DataColumn("SellerNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerNIF)
            Me.columnPreviousDocSeriesNumber = New Global.System.Data.DataColumn("PreviousDocSeriesNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocSeriesNumber)
            Me.columnPreviousDocSeries = New Global.System.Data.DataColumn("PreviousDocSeries", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocSeries)
            Me.columnPreviousDocNumber = New Global.System.Data.DataColumn("PreviousDocNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocNumber)
            Me.columnPreviousDocIssueDate = New Global.System.Data.DataColumn("PreviousDocIssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocIssueDate)
            Me.columnPreviousDocHash = New Global.System.Data.DataColumn("PreviousDocHash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocHash)
        End Sub

        Public Function NewCFCoreChainingRow() As CFCoreChainingRow
            Return CType(Me.NewRow,CFCoreChainingRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CFCoreChainingRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CFCoreChainingRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CFCoreChainingRowChanged(Me, New CFCoreChainingRowChangeEvent(CType(e.Row,CFCoreChainingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CFCoreChainingRowChanging(Me, New CFCoreChainingRowChangeEvent(CType(e.Row,CFCoreChainingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CFCoreChainingRowDeleted(Me, New CFCoreChainingRowChangeEvent(CType(e.Row,CFCoreChainingRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CFCoreChainingRowDeleting(Me, New CFCoreChainingRowChangeEvent(CType(e.Row,CFCoreChainingRow), e.Action))
        End Sub

        Public Sub RemoveCFCoreChainingRow(ByVal row As CFCoreChainingRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CFCoreChainingRow
        Inherits Global.System.Data.DataRow

        Private tableCFCoreChaining As CFCoreChainingDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCFCoreChaining = CType(Me.Table,CFCoreChainingDataTable)
        End Sub

        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreChaining.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'CFCoreChaining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreChaining.IDColumn) = value
            End Set
        End Property

        Public Property InstallationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreChaining.InstallationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstallationID' in table 'CFCoreChaining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreChaining.InstallationIDColumn) = value
            End Set
        End Property

        Public Property SellerNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreChaining.SellerNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellerNIF' in table 'CFCoreChaining' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreChaining.SellerNIFColumn) = value
            End Set
        End Property
    End Class

    Public Class CFCoreChainingRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CFCoreChainingRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CFCoreChainingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CFCoreChainingRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class CFCoreTaxEventRegistryDataTable
        Inherits Global.System.Data.TypedTableBase(Of CFCoreTaxEventRegistryRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnSellerNIF As Global.System.Data.DataColumn

        Private columnOwnerID As Global.System.Data.DataColumn

        Private columnInstallationID As Global.System.Data.DataColumn

        Private columnTestMode As Global.System.Data.DataColumn

        Private columnEventType As Global.System.Data.DataColumn

        Private columnDateTimeZone As Global.System.Data.DataColumn

        Private columnXmlZipRegistry As Global.System.Data.DataColumn

        Private columnHash As Global.System.Data.DataColumn

        Private columnExternalSync As Global.System.Data.DataColumn

        Private columnFCR As Global.System.Data.DataColumn

        Private columnGenerationDateTime As Global.System.Data.DataColumn

        Private columnSyncID As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CFCoreTaxEventRegistry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property SellerNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerNIF
            End Get
        End Property

        Public ReadOnly Property OwnerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerID
            End Get
        End Property

        Public ReadOnly Property InstallationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationID
            End Get
        End Property

        Public ReadOnly Property TestModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestMode
            End Get
        End Property

        Public ReadOnly Property EventTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEventType
            End Get
        End Property

        Public ReadOnly Property DateTimeZoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateTimeZone
            End Get
        End Property

        Public ReadOnly Property XmlZipRegistryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXmlZipRegistry
            End Get
        End Property

        Public ReadOnly Property HashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHash
            End Get
        End Property

        Public ReadOnly Property ExternalSyncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalSync
            End Get
        End Property

        Public ReadOnly Property FCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCR
            End Get
        End Property

        Public ReadOnly Property GenerationDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenerationDateTime
            End Get
        End Property

        Public ReadOnly Property SyncIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSyncID
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CFCoreTaxEventRegistryRow
            Get
                Return CType(Me.Rows(index),CFCoreTaxEventRegistryRow)
            End Get
        End Property

        Public Event CFCoreTaxEventRegistryRowChanging As CFCoreTaxEventRegistryRowChangeEventHandler

        Public Event CFCoreTaxEventRegistryRowChanged As CFCoreTaxEventRegistryRowChangeEventHandler

        Public Event CFCoreTaxEventRegistryRowDeleting As CFCoreTaxEventRegistryRowChangeEventHandler

        Public Event CFCoreTaxEventRegistryRowDeleted As CFCoreTaxEventRegistryRowChangeEventHandler

        Public Overloads Sub AddCFCoreTaxEventRegistryRow(ByVal row As CFCoreTaxEventRegistryRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCFCoreTaxEventRegistryRow(ByVal ID As Integer, ByVal SellerNIF As String, ByVal OwnerID As String, ByVal InstallationID As String, ByVal TestMode As Boolean, ByVal EventType As Integer, ByVal DateTimeZone As String, ByVal XmlZipRegistry() As Byte, ByVal Hash As String, ByVal ExternalSync As Boolean, ByVal FCR As Boolean, ByVal GenerationDateTime As Date, ByVal SyncID As String) As CFCoreTaxEventRegistryRow
            Dim rowCFCoreTaxEventRegistryRow As CFCoreTaxEventRegistryRow = CType(Me.NewRow,CFCoreTaxEventRegistryRow)
            Dim columnValuesArray() As Object = New Object() {ID, SellerNIF, OwnerID, InstallationID, TestMode, EventType, DateTimeZone, XmlZipRegistry, Hash, ExternalSync, FCR, GenerationDateTime, SyncID}
            rowCFCoreTaxEventRegistryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCFCoreTaxEventRegistryRow)
            Return rowCFCoreTaxEventRegistryRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CFCoreTaxEventRegistryDataTable = CType(MyBase.Clone,CFCoreTaxEventRegistryDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CFCoreTaxEventRegistryDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSellerNIF = MyBase.Columns("SellerNIF")
            Me.columnOwnerID = MyBase.Columns("OwnerID")
            Me.columnInstallationID = MyBase.Columns("InstallationID")
            Me.columnTestMode = MyBase.Columns("TestMode")
            Me.columnEventType = MyBase.Columns("EventType")
            Me.columnDateTimeZone = MyBase.Columns("DateTimeZone")
            Me.columnXmlZipRegistry = MyBase.Columns("XmlZipRegistry")
            Me.columnHash = MyBase.Columns("Hash")
            Me.columnExternalSync = MyBase.Columns("ExternalSync")
            Me.columnFCR = MyBase.Columns("FCR")
            Me.columnGenerationDateTime = MyBase.Columns("GenerationDateTime")
            Me.columnSyncID = MyBase.Columns("SyncID")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSellerNIF = New Global.System.Data.DataColumn("SellerNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerNIF)
            Me.columnOwnerID = New Global.System.Data.DataColumn("OwnerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerID)
            Me.columnInstallationID = New Global.System.Data.DataColumn("InstallationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationID)
            Me.columnTestMode = New Global.System.Data.DataColumn("TestMode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestMode)
            Me.columnEventType = New Global.System.Data.DataColumn("EventType", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEventType)
            Me.columnDateTimeZone = New Global.System.Data.DataColumn("DateTimeZone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateTimeZone)
            Me.columnXmlZipRegistry = New Global.System.Data.DataColumn("XmlZipRegistry", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXmlZipRegistry)
            Me.columnHash = New Global.System.Data.DataColumn("Hash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHash)
            Me.columnExternalSync = New Global.System.Data.DataColumn("ExternalSync", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalSync)
            Me.columnFCR = New Global.System.Data.DataColumn("FCR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCR)
            Me.columnGenerationDateTime = New Global.System.Data.DataColumn("GenerationDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerationDateTime)
            Me.columnSyncID = New Global.System.Data.DataColumn("SyncID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSyncID)
        End Sub

        Public Function NewCFCoreTaxEventRegistryRow() As CFCoreTaxEventRegistryRow
            Return CType(Me.NewRow,CFCoreTaxEventRegistryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CFCoreTaxEventRegistryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CFCoreTaxEventRegistryRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CFCoreTaxEventRegistryRowChanged(Me, New CFCoreTaxEventRegistryRowChangeEvent(CType(e.Row,CFCoreTaxEventRegistryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CFCoreTaxEventRegistryRowChanging(Me, New CFCoreTaxEventRegistryRowChangeEvent(CType(e.Row,CFCoreTaxEventRegistryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CFCoreTaxEventRegistryRowDeleted(Me, New CFCoreTaxEventRegistryRowChangeEvent(CType(e.Row,CFCoreTaxEventRegistryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CFCoreTaxEventRegistryRowDeleting(Me, New CFCoreTaxEventRegistryRowChangeEvent(CType(e.Row,CFCoreTaxEventRegistryRow), e.Action))
        End Sub

        Public Sub RemoveCFCoreTaxEventRegistryRow(ByVal row As CFCoreTaxEventRegistryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CFCoreTaxEventRegistryRow
        Inherits Global.System.Data.DataRow

        Private tableCFCoreTaxEventRegistry As CFCoreTaxEventRegistryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCFCoreTaxEventRegistry = CType(Me.Table,CFCoreTaxEventRegistryDataTable)
        End Sub

        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxEventRegistry.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'CFCoreTaxEventRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxEventRegistry.IDColumn) = value
            End Set
        End Property

        Public Property SellerNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxEventRegistry.SellerNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellerNIF' in table 'CFCoreTaxEventRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxEventRegistry.SellerNIFColumn) = value
            End Set
        End Property

        Public Property InstallationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxEventRegistry.InstallationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstallationID' in table 'CFCoreTaxEventRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxEventRegistry.InstallationIDColumn) = value
            End Set
        End Property

        Public Property ExternalSync() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxEventRegistry.ExternalSyncColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExternalSync' in table 'CFCoreTaxEventRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxEventRegistry.ExternalSyncColumn) = value
            End Set
        End Property

        Public Property FCR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxEventRegistry.FCRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCR' in table 'CFCoreTaxEventRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxEventRegistry.FCRColumn) = value
            End Set
        End Property

        Public Property GenerationDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxEventRegistry.GenerationDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenerationDateTime' in table 'CFCoreTaxEventRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxEventRegistry.GenerationDateTimeColumn) = value
            End Set
        End Property

        Public Property SyncID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxEventRegistry.SyncIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SyncID' in table 'CFCoreTaxEventRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxEventRegistry.SyncIDColumn) = value
            End Set
        End Property
    End Class

    Public Class CFCoreTaxEventRegistryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CFCoreTaxEventRegistryRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CFCoreTaxEventRegistryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CFCoreTaxEventRegistryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class CFCoreTaxRegistryDataTable
        Inherits Global.System.Data.TypedTableBase(Of CFCoreTaxRegistryRow)

        Private columnID As Global.System.Data.DataColumn

        Private columnPending As Global.System.Data.DataColumn

        Private columnSellerNIF As Global.System.Data.DataColumn

        Private columnOwnerID As Global.System.Data.DataColumn

        Private columnInstallationID As Global.System.Data.DataColumn

        Private columnFiscalControlVersionID As Global.System.Data.DataColumn

        Private columnTestMode As Global.System.Data.DataColumn

        Private columnTaxSendingMode As Global.System.Data.DataColumn

        Private columnRequirementCode As Global.System.Data.DataColumn

        Private columnIsCanceled As Global.System.Data.DataColumn

        Private columnDelayedSend As Global.System.Data.DataColumn

        Private columnExternalSync As Global.System.Data.DataColumn

        Private columnInvoiceSeriesNumber As Global.System.Data.DataColumn

        Private columnInvoiceSeries As Global.System.Data.DataColumn

        Private columnInvoiceNumber As Global.System.Data.DataColumn

        Private columnGenerationDateTime As Global.System.Data.DataColumn

        Private columnGenerationOffsetHours As Global.System.Data.DataColumn

        Private columnXmlZipRegistry As Global.System.Data.DataColumn

        Private columnHash As Global.System.Data.DataColumn

        Private columnQR As Global.System.Data.DataColumn

        Private columnDocumentIdentifier As Global.System.Data.DataColumn

        Private columnDocumentIdentifierSub1 As Global.System.Data.DataColumn

        Private columnDocumentIdentifierSub2 As Global.System.Data.DataColumn

        Private columnCloudStatus As Global.System.Data.DataColumn

        Private columnCloudPresentationDate As Global.System.Data.DataColumn

        Private columnCloudTrackingCode As Global.System.Data.DataColumn

        Private columnCloudErrorCode As Global.System.Data.DataColumn

        Private columnCloudErrorMessage As Global.System.Data.DataColumn

        Private columnCloudDuplicateId As Global.System.Data.DataColumn

        Private columnPreviousDocSeriesNumber As Global.System.Data.DataColumn

        Private columnPreviousDocSeries As Global.System.Data.DataColumn

        Private columnPreviousDocNumber As Global.System.Data.DataColumn

        Private columnPreviousDocIssueDate As Global.System.Data.DataColumn

        Private columnPreviousDocHash As Global.System.Data.DataColumn

        Private columnCorrections As Global.System.Data.DataColumn

        Private columnExtension As Global.System.Data.DataColumn

        Private columnFCR As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnCuota As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CFCoreTaxRegistry"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property PendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPending
            End Get
        End Property

        Public ReadOnly Property SellerNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerNIF
            End Get
        End Property

        Public ReadOnly Property OwnerIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerID
            End Get
        End Property

        Public ReadOnly Property InstallationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationID
            End Get
        End Property

        Public ReadOnly Property FiscalControlVersionIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFiscalControlVersionID
            End Get
        End Property

        Public ReadOnly Property TestModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTestMode
            End Get
        End Property

        Public ReadOnly Property TaxSendingModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxSendingMode
            End Get
        End Property

        Public ReadOnly Property RequirementCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRequirementCode
            End Get
        End Property

        Public ReadOnly Property IsCanceledColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCanceled
            End Get
        End Property

        Public ReadOnly Property DelayedSendColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelayedSend
            End Get
        End Property

        Public ReadOnly Property ExternalSyncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExternalSync
            End Get
        End Property

        Public ReadOnly Property InvoiceSeriesNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSeriesNumber
            End Get
        End Property

        Public ReadOnly Property InvoiceSeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSeries
            End Get
        End Property

        Public ReadOnly Property InvoiceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceNumber
            End Get
        End Property

        Public ReadOnly Property GenerationDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenerationDateTime
            End Get
        End Property

        Public ReadOnly Property GenerationOffsetHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenerationOffsetHours
            End Get
        End Property

        Public ReadOnly Property XmlZipRegistryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXmlZipRegistry
            End Get
        End Property

        Public ReadOnly Property HashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHash
            End Get
        End Property

        Public ReadOnly Property QRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQR
            End Get
        End Property

        Public ReadOnly Property DocumentIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentIdentifier
            End Get
        End Property

        Public ReadOnly Property DocumentIdentifierSub1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentIdentifierSub1
            End Get
        End Property

        Public ReadOnly Property DocumentIdentifierSub2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentIdentifierSub2
            End Get
        End Property

        Public ReadOnly Property CloudStatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloudStatus
            End Get
        End Property

        Public ReadOnly Property CloudPresentationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloudPresentationDate
            End Get
        End Property

        Public ReadOnly Property CloudTrackingCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloudTrackingCode
            End Get
        End Property

        Public ReadOnly Property CloudErrorCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloudErrorCode
            End Get
        End Property

        Public ReadOnly Property CloudErrorMessageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloudErrorMessage
            End Get
        End Property

        Public ReadOnly Property CloudDuplicateIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloudDuplicateId
            End Get
        End Property

        Public ReadOnly Property PreviousDocSeriesNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocSeriesNumber
            End Get
        End Property

        Public ReadOnly Property PreviousDocSeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocSeries
            End Get
        End Property

        Public ReadOnly Property PreviousDocNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocNumber
            End Get
        End Property

        Public ReadOnly Property PreviousDocIssueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocIssueDate
            End Get
        End Property

        Public ReadOnly Property PreviousDocHashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousDocHash
            End Get
        End Property

        Public ReadOnly Property CorrectionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorrections
            End Get
        End Property

        Public ReadOnly Property ExtensionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExtension
            End Get
        End Property

        Public ReadOnly Property FCRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCR
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property CuotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuota
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CFCoreTaxRegistryRow
            Get
                Return CType(Me.Rows(index),CFCoreTaxRegistryRow)
            End Get
        End Property

        Public Event CFCoreTaxRegistryRowChanging As CFCoreTaxRegistryRowChangeEventHandler

        Public Event CFCoreTaxRegistryRowChanged As CFCoreTaxRegistryRowChangeEventHandler

        Public Event CFCoreTaxRegistryRowDeleting As CFCoreTaxRegistryRowChangeEventHandler

        Public Event CFCoreTaxRegistryRowDeleted As CFCoreTaxRegistryRowChangeEventHandler

        Public Overloads Sub AddCFCoreTaxRegistryRow(ByVal row As CFCoreTaxRegistryRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCFCoreTaxRegistryRow(ByVal ID As Integer, ByVal Pending As Boolean, ByVal SellerNIF As String, ByVal OwnerID As String, ByVal InstallationID As String, ByVal FiscalControlVersionID As Integer, ByVal TestMode As Boolean, ByVal TaxSendingMode As Integer, ByVal RequirementCode As String, ByVal IsCanceled As Boolean, ByVal DelayedSend As Boolean, ByVal ExternalSync As Boolean, ByVal InvoiceSeriesNumber As String, ByVal InvoiceSeries As String, ByVal InvoiceNumber As Integer, ByVal GenerationDateTime As Date, ByVal GenerationOffsetHours As Integer, ByVal XmlZipRegistry() As Byte, ByVal Hash As String, ByVal QR As String, ByVal DocumentIdentifier As String, ByVal DocumentIdentifierSub1 As String, ByVal DocumentIdentifierSub2 As String, ByVal CloudStatus As Integer, ByVal CloudPresentationDate As Date, ByVal CloudTrackingCode As String, ByVal CloudErrorCode As String, ByVal CloudErrorMessage As String, ByVal CloudDuplicateId As String, ByVal PreviousDocSeriesNumber As String, ByVal PreviousDocSeries As String, ByVal PreviousDocNumber As Integer, ByVal PreviousDocIssueDate As Date, ByVal PreviousDocHash As String, ByVal Corrections As String, ByVal Extension() As Byte, ByVal FCR As Boolean, ByVal Importe As Decimal, ByVal Cuota As Decimal) As CFCoreTaxRegistryRow
            Dim rowCFCoreTaxRegistryRow As CFCoreTaxRegistryRow = CType(Me.NewRow,CFCoreTaxRegistryRow)
            Dim columnValuesArray() As Object = New Object() {ID, Pending, SellerNIF, OwnerID, InstallationID, FiscalControlVersionID, TestMode, TaxSendingMode, RequirementCode, IsCanceled, DelayedSend, ExternalSync, InvoiceSeriesNumber, InvoiceSeries, InvoiceNumber, GenerationDateTime, GenerationOffsetHours, XmlZipRegistry, Hash, QR, DocumentIdentifier, DocumentIdentifierSub1, DocumentIdentifierSub2, CloudStatus, CloudPresentationDate, CloudTrackingCode, CloudErrorCode, CloudErrorMessage, CloudDuplicateId, PreviousDocSeriesNumber, PreviousDocSeries, PreviousDocNumber, PreviousDocIssueDate, PreviousDocHash, Corrections, Extension, FCR, Importe, Cuota}
            rowCFCoreTaxRegistryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCFCoreTaxRegistryRow)
            Return rowCFCoreTaxRegistryRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CFCoreTaxRegistryDataTable = CType(MyBase.Clone,CFCoreTaxRegistryDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CFCoreTaxRegistryDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPending = MyBase.Columns("Pending")
            Me.columnSellerNIF = MyBase.Columns("SellerNIF")
            Me.columnOwnerID = MyBase.Columns("OwnerID")
            Me.columnInstallationID = MyBase.Columns("InstallationID")
            Me.columnFiscalControlVersionID = MyBase.Columns("FiscalControlVersionID")
            Me.columnTestMode = MyBase.Columns("TestMode")
            Me.columnTaxSendingMode = MyBase.Columns("TaxSendingMode")
            Me.columnRequirementCode = MyBase.Columns("RequirementCode")
            Me.columnIsCanceled = MyBase.Columns("IsCanceled")
            Me.columnDelayedSend = MyBase.Columns("DelayedSend")
            Me.columnExternalSync = MyBase.Columns("ExternalSync")
            Me.columnInvoiceSeriesNumber = MyBase.Columns("InvoiceSeriesNumber")
            Me.columnInvoiceSeries = MyBase.Columns("InvoiceSeries")
            Me.columnInvoiceNumber = MyBase.Columns("InvoiceNumber")
            Me.columnGenerationDateTime = MyBase.Columns("GenerationDateTime")
            Me.columnGenerationOffsetHours = MyBase.Columns("GenerationOffsetHours")
            Me.columnXmlZipRegistry = MyBase.Columns("XmlZipRegistry")
            Me.columnHash = MyBase.Columns("Hash")
            Me.columnQR = MyBase.Columns("QR")
            Me.columnDocumentIdentifier = MyBase.Columns("DocumentIdentifier")
            Me.columnDocumentIdentifierSub1 = MyBase.Columns("DocumentIdentifierSub1")
            Me.columnDocumentIdentifierSub2 = MyBase.Columns("DocumentIdentifierSub2")
            Me.columnCloudStatus = MyBase.Columns("CloudStatus")
            Me.columnCloudPresentationDate = MyBase.Columns("CloudPresentationDate")
            Me.columnCloudTrackingCode = MyBase.Columns("CloudTrackingCode")
            Me.columnCloudErrorCode = MyBase.Columns("CloudErrorCode")
            Me.columnCloudErrorMessage = MyBase.Columns("CloudErrorMessage")
            Me.columnCloudDuplicateId = MyBase.Columns("CloudDuplicateId")
            Me.columnPreviousDocSeriesNumber = MyBase.Columns("PreviousDocSeriesNumber")
            Me.columnPreviousDocSeries = MyBase.Columns("PreviousDocSeries")
            Me.columnPreviousDocNumber = MyBase.Columns("PreviousDocNumber")
            Me.columnPreviousDocIssueDate = MyBase.Columns("PreviousDocIssueDate")
            Me.columnPreviousDocHash = MyBase.Columns("PreviousDocHash")
            Me.columnCorrections = MyBase.Columns("Corrections")
            Me.columnExtension = MyBase.Columns("Extension")
            Me.columnFCR = MyBase.Columns("FCR")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnCuota = MyBase.Columns("Cuota")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPending = New Global.System.Data.DataColumn("Pending", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPending)
            Me.columnSellerNIF = New Global.System.Data.DataColumn("SellerNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerNIF)
            Me.columnOwnerID = New Global.System.Data.DataColumn("OwnerID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerID)
            Me.columnInstallationID = New Global.System.Data.DataColumn("InstallationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationID)
            Me.columnFiscalControlVersionID = New Global.System.Data.DataColumn("FiscalControlVersionID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFiscalControlVersionID)
            Me.columnTestMode = New Global.System.Data.DataColumn("TestMode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTestMode)
            Me.columnTaxSendingMode = New Global.System.Data.DataColumn("TaxSendingMode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxSendingMode)
            Me.columnRequirementCode = New Global.System.Data.DataColumn("RequirementCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequirementCode)
            Me.columnIsCanceled = New Global.System.Data.DataColumn("IsCanceled", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsCanceled)
            Me.columnDelayedSend = New Global.System.Data.DataColumn("DelayedSend", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelayedSend)
            Me.columnExternalSync = New Global.System.Data.DataColumn("ExternalSync", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExternalSync)
            Me.columnInvoiceSeriesNumber = New Global.System.Data.DataColumn("InvoiceSeriesNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSeriesNumber)
            Me.columnInvoiceSeries = New Global.System.Data.DataColumn("InvoiceSeries", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSeries)
            Me.columnInvoiceNumber = New Global.System.Data.DataColumn("InvoiceNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceNumber)
            Me.columnGenerationDateTime = New Global.System.Data.DataColumn("GenerationDateTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerationDateTime)
            Me.columnGenerationOffsetHours = New Global.System.Data.DataColumn("GenerationOffsetHours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenerationOffsetHours)
            Me.columnXmlZipRegistry = New Global.System.Data.DataColumn("XmlZipRegistry", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXmlZipRegistry)
            Me.columnHash = New Global.System.Data.DataColumn("Hash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHash)
            Me.columnQR = New Global.System.Data.DataColumn("QR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQR)
            Me.columnDocumentIdentifier = New Global.System.Data.DataColumn("DocumentIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentIdentifier)
            Me.columnDocumentIdentifierSub1 = New Global.System.Data.DataColumn("DocumentIdentifierSub1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentIdentifierSub1)
            Me.columnDocumentIdentifierSub2 = New Global.System.Data.DataColumn("DocumentIdentifierSub2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentIdentifierSub2)
            Me.columnCloudStatus = New Global.System.Data.DataColumn("CloudStatus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudStatus)
            Me.columnCloudPresentationDate = New Global.System.Data.DataColumn("CloudPresentationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudPresentationDate)
            Me.columnCloudTrackingCode = New Global.System.Data.DataColumn("CloudTrackingCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudTrackingCode)
            Me.columnCloudErrorCode = New Global.System.Data.DataColumn("CloudErrorCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudErrorCode)
            Me.columnCloudErrorMessage = New Global.System.Data.DataColumn("CloudErrorMessage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudErrorMessage)
            Me.columnCloudDuplicateId = New Global.System.Data.DataColumn("CloudDuplicateId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloudDuplicateId)
            Me.columnPreviousDocSeriesNumber = New Global.System.Data.DataColumn("PreviousDocSeriesNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocSeriesNumber)
            Me.columnPreviousDocSeries = New Global.System.Data.DataColumn("PreviousDocSeries", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocSeries)
            Me.columnPreviousDocNumber = New Global.System.Data.DataColumn("PreviousDocNumber", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocNumber)
            Me.columnPreviousDocIssueDate = New Global.System.Data.DataColumn("PreviousDocIssueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocIssueDate)
            Me.columnPreviousDocHash = New Global.System.Data.DataColumn("PreviousDocHash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousDocHash)
            Me.columnCorrections = New Global.System.Data.DataColumn("Corrections", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorrections)
            Me.columnExtension = New Global.System.Data.DataColumn("Extension", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtension)
            Me.columnFCR = New Global.System.Data.DataColumn("FCR", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCR)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnCuota = New Global.System.Data.DataColumn("Cuota", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuota)
        End Sub

        Public Function NewCFCoreTaxRegistryRow() As CFCoreTaxRegistryRow
            Return CType(Me.NewRow,CFCoreTaxRegistryRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CFCoreTaxRegistryRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CFCoreTaxRegistryRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CFCoreTaxRegistryRowChanged(Me, New CFCoreTaxRegistryRowChangeEvent(CType(e.Row,CFCoreTaxRegistryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CFCoreTaxRegistryRowChanging(Me, New CFCoreTaxRegistryRowChangeEvent(CType(e.Row,CFCoreTaxRegistryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CFCoreTaxRegistryRowDeleted(Me, New CFCoreTaxRegistryRowChangeEvent(CType(e.Row,CFCoreTaxRegistryRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CFCoreTaxRegistryRowDeleting(Me, New CFCoreTaxRegistryRowChangeEvent(CType(e.Row,CFCoreTaxRegistryRow), e.Action))
        End Sub

        Public Sub RemoveCFCoreTaxRegistryRow(ByVal row As CFCoreTaxRegistryRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CFCoreTaxRegistryRow
        Inherits Global.System.Data.DataRow

        Private tableCFCoreTaxRegistry As CFCoreTaxRegistryDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCFCoreTaxRegistry = CType(Me.Table,CFCoreTaxRegistryDataTable)
        End Sub

        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.IDColumn) = value
            End Set
        End Property

        Public Property Pending() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.PendingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pending' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.PendingColumn) = value
            End Set
        End Property

        Public Property SellerNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.SellerNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellerNIF' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.SellerNIFColumn) = value
            End Set
        End Property

        Public Property InstallationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.InstallationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstallationID' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.InstallationIDColumn) = value
            End Set
        End Property

        Public Property ExternalSync() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.ExternalSyncColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExternalSync' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.ExternalSyncColumn) = value
            End Set
        End Property

        Public Property InvoiceSeries() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.InvoiceSeriesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceSeries' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.InvoiceSeriesColumn) = value
            End Set
        End Property

        Public Property InvoiceNumber() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.InvoiceNumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceNumber' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.InvoiceNumberColumn) = value
            End Set
        End Property

        Public Property GenerationDateTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.GenerationDateTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GenerationDateTime' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.GenerationDateTimeColumn) = value
            End Set
        End Property

        Public Property QR() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.QRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QR' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.QRColumn) = value
            End Set
        End Property

        Public Property Extension() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.ExtensionColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Extension' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.ExtensionColumn) = value
            End Set
        End Property

        Public Property FCR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.FCRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCR' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.FCRColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreTaxRegistry.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'CFCoreTaxRegistry' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreTaxRegistry.ImporteColumn) = value
            End Set
        End Property
    End Class

    Public Class CFCoreTaxRegistryRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As CFCoreTaxRegistryRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CFCoreTaxRegistryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CFCoreTaxRegistryRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Delegate Sub CFCoreChainingTaxEventRowChangeEventHandler(ByVal sender As Object, ByVal e As CFCoreChainingTaxEventRowChangeEvent)

    Partial Public Class CFCoreChainingTaxEventDataTable
        Inherits Global.System.Data.TypedTableBase(Of CFCoreChainingTaxEventRow)
        Private columnID As Global.System.Data.DataColumn
        Private columnInstallationID As Global.System.Data.DataColumn
        Private columnSellerNIF As Global.System.Data.DataColumn
        Private columnPreviousEventDate As Global.System.Data.DataColumn
        Private columnPreviousEventHash As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "CFCoreChainingTaxEvent"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        Public ReadOnly Property InstallationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallationID
            End Get
        End Property

        Public ReadOnly Property SellerNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSellerNIF
            End Get
        End Property

        Public ReadOnly Property PreviousEventDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousEventDate
            End Get
        End Property

        Public ReadOnly Property PreviousEventHashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPreviousEventHash
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As CFCoreChainingTaxEventRow
            Get
                Return CType(Me.Rows(index),CFCoreChainingTaxEventRow)
            End Get
        End Property

        Public Event CFCoreChainingTaxEventRowChanging As CFCoreChainingTaxEventRowChangeEventHandler

        Public Event CFCoreChainingTaxEventRowChanged As CFCoreChainingTaxEventRowChangeEventHandler

        Public Event CFCoreChainingTaxEventRowDeleting As CFCoreChainingTaxEventRowChangeEventHandler

        Public Event CFCoreChainingTaxEventRowDeleted As CFCoreChainingTaxEventRowChangeEventHandler

        Public Overloads Sub AddCFCoreChainingTaxEventRow(ByVal row As CFCoreChainingTaxEventRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCFCoreChainingTaxEventRow(ByVal ID As Integer, ByVal InstallationID As String, ByVal SellerNIF As String, ByVal PreviousEventDate As Date, ByVal PreviousEventHash As String) As CFCoreChainingTaxEventRow
            Dim rowCFCoreChainingTaxEventRow As CFCoreChainingTaxEventRow = CType(Me.NewRow,CFCoreChainingTaxEventRow)
            Dim columnValuesArray() As Object = New Object() {ID, InstallationID, SellerNIF, PreviousEventDate, PreviousEventHash}
            rowCFCoreChainingTaxEventRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCFCoreChainingTaxEventRow)
            Return rowCFCoreChainingTaxEventRow
        End Function

        Public Function FindByID(ByVal ID As Integer) As CFCoreChainingTaxEventRow
            Return CType(Me.Rows.Find(New Object() {ID}),CFCoreChainingTaxEventRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CFCoreChainingTaxEventDataTable = CType(MyBase.Clone,CFCoreChainingTaxEventDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CFCoreChainingTaxEventDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnInstallationID = MyBase.Columns("InstallationID")
            Me.columnSellerNIF = MyBase.Columns("SellerNIF")
            Me.columnPreviousEventDate = MyBase.Columns("PreviousEventDate")
            Me.columnPreviousEventHash = MyBase.Columns("PreviousEventHash")
        End Sub

        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnInstallationID = New Global.System.Data.DataColumn("InstallationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallationID)
            Me.columnSellerNIF = New Global.System.Data.DataColumn("SellerNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSellerNIF)
            Me.columnPreviousEventDate = New Global.System.Data.DataColumn("PreviousEventDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousEventDate)
            Me.columnPreviousEventHash = New Global.System.Data.DataColumn("PreviousEventHash", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPreviousEventHash)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AllowDBNull = false
        End Sub

        Public Function NewCFCoreChainingTaxEventRow() As CFCoreChainingTaxEventRow
            Return CType(Me.NewRow,CFCoreChainingTaxEventRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CFCoreChainingTaxEventRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CFCoreChainingTaxEventRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CFCoreChainingTaxEventRowChanged(Me, New CFCoreChainingTaxEventRowChangeEvent(CType(e.Row,CFCoreChainingTaxEventRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CFCoreChainingTaxEventRowChanging(Me, New CFCoreChainingTaxEventRowChangeEvent(CType(e.Row,CFCoreChainingTaxEventRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CFCoreChainingTaxEventRowDeleted(Me, New CFCoreChainingTaxEventRowChangeEvent(CType(e.Row,CFCoreChainingTaxEventRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CFCoreChainingTaxEventRowDeleting(Me, New CFCoreChainingTaxEventRowChangeEvent(CType(e.Row,CFCoreChainingTaxEventRow), e.Action))
        End Sub

        Public Sub RemoveCFCoreChainingTaxEventRow(ByVal row As CFCoreChainingTaxEventRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class CFCoreChainingTaxEventRow
        Inherits Global.System.Data.DataRow
        Private tableCFCoreChainingTaxEvent As CFCoreChainingTaxEventDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCFCoreChainingTaxEvent = CType(Me.Table,CFCoreChainingTaxEventDataTable)
        End Sub

        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreChainingTaxEvent.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'CFCoreChainingTaxEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreChainingTaxEvent.IDColumn) = value
            End Set
        End Property

        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableCFCoreChainingTaxEvent.IDColumn)
        End Function

        Public Sub SetIDNull()
            Me(Me.tableCFCoreChainingTaxEvent.IDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property InstallationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreChainingTaxEvent.InstallationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstallationID' in table 'CFCoreChainingTaxEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreChainingTaxEvent.InstallationIDColumn) = value
            End Set
        End Property

        Public Function IsInstallationIDNull() As Boolean
            Return Me.IsNull(Me.tableCFCoreChainingTaxEvent.InstallationIDColumn)
        End Function

        Public Sub SetInstallationIDNull()
            Me(Me.tableCFCoreChainingTaxEvent.InstallationIDColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property SellerNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreChainingTaxEvent.SellerNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SellerNIF' in table 'CFCoreChainingTaxEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreChainingTaxEvent.SellerNIFColumn) = value
            End Set
        End Property

        Public Function IsSellerNIFNull() As Boolean
            Return Me.IsNull(Me.tableCFCoreChainingTaxEvent.SellerNIFColumn)
        End Function

        Public Sub SetSellerNIFNull()
            Me(Me.tableCFCoreChainingTaxEvent.SellerNIFColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property PreviousEventDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreChainingTaxEvent.PreviousEventDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousEventDate' in table 'CFCoreChainingTaxEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreChainingTaxEvent.PreviousEventDateColumn) = value
            End Set
        End Property

        Public Function IsPreviousEventDateNull() As Boolean
            Return Me.IsNull(Me.tableCFCoreChainingTaxEvent.PreviousEventDateColumn)
        End Function

        Public Sub SetPreviousEventDateNull()
            Me(Me.tableCFCoreChainingTaxEvent.PreviousEventDateColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property PreviousEventHash() As String
            Get
                Try 
                    Return CType(Me(Me.tableCFCoreChainingTaxEvent.PreviousEventHashColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PreviousEventHash' in table 'CFCoreChainingTaxEvent' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCFCoreChainingTaxEvent.PreviousEventHashColumn) = value
            End Set
        End Property

        Public Function IsPreviousEventHashNull() As Boolean
            Return Me.IsNull(Me.tableCFCoreChainingTaxEvent.PreviousEventHashColumn)
        End Function

        Public Sub SetPreviousEventHashNull()
            Me(Me.tableCFCoreChainingTaxEvent.PreviousEventHashColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class CFCoreChainingTaxEventRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As CFCoreChainingTaxEventRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As CFCoreChainingTaxEventRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As CFCoreChainingTaxEventRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
