Option Strict Off
Option Explicit On

' Typed DataSet DsConfig_Adhoc: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfig_Adhoc
    Inherits Global.System.Data.DataSet

    Private tableConfig_Adhoc As Config_AdhocDataTable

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
    Public ReadOnly Property Config_Adhoc() As Config_AdhocDataTable
        Get
            Return Me.tableConfig_Adhoc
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
        Dim cln As DsConfig_Adhoc = CType(MyBase.Clone,DsConfig_Adhoc)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Adhoc = CType(MyBase.Tables("Config_Adhoc"),Config_AdhocDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Adhoc) Is Nothing) Then
                Me.tableConfig_Adhoc.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfig_Adhoc"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfig_Adhoc.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Adhoc = New Config_AdhocDataTable()
        MyBase.Tables.Add(Me.tableConfig_Adhoc)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_AdhocRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_AdhocRowChangeEvent)

    Partial Public Class Config_AdhocDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_AdhocRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNexus_Activo As Global.System.Data.DataColumn

        Private columnNexus_ApiKey As Global.System.Data.DataColumn

        Private columnNexus_UrlApi As Global.System.Data.DataColumn

        Private columnNexus_UrlDashboard As Global.System.Data.DataColumn

        Private columnNexus_ActivarLog As Global.System.Data.DataColumn

        Private columnCodigoDeControl As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Adhoc"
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

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Nexus_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNexus_Activo
            End Get
        End Property

        Public ReadOnly Property Nexus_ApiKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNexus_ApiKey
            End Get
        End Property

        Public ReadOnly Property Nexus_UrlApiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNexus_UrlApi
            End Get
        End Property

        Public ReadOnly Property Nexus_UrlDashboardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNexus_UrlDashboard
            End Get
        End Property

        Public ReadOnly Property Nexus_ActivarLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNexus_ActivarLog
            End Get
        End Property

        Public ReadOnly Property CodigoDeControlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoDeControl
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_AdhocRow
            Get
                Return CType(Me.Rows(index),Config_AdhocRow)
            End Get
        End Property

        Public Event Config_AdhocRowChanging As Config_AdhocRowChangeEventHandler

        Public Event Config_AdhocRowChanged As Config_AdhocRowChangeEventHandler

        Public Event Config_AdhocRowDeleting As Config_AdhocRowChangeEventHandler

        Public Event Config_AdhocRowDeleted As Config_AdhocRowChangeEventHandler

        Public Overloads Sub AddConfig_AdhocRow(ByVal row As Config_AdhocRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_AdhocRow(ByVal Codigo As Decimal, ByVal Nexus_Activo As Boolean, ByVal Nexus_ApiKey As String, ByVal Nexus_UrlApi As String, ByVal Nexus_UrlDashboard As String, ByVal Nexus_ActivarLog As Boolean, ByVal CodigoDeControl As String) As Config_AdhocRow
            Dim rowConfig_AdhocRow As Config_AdhocRow = CType(Me.NewRow,Config_AdhocRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nexus_Activo, Nexus_ApiKey, Nexus_UrlApi, Nexus_UrlDashboard, Nexus_ActivarLog, CodigoDeControl}
            rowConfig_AdhocRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_AdhocRow)
            Return rowConfig_AdhocRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_AdhocRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_AdhocRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_AdhocDataTable = CType(MyBase.Clone,Config_AdhocDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_AdhocDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNexus_Activo = MyBase.Columns("Nexus_Activo")
            Me.columnNexus_ApiKey = MyBase.Columns("Nexus_ApiKey")
            Me.columnNexus_UrlApi = MyBase.Columns("Nexus_UrlApi")
            Me.columnNexus_UrlDashboard = MyBase.Columns("Nexus_UrlDashboard")
            Me.columnNexus_ActivarLog = MyBase.Columns("Nexus_ActivarLog")
            Me.columnCodigoDeControl = MyBase.Columns("CodigoDeControl")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNexus_Activo = New Global.System.Data.DataColumn("Nexus_Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNexus_Activo)
            Me.columnNexus_ApiKey = New Global.System.Data.DataColumn("Nexus_ApiKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNexus_ApiKey)
            Me.columnNexus_UrlApi = New Global.System.Data.DataColumn("Nexus_UrlApi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNexus_UrlApi)
            Me.columnNexus_UrlDashboard = New Global.System.Data.DataColumn("Nexus_UrlDashboard", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNexus_UrlDashboard)
            Me.columnNexus_ActivarLog = New Global.System.Data.DataColumn("Nexus_ActivarLog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNexus_ActivarLog)
            Me.columnCodigoDeControl = New Global.System.Data.DataColumn("CodigoDeControl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoDeControl)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_AdhocRow() As Config_AdhocRow
            Return CType(Me.NewRow,Config_AdhocRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_AdhocRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_AdhocRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_AdhocRowChanged(Me, New Config_AdhocRowChangeEvent(CType(e.Row,Config_AdhocRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_AdhocRowChanging(Me, New Config_AdhocRowChangeEvent(CType(e.Row,Config_AdhocRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_AdhocRowDeleted(Me, New Config_AdhocRowChangeEvent(CType(e.Row,Config_AdhocRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_AdhocRowDeleting(Me, New Config_AdhocRowChangeEvent(CType(e.Row,Config_AdhocRow), e.Action))
        End Sub

        Public Sub RemoveConfig_AdhocRow(ByVal row As Config_AdhocRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_AdhocRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Adhoc As Config_AdhocDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Adhoc = CType(Me.Table,Config_AdhocDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Adhoc.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Adhoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Adhoc.CodigoColumn) = value
            End Set
        End Property

        Public Property Nexus_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Adhoc.Nexus_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nexus_Activo' in table 'Config_Adhoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Adhoc.Nexus_ActivoColumn) = value
            End Set
        End Property

        Public Property Nexus_ApiKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Adhoc.Nexus_ApiKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nexus_ApiKey' in table 'Config_Adhoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Adhoc.Nexus_ApiKeyColumn) = value
            End Set
        End Property

        Public Property Nexus_UrlApi() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Adhoc.Nexus_UrlApiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nexus_UrlApi' in table 'Config_Adhoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Adhoc.Nexus_UrlApiColumn) = value
            End Set
        End Property

        Public Property Nexus_UrlDashboard() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Adhoc.Nexus_UrlDashboardColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nexus_UrlDashboard' in table 'Config_Adhoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Adhoc.Nexus_UrlDashboardColumn) = value
            End Set
        End Property

        Public Property Nexus_ActivarLog() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Adhoc.Nexus_ActivarLogColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nexus_ActivarLog' in table 'Config_Adhoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Adhoc.Nexus_ActivarLogColumn) = value
            End Set
        End Property

        Public Property CodigoDeControl() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Adhoc.CodigoDeControlColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoDeControl' in table 'Config_Adhoc' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Adhoc.CodigoDeControlColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_AdhocRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_AdhocRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_AdhocRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_AdhocRow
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
