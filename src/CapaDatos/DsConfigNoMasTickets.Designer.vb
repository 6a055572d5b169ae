Option Strict Off
Option Explicit On

' Typed DataSet DsConfigNoMasTickets: the digital-receipt service settings a terminal configuration
' holds (Config_NoMasTickets), in the designer's shape; only its key and switch are read.

Partial Public Class DsConfigNoMasTickets
    Inherits Global.System.Data.DataSet

    Private tableConfig_NoMasTickets As Config_NoMasTicketsDataTable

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
    Public ReadOnly Property Config_NoMasTickets() As Config_NoMasTicketsDataTable
        Get
            Return Me.tableConfig_NoMasTickets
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
        Dim cln As DsConfigNoMasTickets = CType(MyBase.Clone,DsConfigNoMasTickets)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_NoMasTickets = CType(MyBase.Tables("Config_NoMasTickets"),Config_NoMasTicketsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_NoMasTickets) Is Nothing) Then
                Me.tableConfig_NoMasTickets.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigNoMasTickets"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigNoMasTickets.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_NoMasTickets = New Config_NoMasTicketsDataTable()
        MyBase.Tables.Add(Me.tableConfig_NoMasTickets)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_NoMasTicketsRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_NoMasTicketsRowChangeEvent)

    Partial Public Class Config_NoMasTicketsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_NoMasTicketsRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_NoMasTickets"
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

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_NoMasTicketsRow
            Get
                Return CType(Me.Rows(index),Config_NoMasTicketsRow)
            End Get
        End Property

        Public Event Config_NoMasTicketsRowChanging As Config_NoMasTicketsRowChangeEventHandler

        Public Event Config_NoMasTicketsRowChanged As Config_NoMasTicketsRowChangeEventHandler

        Public Event Config_NoMasTicketsRowDeleting As Config_NoMasTicketsRowChangeEventHandler

        Public Event Config_NoMasTicketsRowDeleted As Config_NoMasTicketsRowChangeEventHandler

        Public Overloads Sub AddConfig_NoMasTicketsRow(ByVal row As Config_NoMasTicketsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_NoMasTicketsRow(ByVal Codigo As Decimal, ByVal Activo As Boolean) As Config_NoMasTicketsRow
            Dim rowConfig_NoMasTicketsRow As Config_NoMasTicketsRow = CType(Me.NewRow,Config_NoMasTicketsRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Activo}
            rowConfig_NoMasTicketsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_NoMasTicketsRow)
            Return rowConfig_NoMasTicketsRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Config_NoMasTicketsRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Config_NoMasTicketsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_NoMasTicketsDataTable = CType(MyBase.Clone,Config_NoMasTicketsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_NoMasTicketsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivo = MyBase.Columns("Activo")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewConfig_NoMasTicketsRow() As Config_NoMasTicketsRow
            Return CType(Me.NewRow,Config_NoMasTicketsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_NoMasTicketsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_NoMasTicketsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_NoMasTicketsRowChanged(Me, New Config_NoMasTicketsRowChangeEvent(CType(e.Row,Config_NoMasTicketsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_NoMasTicketsRowChanging(Me, New Config_NoMasTicketsRowChangeEvent(CType(e.Row,Config_NoMasTicketsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_NoMasTicketsRowDeleted(Me, New Config_NoMasTicketsRowChangeEvent(CType(e.Row,Config_NoMasTicketsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_NoMasTicketsRowDeleting(Me, New Config_NoMasTicketsRowChangeEvent(CType(e.Row,Config_NoMasTicketsRow), e.Action))
        End Sub

        Public Sub RemoveConfig_NoMasTicketsRow(ByVal row As Config_NoMasTicketsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_NoMasTicketsRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_NoMasTickets As Config_NoMasTicketsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_NoMasTickets = CType(Me.Table,Config_NoMasTicketsDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_NoMasTickets.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Config_NoMasTickets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_NoMasTickets.CodigoColumn) = value
            End Set
        End Property

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_NoMasTickets.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Config_NoMasTickets' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_NoMasTickets.ActivoColumn) = value
            End Set
        End Property

        Public Function IsActivoNull() As Boolean
            Return Me.IsNull(Me.tableConfig_NoMasTickets.ActivoColumn)
        End Function

        Public Sub SetActivoNull()
            Me(Me.tableConfig_NoMasTickets.ActivoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Config_NoMasTicketsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_NoMasTicketsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_NoMasTicketsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_NoMasTicketsRow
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
