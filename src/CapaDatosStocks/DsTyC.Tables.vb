Option Strict Off
Option Explicit On

' Typed DataSet DsTyC of the stock data layer: the size and colour stock movements a posting collects (DTStockTyC), written in the designer's own shape
' from the columns the stock summaries of CapaDatosProcesos read and write.

Partial Public Class DsTyC
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the DTStockTyC table in Tables. The constructor sets it through
    ''' InitClass, and InitVars sets it again by name after a clone or after a table is removed, so
    ''' the typed property never points at a table from another DataSet.
    ''' </summary>
    Private tableDTStockTyC As DTStockTyCDataTable
    ''' <summary>
    ''' Same caching rule as tableDTStockTyC, for the DTEdicion table.
    ''' </summary>
    Private tableDTEdicion As DTEdicionDataTable

    ''' <summary>
    ''' Backing field for the SchemaSerializationMode override. It starts as IncludeSchema, and
    ''' InitClass assigns the same value again during construction.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema inside BeginInit/EndInit. The collection-change handlers are attached only
    ''' after InitClass has added every table and the relation, so building the schema does not
    ''' reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. Removing either a table or a relation makes
        ' InitVars re-read every cached field by name.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTStockTyC() As DTStockTyCDataTable
        Get
            Return Me.tableDTStockTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTEdicion() As DTEdicionDataTable
        Get
            Return Me.tableDTEdicion
        End Get
    End Property

    ''' <summary>
    ''' Overridden so the mode survives Clone, which copies it explicitly onto the new instance.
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
    ''' Shadows the base member with the same collection, so code that holds a DsTyC sees the same
    ''' Tables as code that holds a plain DataSet.
    ''' </summary>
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

    ''' <summary>
    ''' Rebuilds the tables and the relation through InitClass, like the constructor. Unlike the
    ''' constructor, it attaches no schema-change handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new DsTyC. The typed fields of that copy must then
    ''' be bound to its own tables, and the schema mode must be carried over.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTyC = CType(MyBase.Clone,DsTyC)
        ' Without this, the clone's typed properties could still hold tables that InitClass
        ' created for the new instance instead of the tables present in its Tables collection
        ' after cloning.
        cln.InitVars
        ' Copied because the clone's backing field holds whatever its own construction assigned,
        ' not the source's current mode.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shortcut that rebinds the DataSet fields and also each table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks up every table field and the relation by name in the current collections. Tables(name)
    ''' yields Nothing for a name that is no longer present, so a removed table leaves its field
    ''' Nothing instead of stale. With initTable False, only these DataSet-level fields are
    ''' refreshed and each table's own column fields keep their values.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDTStockTyC = CType(MyBase.Tables("DTStockTyC"),DTStockTyCDataTable)
        If (initTable = true) Then
            ' The Nothing check matters after a Remove: InitVars can then run while one of these
            ' tables is gone, and calling InitVars on it would fail.
            If (Not (Me.tableDTStockTyC) Is Nothing) Then
                Me.tableDTStockTyC.InitVars
            End If
        End If
        Me.tableDTEdicion = CType(MyBase.Tables("DTEdicion"),DTEdicionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTEdicion) Is Nothing) Then
                Me.tableDTEdicion.InitVars
            End If
        End If
        ' The DTD1_D2 and DTD2_D3 tables follow the same lookup-then-refresh pattern as the two
        ' tables above. Their fields are declared elsewhere in this partial class.
        Me.tableDTD1_D2 = CType(MyBase.Tables("DTD1_D2"),DTD1_D2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTD1_D2) Is Nothing) Then
                Me.tableDTD1_D2.InitVars
            End If
        End If
        Me.tableDTD2_D3 = CType(MyBase.Tables("DTD2_D3"),DTD2_D3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTD2_D3) Is Nothing) Then
                Me.tableDTD2_D3.InitVars
            End If
        End If
        ' The relation is looked up by name like the tables. It has no InitVars of its own, so the
        ' initTable flag does not affect it.
        Me.relationDTD1_D2_DTD2_D3 = Me.Relations("DTD1_D2_DTD2_D3")
        Me.tableEtiquetasManualTYCAux = CType(MyBase.Tables("EtiquetasManualTYCAux"),EtiquetasManualTYCAuxDataTable)
        ' Same Nothing-guarded refresh as above, written as a single AndAlso condition.
        If (initTable = true) AndAlso (Not (Me.tableEtiquetasManualTYCAux) Is Nothing) Then
            Me.tableEtiquetasManualTYCAux.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Creates the tables in a fixed order: DTStockTyC, DTEdicion, DTD1_D2, DTD2_D3, then
    ''' EtiquetasManualTYCAux. The relation is built after DTD1_D2 and DTD2_D3 exist, because it
    ''' takes their D2 columns.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTyC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTyC.xsd"
        ' With constraints enforced, the DTEdicion primary key and the AllowDBNull rules are
        ' checked as each row is added or changed, not deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTStockTyC = New DTStockTyCDataTable()
        MyBase.Tables.Add(Me.tableDTStockTyC)
        Me.tableDTEdicion = New DTEdicionDataTable()
        MyBase.Tables.Add(Me.tableDTEdicion)
        Me.tableDTD1_D2 = New DTD1_D2DataTable()
        MyBase.Tables.Add(Me.tableDTD1_D2)
        Me.tableDTD2_D3 = New DTD2_D3DataTable()
        MyBase.Tables.Add(Me.tableDTD2_D3)
        ' Links DTD1_D2.D2 as parent to DTD2_D3.D2 as child. The final False means no unique or
        ' foreign-key constraint is created, so the relation only supports navigation: duplicate
        ' parent values and child values without a parent are both accepted.
        Me.relationDTD1_D2_DTD2_D3 = New Global.System.Data.DataRelation("DTD1_D2_DTD2_D3", New Global.System.Data.DataColumn() {Me.tableDTD1_D2.D2Column}, New Global.System.Data.DataColumn() {Me.tableDTD2_D3.D2Column}, false)
        Me.Relations.Add(Me.relationDTD1_D2_DTD2_D3)
        Me.tableEtiquetasManualTYCAux = New EtiquetasManualTYCAuxDataTable()
        MyBase.Tables.Add(Me.tableEtiquetasManualTYCAux)
    End Sub

    ''' <summary>
    ''' Reacts only to removals. Adds and refreshes leave the cached fields as they are, because an
    ''' added table is not picked up here.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler signature for the four typed DTStockTyC row events. The sender is the table that
    ''' raised the event.
    ''' </summary>
    Public Delegate Sub DTStockTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DTStockTyCRowChangeEvent)

    Partial Public Class DTStockTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTStockTyCRow)

        ''' <summary>
        ''' DTStockTyC defines no primary key or unique constraint, so the same Articulo, Almacen,
        ''' D1, D2, D3 combination can appear in any number of rows, and Find is not available on
        ''' this table.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn

        Private columnAlmacen As Global.System.Data.DataColumn

        Private columnD1 As Global.System.Data.DataColumn

        Private columnD2 As Global.System.Data.DataColumn

        Private columnD3 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Uds is the only DTStockTyC column that InitClass leaves nullable.
        ''' </summary>
        Private columnUds As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before InitClass. InitVars in the DataSet and the columns-by-name lookups
        ''' both depend on the names "DTStockTyC", "Articulo" and so on matching exactly.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTStockTyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the zero-based index. An index outside 0 to Count-1 fails in Rows,
        ''' before the cast.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTStockTyCRow
            Get
                Return CType(Me.Rows(index),DTStockTyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Each typed event is raised right after the matching base event, from the OnRow*
        ''' overrides below, so handlers of the base DataTable events run first.
        ''' </summary>
        Public Event DTStockTyCRowChanging As DTStockTyCRowChangeEventHandler

        Public Event DTStockTyCRowChanged As DTStockTyCRowChangeEventHandler

        Public Event DTStockTyCRowDeleting As DTStockTyCRowChangeEventHandler

        Public Event DTStockTyCRowDeleted As DTStockTyCRowChangeEventHandler

        ''' <summary>
        ''' Appends a row built with NewDTStockTyCRow. The non-null checks on Articulo, Almacen, D1,
        ''' D2 and D3 run at this point, so unfilled key columns make the Add fail.
        ''' </summary>
        Public Overloads Sub AddDTStockTyCRow(ByVal row As DTStockTyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and appends a row in one step. Every parameter is a Decimal, so this overload can
        ''' never put DBNull into any column, Uds included.
        ''' </summary>
        Public Overloads Function AddDTStockTyCRow(ByVal Articulo As Decimal, ByVal Almacen As Decimal, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal Uds As Decimal) As DTStockTyCRow
            Dim rowDTStockTyCRow As DTStockTyCRow = CType(Me.NewRow,DTStockTyCRow)
            ' The order must match the column order in InitClass. For example, (10, 2, 3, 4, 5, 7)
            ' gives Articulo=10, Almacen=2, D1=3, D2=4, D3=5 and Uds=7.
            Dim columnValuesArray() As Object = New Object() {Articulo, Almacen, D1, D2, D3, Uds}
            rowDTStockTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTStockTyCRow)
            Return rowDTStockTyCRow
        End Function

        ''' <summary>
        ''' After the base copy, InitVars binds the clone's column fields to the clone's own Columns
        ''' by name, so its typed accessors do not read columns of the source table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTStockTyCDataTable = CType(MyBase.Clone,DTStockTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable uses this for Clone and Copy, so that copies are DTStockTyCDataTable
        ''' instances and not plain DataTables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTStockTyCDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. A renamed or missing column would leave its field
        ''' Nothing, and the typed row properties would then fail on access.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        ''' <summary>
        ''' Adds the six Decimal columns in the order the ItemArray of the Add overload relies on.
        ''' </summary>
        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            ' Every column except Uds rejects DBNull, which is why the Add overload that takes a
            ' row fails on a new row whose key columns were never set.
            Me.columnArticulo.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnD1.AllowDBNull = false
            Me.columnD2.AllowDBNull = false
            Me.columnD3.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that carries the schema. Its values are DBNull until they
        ''' are set, and it joins the table only through AddDTStockTyCRow or Rows.Add.
        ''' </summary>
        Public Function NewDTStockTyCRow() As DTStockTyCRow
            Return CType(Me.NewRow,DTStockTyCRow)
        End Function

        ''' <summary>
        ''' Called by NewRow, so every row this table creates is a DTStockTyCRow, which is what the
        ''' casts in Item and the events depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTStockTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTStockTyCRow)
        End Function

        ''' <summary>
        ''' Base handling runs first and then the typed event, with the same row and action cast to
        ''' the typed row class. The three overrides below follow the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTStockTyCRowChanged(Me, New DTStockTyCRowChangeEvent(CType(e.Row,DTStockTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTStockTyCRowChanging(Me, New DTStockTyCRowChangeEvent(CType(e.Row,DTStockTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTStockTyCRowDeleted(Me, New DTStockTyCRowChangeEvent(CType(e.Row,DTStockTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTStockTyCRowDeleting(Me, New DTStockTyCRowChangeEvent(CType(e.Row,DTStockTyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' DataRowCollection.Remove removes the row at once rather than marking it Deleted, so the
        ''' row does not show up as a deletion in GetChanges.
        ''' </summary>
        Public Sub RemoveDTStockTyCRow(ByVal row As DTStockTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTStockTyCRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached once in the constructor so each property reaches its column field
        ''' without a cast per access.
        ''' </summary>
        Private tableDTStockTyC As DTStockTyCDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates these rows, so Me.Table is always a
        ''' DTStockTyCDataTable and this cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTStockTyC = CType(Me.Table,DTStockTyCDataTable)
        End Sub

        ''' <summary>
        ''' Every getter on this row follows the same pattern. The value is cast to the column type,
        ''' and a DBNull value makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Articulo cannot be DBNull once the row is in the table, so this branch is
                    ' reached only on a detached row read before it was filled.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.ArticuloColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.AlmacenColumn) = value
            End Set
        End Property

        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds accepts DBNull and this row class offers no Is/Set null helper for it, so reading
        ''' Uds from a row whose Uds was never set throws StrongTypingException. A Uds that may be
        ''' missing can only be tested through IsNull on UdsColumn.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStockTyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DTStockTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStockTyC.UdsColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Event arguments for the typed DTStockTyC events. They carry the row and the DataRowAction
    ''' that the base event reported.
    ''' </summary>
    Public Class DTStockTyCRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DTStockTyCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTStockTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTStockTyCRow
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
    ''' <summary>
    ''' Handler signature for the four typed DTEdicion row events.
    ''' </summary>
    Public Delegate Sub DTEdicionRowChangeEventHandler(ByVal sender As Object, ByVal e As DTEdicionRowChangeEvent)

    Partial Public Class DTEdicionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTEdicionRow)
        ''' <summary>
        ''' Unlike DTStockTyC, D1, D2 and D3 here are String columns, and Articulo, Almacen, D1, D2
        ''' and D3 together form the primary key built in InitClass.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        ''' <summary>
        ''' Minimo and Maximo are the only nullable columns of DTEdicion, and their null state is
        ''' handled through IsMinimoNull/SetMinimoNull and IsMaximoNull/SetMaximoNull.
        ''' </summary>
        Private columnMinimo As Global.System.Data.DataColumn
        Private columnMaximo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTEdicion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from a table that belongs to a DataSet. It reads
        ''' table.DataSet, so the source must have one. CaseSensitive, Locale and Namespace are
        ''' copied only where they differ from the DataSet's, so otherwise they keep following the
        ''' DataSet. This constructor does not run InitClass, so the column fields stay Nothing
        ''' until InitVars runs.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Locale is compared through its string form, so two culture objects with the same
            ' name count as equal.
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

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public ReadOnly Property MinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimo
            End Get
        End Property

        Public ReadOnly Property MaximoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaximo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTEdicionRow
            Get
                Return CType(Me.Rows(index),DTEdicionRow)
            End Get
        End Property

        Public Event DTEdicionRowChanging As DTEdicionRowChangeEventHandler

        Public Event DTEdicionRowChanged As DTEdicionRowChangeEventHandler

        Public Event DTEdicionRowDeleting As DTEdicionRowChangeEventHandler

        Public Event DTEdicionRowDeleted As DTEdicionRowChangeEventHandler

        Public Overloads Sub AddDTEdicionRow(ByVal row As DTEdicionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and appends a row in one step. A second row with the same five key values throws
        ''' ConstraintException on the Rows.Add, because Constraint1 is a primary key and the
        ''' DataSet enforces constraints.
        ''' </summary>
        Public Overloads Function AddDTEdicionRow(ByVal Articulo As Decimal, ByVal Almacen As Decimal, ByVal D1 As String, ByVal D2 As String, ByVal D3 As String, ByVal Minimo As Decimal, ByVal Maximo As Decimal) As DTEdicionRow
            Dim rowDTEdicionRow As DTEdicionRow = CType(Me.NewRow,DTEdicionRow)
            ' The order matches InitClass. For example, (10, 2, "A", "B", "C", 1, 9) gives
            ' Articulo=10, Almacen=2, D1="A", D2="B", D3="C", Minimo=1 and Maximo=9.
            Dim columnValuesArray() As Object = New Object() {Articulo, Almacen, D1, D2, D3, Minimo, Maximo}
            rowDTEdicionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTEdicionRow)
            Return rowDTEdicionRow
        End Function

        ''' <summary>
        ''' Looks the row up through the primary key set by Constraint1. The values must be given in
        ''' the key's column order, and Nothing is returned when no row matches.
        ''' </summary>
        Public Function FindByArticuloAlmacenD1D2D3(ByVal Articulo As Decimal, ByVal Almacen As Decimal, ByVal D1 As String, ByVal D2 As String, ByVal D3 As String) As DTEdicionRow
            ' How the String key parts are compared follows the table's CaseSensitive setting. For
            ' example, (10, 2, "A", "B", "C") finds the row added with those same values.
            Return CType(Me.Rows.Find(New Object() {Articulo, Almacen, D1, D2, D3}),DTEdicionRow)
        End Function

        ''' <summary>
        ''' Same rebinding as DTStockTyC.Clone, so the clone's typed accessors and Find use the
        ''' clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTEdicionDataTable = CType(MyBase.Clone,DTEdicionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTEdicionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnMinimo = MyBase.Columns("Minimo")
            Me.columnMaximo = MyBase.Columns("Maximo")
        End Sub

        ''' <summary>
        ''' Creates the seven columns in ItemArray order, then the key constraint, then the non-null
        ''' rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnMinimo = New Global.System.Data.DataColumn("Minimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimo)
            Me.columnMaximo = New Global.System.Data.DataColumn("Maximo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximo)
            ' The True flag makes this unique constraint the table's primary key, which Rows.Find
            ' in FindByArticuloAlmacenD1D2D3 requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnArticulo, Me.columnAlmacen, Me.columnD1, Me.columnD2, Me.columnD3}, true))
            ' Primary-key columns reject DBNull anyway. These lines state that rule explicitly for
            ' the same five columns.
            Me.columnArticulo.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnD1.AllowDBNull = false
            Me.columnD2.AllowDBNull = false
            Me.columnD3.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with every value DBNull. The five key columns must be set
        ''' before AddDTEdicionRow, or the Add fails.
        ''' </summary>
        Public Function NewDTEdicionRow() As DTEdicionRow
            Return CType(Me.NewRow,DTEdicionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTEdicionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTEdicionRow)
        End Function

        ''' <summary>
        ''' As in DTStockTyC, the base event fires first and the typed event follows. The same order
        ''' holds in the three overrides below.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTEdicionRowChanged(Me, New DTEdicionRowChangeEvent(CType(e.Row,DTEdicionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTEdicionRowChanging(Me, New DTEdicionRowChangeEvent(CType(e.Row,DTEdicionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTEdicionRowDeleted(Me, New DTEdicionRowChangeEvent(CType(e.Row,DTEdicionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTEdicionRowDeleting(Me, New DTEdicionRowChangeEvent(CType(e.Row,DTEdicionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row at once instead of marking it Deleted, which also frees its key values
        ''' for a new row.
        ''' </summary>
        Public Sub RemoveDTEdicionRow(ByVal row As DTEdicionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTEdicionRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cached in the constructor so the properties and null helpers reach their
        ''' column fields directly.
        ''' </summary>
        Private tableDTEdicion As DTEdicionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTEdicion = CType(Me.Table,DTEdicionDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTEdicion.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DTEdicion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEdicion.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Useful mainly on a detached row from NewDTEdicionRow. Once the row is in the table, the
        ''' key columns cannot hold DBNull.
        ''' </summary>
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTEdicion.ArticuloColumn)
        End Function

        ''' <summary>
        ''' On a row already in the table, this assignment fails because Articulo rejects DBNull.
        ''' The same holds for the Set*Null helpers of Almacen, D1, D2 and D3.
        ''' </summary>
        Public Sub SetArticuloNull()
            Me(Me.tableDTEdicion.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTEdicion.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'DTEdicion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEdicion.AlmacenColumn) = value
            End Set
        End Property

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTEdicion.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableDTEdicion.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' D1 is a String here. A DBNull value cannot be cast to String, so it reaches the
        ''' StrongTypingException branch like the Decimal columns do.
        ''' </summary>
        Public Property D1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEdicion.D1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'DTEdicion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEdicion.D1Column) = value
            End Set
        End Property

        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableDTEdicion.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tableDTEdicion.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property D2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEdicion.D2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'DTEdicion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEdicion.D2Column) = value
            End Set
        End Property

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableDTEdicion.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableDTEdicion.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property D3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTEdicion.D3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'DTEdicion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEdicion.D3Column) = value
            End Set
        End Property

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableDTEdicion.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableDTEdicion.D3Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Minimo may legitimately be DBNull, so callers should check IsMinimoNull before reading
        ''' it to avoid the StrongTypingException.
        ''' </summary>
        Public Property Minimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTEdicion.MinimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimo' in table 'DTEdicion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEdicion.MinimoColumn) = value
            End Set
        End Property

        Public Function IsMinimoNull() As Boolean
            Return Me.IsNull(Me.tableDTEdicion.MinimoColumn)
        End Function

        Public Sub SetMinimoNull()
            Me(Me.tableDTEdicion.MinimoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Maximo follows the same rule as Minimo: it may be DBNull, so check IsMaximoNull before
        ''' reading.
        ''' </summary>
        Public Property Maximo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTEdicion.MaximoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Maximo' in table 'DTEdicion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTEdicion.MaximoColumn) = value
            End Set
        End Property

        Public Function IsMaximoNull() As Boolean
            Return Me.IsNull(Me.tableDTEdicion.MaximoColumn)
        End Function

        Public Sub SetMaximoNull()
            Me(Me.tableDTEdicion.MaximoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the typed DTEdicion events. They hold the typed row and the
    ''' DataRowAction from the base event.
    ''' </summary>
    Public Class DTEdicionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTEdicionRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTEdicionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTEdicionRow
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
