Option Strict Off
Option Explicit On

' Views of DsAlbaranesC that its designer files name nowhere but the listings of CapaDatosProcesos fill and read: their
' table and row classes, in the designer's own shape, with the columns those listings use.

Partial Public Class DsAlbaranesC

    ''' <summary>
    ''' Delegate type for the four typed row events of VistaAlbaranesCompraDataTable. Handlers
    ''' receive the row already cast to VistaAlbaranesCompraRow, along with the DataRowAction that
    ''' the base table reported.
    ''' </summary>
    Public Delegate Sub VistaAlbaranesCompraRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaAlbaranesCompraRowChangeEvent)

    Partial Public Class VistaAlbaranesCompraDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaAlbaranesCompraRow)

        ''' <summary>
        ''' The five column fields are set either by InitClass when the table is built or by
        ''' InitVars after a clone. Every typed property of VistaAlbaranesCompraRow reads through
        ''' them, so they must point at the columns of this very table instance and not at those of
        ''' another table.
        ''' </summary>
        Private columnCod_Articulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        Private columnUds_Regaladas As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds an empty table named VistaAlbaranesCompra. InitClass runs between BeginInit and
        ''' EndInit, so the five columns are added as one initialization step.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaAlbaranesCompra"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name, prefix and minimum capacity of an existing table, but not its columns.
        ''' CaseSensitive, Locale and Namespace are copied only where the source differs from its
        ''' own DataSet, so otherwise the new table keeps following whatever set it joins. The
        ''' source must belong to a DataSet: table.DataSet is dereferenced unchecked, and a
        ''' standalone table throws NullReferenceException here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their culture names, so two distinct CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The column accessors let callers build sorts, filters and bindings on these columns
        ''' without repeating the names as strings. They return whatever InitClass or InitVars last
        ''' stored.
        ''' </summary>
        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property Uds_RegaladasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Regaladas
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        ''' <summary>
        ''' Browsable(false) keeps Count out of the property grid. The value is the raw row count,
        ''' which includes rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, not a key. An index outside 0 to Count-1 throws
        ''' IndexOutOfRangeException from the base collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaAlbaranesCompraRow
            Get
                Return CType(Me.Rows(index),VistaAlbaranesCompraRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides further down, each one after
        ''' the base table's matching untyped event.
        ''' </summary>
        Public Event VistaAlbaranesCompraRowChanging As VistaAlbaranesCompraRowChangeEventHandler

        Public Event VistaAlbaranesCompraRowChanged As VistaAlbaranesCompraRowChangeEventHandler

        Public Event VistaAlbaranesCompraRowDeleting As VistaAlbaranesCompraRowChangeEventHandler

        Public Event VistaAlbaranesCompraRowDeleted As VistaAlbaranesCompraRowChangeEventHandler

        ''' <summary>
        ''' Accepts a row made by NewVistaAlbaranesCompraRow on this table. Rows.Add throws
        ''' ArgumentException for a row that belongs to another table or is already in this one.
        ''' </summary>
        Public Overloads Sub AddVistaAlbaranesCompraRow(ByVal row As VistaAlbaranesCompraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values reach the row through ItemArray by position, so the array order must match the
        ''' order in which InitClass adds the columns. A call with 1001, a text, 10, 2 and 55.5
        ''' stores Cod_Articulo 1001, Uds 10, Uds_Regaladas 2 and Total 55.5. No column has a
        ''' constraint, so repeated article codes are accepted.
        ''' </summary>
        Public Overloads Function AddVistaAlbaranesCompraRow(ByVal Cod_Articulo As Decimal, ByVal Descripcion As String, ByVal Uds As Decimal, ByVal Uds_Regaladas As Decimal, ByVal Total As Decimal) As VistaAlbaranesCompraRow
            Dim rowVistaAlbaranesCompraRow As VistaAlbaranesCompraRow = CType(Me.NewRow,VistaAlbaranesCompraRow)
            Dim columnValuesArray() As Object = New Object() {Cod_Articulo, Descripcion, Uds, Uds_Regaladas, Total}
            rowVistaAlbaranesCompraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaAlbaranesCompraRow)
            Return rowVistaAlbaranesCompraRow
        End Function

        ''' <summary>
        ''' The base clone produces a fresh instance through CreateInstance and gives it this
        ''' table's schema. InitVars then looks the columns up again by name, so the clone's fields
        ''' point at its own columns and not at this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaAlbaranesCompraDataTable = CType(MyBase.Clone,VistaAlbaranesCompraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes clones and copies made by the base class come out as
        ''' VistaAlbaranesCompraDataTable, which the cast in Clone relies on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaAlbaranesCompraDataTable()
        End Function

        ''' <summary>
        ''' A name lookup returns Nothing for a missing column. A renamed column therefore leaves
        ''' its field Nothing, and the matching row property then fails when it is used.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnUds_Regaladas = MyBase.Columns("Uds_Regaladas")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        ''' <summary>
        ''' Columns are added in the order that AddVistaAlbaranesCompraRow expects. None of them
        ''' sets AllowDBNull or a default value, so a new row starts with every column holding
        ''' DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnUds_Regaladas = New Global.System.Data.DataColumn("Uds_Regaladas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Regaladas)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Public Function NewVistaAlbaranesCompraRow() As VistaAlbaranesCompraRow
            Return CType(Me.NewRow,VistaAlbaranesCompraRow)
        End Function

        ''' <summary>
        ''' The base table calls this for every row it creates, through NewRow or a load. That is
        ''' why every row of this table can be cast to VistaAlbaranesCompraRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaAlbaranesCompraRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds typed row arrays, such as the
        ''' result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaAlbaranesCompraRow)
        End Function

        ''' <summary>
        ''' The base method is called first, so untyped RowChanged handlers run before the typed
        ''' event. The cast holds because NewRowFromBuilder makes every row typed.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaAlbaranesCompraRowChanged(Me, New VistaAlbaranesCompraRowChangeEvent(CType(e.Row,VistaAlbaranesCompraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaAlbaranesCompraRowChanging(Me, New VistaAlbaranesCompraRowChangeEvent(CType(e.Row,VistaAlbaranesCompraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaAlbaranesCompraRowDeleted(Me, New VistaAlbaranesCompraRowChangeEvent(CType(e.Row,VistaAlbaranesCompraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires before the row is marked Deleted and Deleted fires after; both carry the
        ''' action Delete.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaAlbaranesCompraRowDeleting(Me, New VistaAlbaranesCompraRowChangeEvent(CType(e.Row,VistaAlbaranesCompraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending change is left behind for it.
        ''' </summary>
        Public Sub RemoveVistaAlbaranesCompraRow(ByVal row As VistaAlbaranesCompraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaAlbaranesCompraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owning table. Every property finds its column through this field, by object
        ''' rather than by name.
        ''' </summary>
        Private tableVistaAlbaranesCompra As VistaAlbaranesCompraDataTable

        ''' <summary>
        ''' Only the base table calls this, through NewRowFromBuilder. The builder has already tied
        ''' the row to its table, so Me.Table is the typed table when it is cast here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaAlbaranesCompra = CType(Me.Table,VistaAlbaranesCompraDataTable)
        End Sub

        ''' <summary>
        ''' Reading a column that holds DBNull makes the cast fail with InvalidCastException, which
        ''' is rethrown as StrongTypingException with the original as the inner exception. Call
        ''' IsCod_ArticuloNull first when the value may be missing. Passing Nothing to the setter
        ''' stores 0, not DBNull.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesCompra.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'VistaAlbaranesCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesCompra.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Strings behave the same way: DBNull is not turned into Nothing or an empty string, but
        ''' raises StrongTypingException.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesCompra.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaAlbaranesCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesCompra.DescripcionColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesCompra.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'VistaAlbaranesCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesCompra.UdsColumn) = value
            End Set
        End Property

        Public Property Uds_Regaladas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesCompra.Uds_RegaladasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Regaladas' in table 'VistaAlbaranesCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesCompra.Uds_RegaladasColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaAlbaranesCompra.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'VistaAlbaranesCompra' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaAlbaranesCompra.TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull checks the row's current value for DBNull. It is the test to run before the
        ''' getters above.
        ''' </summary>
        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesCompra.Cod_ArticuloColumn)
        End Function

        ''' <summary>
        ''' Writing Convert.DBNull is how a column is cleared. Assigning Nothing through the Decimal
        ''' property would store 0 instead.
        ''' </summary>
        Public Sub SetCod_ArticuloNull()
            Me(Me.tableVistaAlbaranesCompra.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesCompra.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableVistaAlbaranesCompra.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesCompra.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableVistaAlbaranesCompra.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_RegaladasNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesCompra.Uds_RegaladasColumn)
        End Function

        Public Sub SetUds_RegaladasNull()
            Me(Me.tableVistaAlbaranesCompra.Uds_RegaladasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableVistaAlbaranesCompra.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableVistaAlbaranesCompra.TotalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed events. It holds the row and the action fixed at construction and
    ''' offers them read-only afterwards.
    ''' </summary>
    Public Class VistaAlbaranesCompraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VistaAlbaranesCompraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaAlbaranesCompraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaAlbaranesCompraRow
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
