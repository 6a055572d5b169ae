Option Strict Off
Option Explicit On

' Typed DataSet DsGstock: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsGstock
    Inherits Global.System.Data.DataSet

    Private tableConfig_Gstock As Config_GstockDataTable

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
    Public ReadOnly Property Config_Gstock() As Config_GstockDataTable
        Get
            Return Me.tableConfig_Gstock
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
        Dim cln As DsGstock = CType(MyBase.Clone,DsGstock)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_Gstock = CType(MyBase.Tables("Config_Gstock"),Config_GstockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_Gstock) Is Nothing) Then
                Me.tableConfig_Gstock.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsGstock"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsGstock.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_Gstock = New Config_GstockDataTable()
        MyBase.Tables.Add(Me.tableConfig_Gstock)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_GstockRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_GstockRowChangeEvent)

    Partial Public Class Config_GstockDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_GstockRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnClient_id As Global.System.Data.DataColumn

        Private columnClient_secret As Global.System.Data.DataColumn

        Private columnFechaInicial As Global.System.Data.DataColumn

        Private columnFechaSync As Global.System.Data.DataColumn

        Private columnSubirDatosTiempoReal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_Gstock"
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

        Public ReadOnly Property Client_idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient_id
            End Get
        End Property

        Public ReadOnly Property Client_secretColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClient_secret
            End Get
        End Property

        Public ReadOnly Property FechaInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicial
            End Get
        End Property

        Public ReadOnly Property FechaSyncColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSync
            End Get
        End Property

        Public ReadOnly Property SubirDatosTiempoRealColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubirDatosTiempoReal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_GstockRow
            Get
                Return CType(Me.Rows(index),Config_GstockRow)
            End Get
        End Property

        Public Event Config_GstockRowChanging As Config_GstockRowChangeEventHandler

        Public Event Config_GstockRowChanged As Config_GstockRowChangeEventHandler

        Public Event Config_GstockRowDeleting As Config_GstockRowChangeEventHandler

        Public Event Config_GstockRowDeleted As Config_GstockRowChangeEventHandler

        Public Overloads Sub AddConfig_GstockRow(ByVal row As Config_GstockRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_GstockRow(ByVal Codigo As Decimal, ByVal Client_id As String, ByVal Client_secret As String, ByVal FechaInicial As Date, ByVal FechaSync As Date, ByVal SubirDatosTiempoReal As Boolean) As Config_GstockRow
            Dim rowConfig_GstockRow As Config_GstockRow = CType(Me.NewRow,Config_GstockRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Client_id, Client_secret, FechaInicial, FechaSync, SubirDatosTiempoReal}
            rowConfig_GstockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_GstockRow)
            Return rowConfig_GstockRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_GstockRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_GstockRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_GstockDataTable = CType(MyBase.Clone,Config_GstockDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_GstockDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnClient_id = MyBase.Columns("Client_id")
            Me.columnClient_secret = MyBase.Columns("Client_secret")
            Me.columnFechaInicial = MyBase.Columns("FechaInicial")
            Me.columnFechaSync = MyBase.Columns("FechaSync")
            Me.columnSubirDatosTiempoReal = MyBase.Columns("SubirDatosTiempoReal")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnClient_id = New Global.System.Data.DataColumn("Client_id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_id)
            Me.columnClient_secret = New Global.System.Data.DataColumn("Client_secret", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClient_secret)
            Me.columnFechaInicial = New Global.System.Data.DataColumn("FechaInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicial)
            Me.columnFechaSync = New Global.System.Data.DataColumn("FechaSync", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSync)
            Me.columnSubirDatosTiempoReal = New Global.System.Data.DataColumn("SubirDatosTiempoReal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubirDatosTiempoReal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_GstockRow() As Config_GstockRow
            Return CType(Me.NewRow,Config_GstockRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_GstockRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_GstockRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_GstockRowChanged(Me, New Config_GstockRowChangeEvent(CType(e.Row,Config_GstockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_GstockRowChanging(Me, New Config_GstockRowChangeEvent(CType(e.Row,Config_GstockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_GstockRowDeleted(Me, New Config_GstockRowChangeEvent(CType(e.Row,Config_GstockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_GstockRowDeleting(Me, New Config_GstockRowChangeEvent(CType(e.Row,Config_GstockRow), e.Action))
        End Sub

        Public Sub RemoveConfig_GstockRow(ByVal row As Config_GstockRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_GstockRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_Gstock As Config_GstockDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_Gstock = CType(Me.Table,Config_GstockDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Gstock.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_Gstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Gstock.CodigoColumn) = value
            End Set
        End Property

        Public Property Client_id() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Gstock.Client_idColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client_id' in table 'Config_Gstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Gstock.Client_idColumn) = value
            End Set
        End Property

        Public Property Client_secret() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Gstock.Client_secretColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Client_secret' in table 'Config_Gstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Gstock.Client_secretColumn) = value
            End Set
        End Property

        Public Property FechaInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableConfig_Gstock.FechaInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaInicial' in table 'Config_Gstock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_Gstock.FechaInicialColumn) = value
            End Set
        End Property
    End Class

    Public Class Config_GstockRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_GstockRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_GstockRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_GstockRow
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
