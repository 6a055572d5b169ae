Option Strict Off
Option Explicit On

' Typed DataSet DsStockLotes, written in the designer's own shape;
' its tables and columns are those FormsBasicos's LotBreakdownForm, App.Sales's LotSelectionForm and CapaDatosProcesos's order entry bind and read.

Partial Public Class DsStockLotes
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the set's only table. InitVars re-reads it by name after a clone or
    ''' after a table is removed from Tables, so the typed property follows the table the set
    ''' actually holds.
    ''' </summary>
    Private tableStockLotes_Lineas As StockLotes_LineasDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, and
    ''' InitClass assigns the same value again while building the schema.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit. It then subscribes to both the Tables and
    ''' Relations collections, so SchemaChanged can refresh the cached table field when the schema
    ''' shrinks.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both collections. It only acts on removals, as SchemaChanged
        ' shows.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed access to the table created in InitClass. It returns Nothing once that table has been
    ''' removed from Tables and SchemaChanged has re-read the field.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockLotes_Lineas() As StockLotes_LineasDataTable
        Get
            Return Me.tableStockLotes_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the mode lives in this class's own field. Clone copies it onto the new set
    ''' explicitly.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base collection only to return it unchanged; no filtering or wrapping happens
    ''' here.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Same as Tables: hands back the base relation collection as is. This set defines no relations
    ''' of its own.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Runs the same InitClass as the constructor, so a set built through this path gets the
    ''' identical table and four columns.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new DsStockLotes. InitVars then re-reads the table
    ''' from the clone's own collection, so the clone's typed property and column fields point into
    ''' the clone and not into this set.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsStockLotes = CType(MyBase.Clone,DsStockLotes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that refreshes the cached table and, through it, the table's own column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False, only the table reference is refreshed and the column fields inside the
    ''' table keep their old values.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Tables returns Nothing when no table has this name, so the field becomes Nothing and the
        ' guard below skips the table refresh. A table with this name that is not a
        ' StockLotes_LineasDataTable makes CType throw.
        Me.tableStockLotes_Lineas = CType(MyBase.Tables("StockLotes_Lineas"),StockLotes_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockLotes_Lineas) Is Nothing) Then
                Me.tableStockLotes_Lineas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints True makes the table's unique key apply to every row added. A second row
    ''' with the same Articulo, Lote and Almacen therefore fails at Add instead of being stored.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsStockLotes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsStockLotes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableStockLotes_Lineas = New StockLotes_LineasDataTable()
        MyBase.Tables.Add(Me.tableStockLotes_Lineas)
    End Sub

    ''' <summary>
    ''' Add actions are ignored. After a Remove, InitVars re-reads the cached field, which becomes
    ''' Nothing if the removed table was StockLotes_Lineas.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction reported by the base table.
    ''' </summary>
    Public Delegate Sub StockLotes_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As StockLotes_LineasRowChangeEvent)

    Partial Public Class StockLotes_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockLotes_LineasRow)

        ''' <summary>
        ''' Column fields are set by InitClass when the table is built and re-read by name in
        ''' InitVars after a clone. The column properties below return them as they stand.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn

        Private columnLote As Global.System.Data.DataColumn

        Private columnAlmacen As Global.System.Data.DataColumn

        Private columnUdsStock As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "StockLotes_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are set only
        ''' when they differ from the parent set's values, so matching values keep following the
        ''' set. table.DataSet must not be Nothing, because each comparison reads it.
        ''' </summary>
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property UdsStockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsStock
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. An index outside 0 to Count minus 1 throws from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As StockLotes_LineasRow
            Get
                Return CType(Me.Rows(index),StockLotes_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the OnRow overrides below, each after the base
        ''' handling has run.
        ''' </summary>
        Public Event StockLotes_LineasRowChanging As StockLotes_LineasRowChangeEventHandler

        Public Event StockLotes_LineasRowChanged As StockLotes_LineasRowChangeEventHandler

        Public Event StockLotes_LineasRowDeleting As StockLotes_LineasRowChangeEventHandler

        Public Event StockLotes_LineasRowDeleted As StockLotes_LineasRowChangeEventHandler

        Public Overloads Sub AddStockLotes_LineasRow(ByVal row As StockLotes_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' ItemArray assigns values by position, so the array must follow the column order of
        ''' InitClass: Articulo, Lote, Almacen, UdsStock. Rows.Add then checks Constraint1, so a key
        ''' combination already in the table makes the call throw.
        ''' </summary>
        Public Overloads Function AddStockLotes_LineasRow(ByVal Articulo As Decimal, ByVal Lote As String, ByVal Almacen As Decimal, ByVal UdsStock As Decimal) As StockLotes_LineasRow
            Dim rowStockLotes_LineasRow As StockLotes_LineasRow = CType(Me.NewRow,StockLotes_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Lote, Almacen, UdsStock}
            rowStockLotes_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStockLotes_LineasRow)
            Return rowStockLotes_LineasRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key that Constraint1 sets up, taking values in key order
        ''' Articulo, Lote, Almacen. For example, Find(10, "A1", 2) returns the row holding exactly
        ''' those three values, or Nothing when no row does.
        ''' </summary>
        Public Function FindByArticuloLoteAlmacen(ByVal Articulo As Decimal, ByVal Lote As String, ByVal Almacen As Decimal) As StockLotes_LineasRow
            Return CType(Me.Rows.Find(New Object() {Articulo, Lote, Almacen}),StockLotes_LineasRow)
        End Function

        ''' <summary>
        ''' Like the set's Clone: the base copy gets its column fields re-read from its own Columns,
        ''' so they don't refer to this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StockLotes_LineasDataTable = CType(MyBase.Clone,StockLotes_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base table calls this to create an empty instance of the typed class when it copies
        ''' itself.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StockLotes_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnUdsStock = MyBase.Columns("UdsStock")
        End Sub

        ''' <summary>
        ''' Constraint1 spans Articulo, Lote and Almacen and is flagged as primary key, which
        ''' FindByArticuloLoteAlmacen relies on. The three key columns refuse DBNull, while UdsStock
        ''' may stay empty.
        ''' </summary>
        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnUdsStock = New Global.System.Data.DataColumn("UdsStock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsStock)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo, Me.columnLote, Me.columnAlmacen}, true))
            Me.columnArticulo.AllowDBNull = false
            Me.columnLote.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
        End Sub

        Public Function NewStockLotes_LineasRow() As StockLotes_LineasRow
            Return CType(Me.NewRow,StockLotes_LineasRow)
        End Function

        ''' <summary>
        ''' NewRow reaches this through the DataRowBuilder, which is why every row NewRow returns
        ''' can be cast to StockLotes_LineasRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StockLotes_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StockLotes_LineasRow)
        End Function

        ''' <summary>
        ''' Each of the four overrides runs the base handler first. It then raises the typed event
        ''' with the same row, cast to StockLotes_LineasRow, and the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StockLotes_LineasRowChanged(Me, New StockLotes_LineasRowChangeEvent(CType(e.Row,StockLotes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StockLotes_LineasRowChanging(Me, New StockLotes_LineasRowChangeEvent(CType(e.Row,StockLotes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StockLotes_LineasRowDeleted(Me, New StockLotes_LineasRowChangeEvent(CType(e.Row,StockLotes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StockLotes_LineasRowDeleting(Me, New StockLotes_LineasRowChangeEvent(CType(e.Row,StockLotes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row outright instead of marking it Deleted, so no pending
        ''' deletion is left for a later update.
        ''' </summary>
        Public Sub RemoveStockLotes_LineasRow(ByVal row As StockLotes_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class StockLotes_LineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning typed table, read once in the constructor. Every property uses it to reach its
        ''' column.
        ''' </summary>
        Private tableStockLotes_Lineas As StockLotes_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockLotes_Lineas = CType(Me.Table,StockLotes_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Key getters cast without catching InvalidCastException, unlike UdsStock, because the key
        ''' columns refuse DBNull for rows stored in the table.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tableStockLotes_Lineas.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableStockLotes_Lineas.ArticuloColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Return CType(Me(Me.tableStockLotes_Lineas.LoteColumn),String)
            End Get
            Set
                Me(Me.tableStockLotes_Lineas.LoteColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Return CType(Me(Me.tableStockLotes_Lineas.AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableStockLotes_Lineas.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UdsStock is the only column here that may hold DBNull. The failed cast is rethrown as a
        ''' StrongTypingException naming the column, so callers check IsUdsStockNull before reading.
        ''' </summary>
        Public Property UdsStock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockLotes_Lineas.UdsStockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsStock' in table 'StockLotes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockLotes_Lineas.UdsStockColumn) = value
            End Set
        End Property

        Public Function IsUdsStockNull() As Boolean
            Return Me.IsNull(Me.tableStockLotes_Lineas.UdsStockColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull. From then on, reading UdsStock throws until a value is assigned again.
        ''' </summary>
        Public Sub SetUdsStockNull()
            Me(Me.tableStockLotes_Lineas.UdsStockColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the four typed events. It keeps the row and action passed to the constructor,
    ''' and nothing changes them afterwards.
    ''' </summary>
    Public Class StockLotes_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As StockLotes_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As StockLotes_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As StockLotes_LineasRow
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
