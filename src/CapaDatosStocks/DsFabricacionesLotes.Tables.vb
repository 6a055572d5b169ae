Option Strict Off
Option Explicit On

' Typed DataSet DsFabricacionesLotes (lot assignment in a fabrication: the ingredients with the lots taken
' from each, and the products made), which FormsBackOffice's ManufacturingLotsForm binds and no file holds, written in
' the designer's shape from the columns the form binds.

Partial Public Class DsFabricacionesLotes
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Keeps three typed in-memory tables, DTCabIngred, DTLinIngred and DTCabProductos, plus one
    ''' navigation relation from DTCabIngred.NLin to DTLinIngred.NLin. Each table class caches its
    ''' DataColumn objects in fields, and its row class reads and writes values through those cached
    ''' columns, turning a DBNull read into a StrongTypingException. The set's constructor builds
    ''' every table, constraint and the relation through InitClass. Whenever the base classes
    ''' replace the underlying objects, as Clone does, InitVars must re-read the table, column and
    ''' relation references by name, or the fields would still point at objects owned by another
    ''' instance. Each table also raises typed Changing, Changed, Deleting and Deleted events after
    ''' the matching base DataTable events.
    ''' </summary>
    Private tableDTCabIngred As DTCabIngredDataTable
    Private tableDTLinIngred As DTLinIngredDataTable
    Private tableDTCabProductos As DTCabProductosDataTable
    ''' <summary>
    ''' Assigned in InitClass and looked up again by name in InitVars. It joins each DTCabIngred row
    ''' to the DTLinIngred rows that share its NLin value. Because InitClass passes False for
    ''' createConstraints, the relation only supports navigation such as GetChildRows and
    ''' GetParentRow. It adds no unique or foreign-key constraint of its own.
    ''' </summary>
    Private relationDTCabIngred_DTLinIngred As Global.System.Data.DataRelation

    ''' <summary>
    ''' Produces an empty set whose three tables, constraints and relation already exist, so callers
    ''' can add rows at once with no schema to load.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the whole schema (tables, column settings,
        ' unique constraints and the relation) is set up as one initialization rather than step by
        ' step.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(False) keeps the table out of property grids.
    ''' DesignerSerializationVisibility.Content tells a designer to serialize the table's contents
    ''' rather than the property reference itself.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTCabIngred() As DTCabIngredDataTable
        Get
            ' Returns the cached field set by InitClass or InitVars, not a fresh lookup in Tables.
            ' On a cloned set this value is correct only because Clone calls InitVars before it
            ' returns.
            Return Me.tableDTCabIngred
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLinIngred() As DTLinIngredDataTable
        Get
            ' Like DTCabIngred, this is the cached child table of the relation. Code that walks
            ' from a DTCabIngred row to its lines ends up at rows of this table.
            Return Me.tableDTLinIngred
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTCabProductos() As DTCabProductosDataTable
        Get
            ' DTCabProductos stands apart from the other two tables: InitClass gives it no
            ' relation, so nothing links its rows to DTCabIngred or DTLinIngred.
            Return Me.tableDTCabProductos
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet.Clone copies the schema but not the data, and it builds the tables as new
    ''' objects. The typed fields on the returned instance must therefore be re-pointed before
    ''' callers use the typed properties.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast is valid because the base clone creates an instance of the runtime type, which
        ' is DsFabricacionesLotes.
        Dim cln As DsFabricacionesLotes = CType(MyBase.Clone,DsFabricacionesLotes)
        ' Re-reads the three table fields, each table's column fields and the relation field from
        ' the clone's own collections. Without this call, properties such as cln.DTCabIngred could
        ' return a table that is not part of cln, and row accessors would index with foreign
        ' DataColumn objects.
        cln.InitVars
        ' Copies this set's SchemaSerializationMode onto the clone, so both serialize their schema
        ' the same way.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for a full refresh that also refreshes each table's cached columns.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-binds every cached reference by name: the three table fields, and the relation field.
    ''' When initTable is True, it also makes each table re-bind its column fields. A caller that
    ''' knows the column fields are still valid can pass False to refresh only the set-level fields.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by its fixed name. If no table with that name is present, the field
        ' becomes Nothing. If the table is present but is a plain DataTable rather than
        ' DTCabIngredDataTable, the CType throws InvalidCastException.
        Me.tableDTCabIngred = CType(MyBase.Tables("DTCabIngred"),DTCabIngredDataTable)
        If (initTable = true) Then
            ' Skips the column refresh when the table was not found. The field then stays Nothing,
            ' and the DTCabIngred property returns Nothing instead of failing here.
            If (Not (Me.tableDTCabIngred) Is Nothing) Then
                Me.tableDTCabIngred.InitVars
            End If
        End If
        ' Same lookup for the child table. Its column fields, including NLinColumn, must be
        ' current before anything rebuilds or uses the relation.
        Me.tableDTLinIngred = CType(MyBase.Tables("DTLinIngred"),DTLinIngredDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLinIngred) Is Nothing) Then
                Me.tableDTLinIngred.InitVars
            End If
        End If
        ' Same lookup for DTCabProductos, which takes part in no relation.
        Me.tableDTCabProductos = CType(MyBase.Tables("DTCabProductos"),DTCabProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTCabProductos) Is Nothing) Then
                Me.tableDTCabProductos.InitVars
            End If
        End If
        ' Fetches the relation by name rather than rebuilding it, so the field points at whichever
        ' DataRelation the set actually holds. If none has that name, the field becomes Nothing.
        Me.relationDTCabIngred_DTLinIngred = Me.Relations("DTCabIngred_DTLinIngred")
    End Sub

    ''' <summary>
    ''' Builds the schema from nothing. It must run only on a new set, because adding a second table
    ''' named DTCabIngred would fail. The order matters: all three tables must be in Tables before
    ''' the relation is created and added, since the relation is built from their column objects.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsFabricacionesLotes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFabricacionesLotes.xsd"
        ' With EnforceConstraints True, the unique constraints that each table's InitClass adds
        ' are checked as rows are added or changed. A duplicate key then fails at once with a
        ' ConstraintException instead of being accepted silently.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the full schema along with the data when the set is serialized. A
        ' reader therefore gets the same tables and constraints back without needing this class's
        ' InitClass.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each typed table's own constructor has already created its columns and its unique
        ' constraint by the time the table is added here.
        Me.tableDTCabIngred = New DTCabIngredDataTable()
        MyBase.Tables.Add(Me.tableDTCabIngred)
        Me.tableDTLinIngred = New DTLinIngredDataTable()
        MyBase.Tables.Add(Me.tableDTLinIngred)
        Me.tableDTCabProductos = New DTCabProductosDataTable()
        MyBase.Tables.Add(Me.tableDTCabProductos)
        ' Links DTCabIngred.NLin (parent) to DTLinIngred.NLin (child) with createConstraints
        ' False. For example, a DTLinIngred row with NLin 3 may exist while no DTCabIngred row has
        ' NLin 3. Deleting the DTCabIngred row with NLin 1 leaves its DTLinIngred rows in place,
        ' with no cascade. GetChildRows on the parent with NLin 1 returns every line whose NLin is
        ' 1, whatever its NSubLin.
        Me.relationDTCabIngred_DTLinIngred = New Global.System.Data.DataRelation("DTCabIngred_DTLinIngred", New Global.System.Data.DataColumn() {Me.tableDTCabIngred.NLinColumn}, New Global.System.Data.DataColumn() {Me.tableDTLinIngred.NLinColumn}, false)
        ' Adding to Relations requires both tables to belong to this set already, which the
        ' Tables.Add calls above guarantee.
        Me.Relations.Add(Me.relationDTCabIngred_DTLinIngred)
    End Sub

    ''' <summary>
    ''' Signature for the four typed row events of DTCabIngredDataTable. Handlers receive the row
    ''' already cast to DTCabIngredRow together with the DataRowAction.
    ''' </summary>
    Public Delegate Sub DTCabIngredRowChangeEventHandler(ByVal sender As Object, ByVal e As DTCabIngredRowChangeEvent)

    ''' <summary>
    ''' Signature for the typed row events of DTLinIngredDataTable, in the same shape as the
    ''' DTCabIngred delegate.
    ''' </summary>
    Public Delegate Sub DTLinIngredRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLinIngredRowChangeEvent)

    ''' <summary>
    ''' Signature for the typed row events of DTCabProductosDataTable.
    ''' </summary>
    Public Delegate Sub DTCabProductosRowChangeEventHandler(ByVal sender As Object, ByVal e As DTCabProductosRowChangeEvent)

    Partial Public Class DTCabIngredDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTCabIngredRow)
        ''' <summary>
        ''' Cached column objects for this table. InitClass creates them, and InitVars re-reads them
        ''' by name after a clone. The row class indexes values through these fields, so a stale
        ''' field would make every row accessor target the wrong column.
        ''' </summary>
        Private columnNLin As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnCodArticulo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnUdsAsignadas As Global.System.Data.DataColumn
        Private columnTrazabilidad As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates a standalone table with its six columns and its NLin primary key in place. The
        ''' table name is set before InitClass because the set's InitVars and the relation look the
        ''' table up by that name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTCabIngred"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing DataTable but creates no columns and no
        ''' constraint, so the column fields stay Nothing until InitVars runs. The source table must
        ''' belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies CaseSensitive only when the source table differs from its DataSet. When they
            ' match, this table keeps following whatever set it joins instead of pinning the
            ' value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, so two distinct CultureInfo
            ' objects for the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without any comparison, unlike the three
            ' settings above.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Key column of this table. It is also the parent column of the relation, so its type
        ''' (Decimal) must match DTLinIngred's NLin for the relation to be valid.
        ''' </summary>
        Public ReadOnly Property NLinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLin
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UdsAsignadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsAsignadas
            End Get
        End Property

        Public ReadOnly Property TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrazabilidad
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in the Rows collection, including rows marked Deleted but not yet
        ''' accepted. It can therefore exceed the number of rows a grid shows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position. An index outside the range from 0 to Count minus 1
        ''' raises the usual collection exception. The cast cannot fail, because NewRowFromBuilder
        ''' makes every row of this table a DTCabIngredRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTCabIngredRow
            Get
                Return CType(Me.Rows(index),DTCabIngredRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed. Any exception a handler throws
        ''' propagates to the code that made the change.
        ''' </summary>
        Public Event DTCabIngredRowChanging As DTCabIngredRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged after the base RowChanged event has already run.
        ''' </summary>
        Public Event DTCabIngredRowChanged As DTCabIngredRowChangeEventHandler

        Public Event DTCabIngredRowDeleting As DTCabIngredRowChangeEventHandler

        Public Event DTCabIngredRowDeleted As DTCabIngredRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that was created by NewDTCabIngredRow on this table. A row that belongs to
        ''' another table cannot be added. A duplicate or missing NLin fails with a constraint
        ''' error, because NLin is the primary key and may not be null.
        ''' </summary>
        Public Overloads Sub AddDTCabIngredRow(ByVal row As DTCabIngredRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. For example, AddDTCabIngredRow(1, 10, 500,
        ''' "x", 0, True) gives a row with NLin 1, Uds 10, CodArticulo 500, Descripcion "x",
        ''' UdsAsignadas 0 and Trazabilidad True. A second call with NLin 1 throws, because NLin is
        ''' unique. The parameters are value types except Descripcion, so this overload cannot leave
        ''' NLin null.
        ''' </summary>
        Public Overloads Function AddDTCabIngredRow(ByVal NLin As Decimal, ByVal Uds As Decimal, ByVal CodArticulo As Decimal, ByVal Descripcion As String, ByVal UdsAsignadas As Decimal, ByVal Trazabilidad As Boolean) As DTCabIngredRow
            Dim rowDTCabIngredRow As DTCabIngredRow = CType(Me.NewRow,DTCabIngredRow)
            ' The array order must match the column order in InitClass, because ItemArray assigns
            ' by position. Adding or reordering columns without updating this line would shift
            ' every value into the wrong column.
            Dim columnValuesArray() As Object = New Object() {NLin, Uds, CodArticulo, Descripcion, UdsAsignadas, Trazabilidad}
            rowDTCabIngredRow.ItemArray = columnValuesArray
            ' Constraint checks happen here, so a duplicate NLin is rejected before the row is
            ' returned. On failure, the detached row is discarded and nothing is returned.
            Me.Rows.Add(rowDTCabIngredRow)
            Return rowDTCabIngredRow
        End Function

        ''' <summary>
        ''' The base DataTable.Clone copies the structure as new column objects, so the clone's
        ''' cached column fields must be re-read before its typed accessors are used.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTCabIngredDataTable = CType(MyBase.Clone,DTCabIngredDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base cloning and copying code calls this to get an empty instance of the right typed
        ''' class instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTCabIngredDataTable()
        End Function

        ''' <summary>
        ''' Re-points each cached column field to the column with the same name in this table's
        ''' Columns. A name that is not present leaves its field Nothing, and the matching row
        ''' property then fails when it indexes with Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNLin = MyBase.Columns("NLin")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUdsAsignadas = MyBase.Columns("UdsAsignadas")
            Me.columnTrazabilidad = MyBase.Columns("Trazabilidad")
        End Sub

        ''' <summary>
        ''' Creates the six columns in the order that AddDTCabIngredRow's value array relies on. It
        ''' then declares NLin as the primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNLin = New Global.System.Data.DataColumn("NLin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLin)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUdsAsignadas = New Global.System.Data.DataColumn("UdsAsignadas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsAsignadas)
            Me.columnTrazabilidad = New Global.System.Data.DataColumn("Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrazabilidad)
            ' The last argument True makes this constraint the table's PrimaryKey, so
            ' Rows.Find(1D) returns the row whose NLin is 1, or Nothing. Adding a second row with
            ' the same NLin fails while the set enforces constraints.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNLin}, true))
            ' Makes NLin mandatory even before any row is added, so an attached row can never hold
            ' DBNull in its key.
            Me.columnNLin.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row that follows this table's schema. Until it is passed to
        ''' AddDTCabIngredRow, it is not in Rows and raises no table events. Its NLin is still
        ''' DBNull, so reading NLin before setting it throws StrongTypingException.
        ''' </summary>
        Public Function NewDTCabIngredRow() As DTCabIngredRow
            Return CType(Me.NewRow,DTCabIngredRow)
        End Function

        ''' <summary>
        ''' Every row this table creates, whether through NewRow, a load or a merge, comes from
        ''' here. That is why the casts to DTCabIngredRow in Item and the event overrides hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTCabIngredRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table holds, so that typed row arrays are
        ''' created with DTCabIngredRow elements.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTCabIngredRow)
        End Function

        ''' <summary>
        ''' Lets the base class raise its generic RowChanged first, then raises the typed event.
        ''' Handlers of the generic event therefore run before handlers of DTCabIngredRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTCabIngredRowChanged(Me, New DTCabIngredRowChangeEvent(CType(e.Row,DTCabIngredRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for the Changing phase. An exception from either handler stops the change
        ''' from being committed, because it propagates out of this call.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTCabIngredRowChanging(Me, New DTCabIngredRowChangeEvent(CType(e.Row,DTCabIngredRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row has been marked Deleted. Reading a column from that row's current
        ''' version at this point fails, so handlers should use the Original version or the key
        ''' captured earlier.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTCabIngredRowDeleted(Me, New DTCabIngredRowChangeEvent(CType(e.Row,DTCabIngredRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete takes effect, while the row's values can still be read
        ''' normally.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTCabIngredRowDeleting(Me, New DTCabIngredRowChangeEvent(CType(e.Row,DTCabIngredRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted. No
        ''' pending delete is left for AcceptChanges or a later update to see. Because the relation
        ''' has no constraints, the DTLinIngred rows with the same NLin remain.
        ''' </summary>
        Public Sub RemoveDTCabIngredRow(ByVal row As DTCabIngredRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTCabIngredRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning typed table, cast once in the constructor. Every property below reads that
        ''' table's cached column fields through it.
        ''' </summary>
        Private tableDTCabIngred As DTCabIngredDataTable

        ''' <summary>
        ''' Called only by the table's NewRowFromBuilder. The row's Table is already set at this
        ''' point, so the cast to the typed table succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTCabIngred = CType(Me.Table,DTCabIngredDataTable)
        End Sub

        ''' <summary>
        ''' Reads the value through the table's cached NLinColumn. If the value is DBNull, the CType
        ''' raises InvalidCastException, which is rethrown as StrongTypingException with the
        ''' original exception as its inner exception. Call IsNLinNull first when null is possible.
        ''' </summary>
        Public Property NLin() As Decimal
            Get
                ' On an attached row, NLin cannot be DBNull, since the column disallows nulls.
                ' This catch matters only for detached rows from NewDTCabIngredRow whose key has
                ' not been set yet.
                Try 
                    Return CType(Me(Me.tableDTCabIngred.NLinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLin' in table 'DTCabIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabIngred.NLinColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks whether NLin is null without the cost of catching an exception. Use it before
        ''' reading NLin on detached rows.
        ''' </summary>
        Public Function IsNLinNull() As Boolean
            Return Me.IsNull(Me.tableDTCabIngred.NLinColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into NLin. On a row already added to the table, this fails with a no-null
        ''' error, because InitClass sets AllowDBNull to False for NLin.
        ''' </summary>
        Public Sub SetNLinNull()
            Me(Me.tableDTCabIngred.NLinColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same read pattern as NLin, but Uds allows nulls. A row added without a Uds value reads
        ''' as DBNull here and throws, so callers should check IsUdsNull first.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCabIngred.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DTCabIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabIngred.UdsColumn) = value
            End Set
        End Property

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableDTCabIngred.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableDTCabIngred.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' CodArticulo is stored as Decimal, not as a string. Assignments must therefore be
        ''' numeric; a value that cannot be converted to Decimal is rejected by the column.
        ''' </summary>
        Public Property CodArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCabIngred.CodArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArticulo' in table 'DTCabIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabIngred.CodArticuloColumn) = value
            End Set
        End Property

        Public Function IsCodArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTCabIngred.CodArticuloColumn)
        End Function

        Public Sub SetCodArticuloNull()
            Me(Me.tableDTCabIngred.CodArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For this String column, the VB conversion from DBNull also raises InvalidCastException.
        ''' A missing Descripcion therefore throws StrongTypingException rather than returning an
        ''' empty string or Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCabIngred.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTCabIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabIngred.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTCabIngred.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTCabIngred.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal column. Reading it before any value is assigned throws, so code that
        ''' sums assigned quantities should test IsUdsAsignadasNull or treat the null case
        ''' explicitly.
        ''' </summary>
        Public Property UdsAsignadas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCabIngred.UdsAsignadasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsAsignadas' in table 'DTCabIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabIngred.UdsAsignadasColumn) = value
            End Set
        End Property

        Public Function IsUdsAsignadasNull() As Boolean
            Return Me.IsNull(Me.tableDTCabIngred.UdsAsignadasColumn)
        End Function

        Public Sub SetUdsAsignadasNull()
            Me(Me.tableDTCabIngred.UdsAsignadasColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null Trazabilidad does not read as False; it throws StrongTypingException. Test
        ''' IsTrazabilidadNull to tell "not set" apart from False.
        ''' </summary>
        Public Property Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTCabIngred.TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trazabilidad' in table 'DTCabIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabIngred.TrazabilidadColumn) = value
            End Set
        End Property

        Public Function IsTrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableDTCabIngred.TrazabilidadColumn)
        End Function

        Public Sub SetTrazabilidadNull()
            Me(Me.tableDTCabIngred.TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed DTCabIngred events. It holds the row already cast and the
    ''' DataRowAction the base event reported, for example Add, Change or Delete.
    ''' </summary>
    Public Class DTCabIngredRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTCabIngredRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTCabIngredRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The same row object the table is changing, not a copy. Edits made in a Changing handler
        ''' therefore act on the row being committed.
        ''' </summary>
        Public ReadOnly Property Row() As DTCabIngredRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Copied straight from the base event arguments, so it distinguishes, for example, an Add
        ''' from a Change on the same handler.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTLinIngredDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLinIngredRow)
        ''' <summary>
        ''' Cached column objects for the child table, in the order InitClass creates them and
        ''' AddDTLinIngredRow fills them. NLin and NSubLin together form the key; NLin alone is the
        ''' child side of the relation.
        ''' </summary>
        Private columnNLin As Global.System.Data.DataColumn
        Private columnNSubLin As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnUdsSeleccionadas As Global.System.Data.DataColumn
        Private columnStockActual As Global.System.Data.DataColumn
        Private columnFechaCaducidad As Global.System.Data.DataColumn
        Private columnCaducidad As Global.System.Data.DataColumn
        Private columnFechaConsumoPreferente As Global.System.Data.DataColumn
        Private columnConsumoPreferente As Global.System.Data.DataColumn
        Private columnFechaEnvasado As Global.System.Data.DataColumn
        Private columnFechaProduccion As Global.System.Data.DataColumn
        Private columnLugar_despiece As Global.System.Data.DataColumn
        Private columnRuta As Global.System.Data.DataColumn
        Private columnRespuesta1 As Global.System.Data.DataColumn
        Private columnRespuesta2 As Global.System.Data.DataColumn
        Private columnRespuesta3 As Global.System.Data.DataColumn
        Private columnRespuesta4 As Global.System.Data.DataColumn
        Private columnRespuesta5 As Global.System.Data.DataColumn
        Private columnRespuesta6 As Global.System.Data.DataColumn
        Private columnRespuesta7 As Global.System.Data.DataColumn
        Private columnRespuesta8 As Global.System.Data.DataColumn
        Private columnRespuesta9 As Global.System.Data.DataColumn
        Private columnRespuesta10 As Global.System.Data.DataColumn
        Private columnRespuesta_Extensa As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates a standalone DTLinIngred table with its 24 columns and its composite key. The
        ''' name is set before InitClass because lookups by name depend on it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTLinIngred"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as the DTCabIngred constructor that takes a table. It creates no
        ''' columns, so InitVars must run before any column property is used, and the source table
        ''' must belong to a DataSet.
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

        ''' <summary>
        ''' Child column of the relation. Several rows here may share one NLin value; each one is
        ''' told apart from the others by NSubLin.
        ''' </summary>
        Public ReadOnly Property NLinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNLin
            End Get
        End Property

        ''' <summary>
        ''' Second part of the composite key, so it must be set, together with NLin, before a row is
        ''' added.
        ''' </summary>
        Public ReadOnly Property NSubLinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSubLin
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        ''' <summary>
        ''' The column properties here return the cached objects, which are also what the row
        ''' accessors index with. The references are valid only after InitClass or InitVars has run.
        ''' </summary>
        Public ReadOnly Property UdsSeleccionadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsSeleccionadas
            End Get
        End Property

        Public ReadOnly Property StockActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockActual
            End Get
        End Property

        Public ReadOnly Property FechaCaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCaducidad
            End Get
        End Property

        Public ReadOnly Property CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaducidad
            End Get
        End Property

        Public ReadOnly Property FechaConsumoPreferenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaConsumoPreferente
            End Get
        End Property

        Public ReadOnly Property ConsumoPreferenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumoPreferente
            End Get
        End Property

        Public ReadOnly Property FechaEnvasadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEnvasado
            End Get
        End Property

        Public ReadOnly Property FechaProduccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaProduccion
            End Get
        End Property

        Public ReadOnly Property Lugar_despieceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLugar_despiece
            End Get
        End Property

        Public ReadOnly Property RutaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta
            End Get
        End Property

        Public ReadOnly Property Respuesta1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta1
            End Get
        End Property

        Public ReadOnly Property Respuesta2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta2
            End Get
        End Property

        Public ReadOnly Property Respuesta3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta3
            End Get
        End Property

        Public ReadOnly Property Respuesta4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta4
            End Get
        End Property

        Public ReadOnly Property Respuesta5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta5
            End Get
        End Property

        Public ReadOnly Property Respuesta6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta6
            End Get
        End Property

        Public ReadOnly Property Respuesta7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta7
            End Get
        End Property

        Public ReadOnly Property Respuesta8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta8
            End Get
        End Property

        Public ReadOnly Property Respuesta9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta9
            End Get
        End Property

        Public ReadOnly Property Respuesta10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta10
            End Get
        End Property

        Public ReadOnly Property Respuesta_ExtensaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRespuesta_Extensa
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted, so it can be larger than the
        ''' number of live lines shown.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access in insertion order, not key order. To look up by key, use Rows.Find
        ''' with both NLin and NSubLin.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLinIngredRow
            Get
                Return CType(Me.Rows(index),DTLinIngredRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised before a DTLinIngred change is committed. A handler exception aborts the change
        ''' and reaches the caller.
        ''' </summary>
        Public Event DTLinIngredRowChanging As DTLinIngredRowChangeEventHandler

        Public Event DTLinIngredRowChanged As DTLinIngredRowChangeEventHandler

        Public Event DTLinIngredRowDeleting As DTLinIngredRowChangeEventHandler

        Public Event DTLinIngredRowDeleted As DTLinIngredRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewDTLinIngredRow on this table. It fails if another row already has
        ''' the same NLin and NSubLin pair, or if either of those is null.
        ''' </summary>
        Public Overloads Sub AddDTLinIngredRow(ByVal row As DTLinIngredRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' One-call add taking all 24 values. Because every Date parameter is a value type, this
        ''' overload cannot leave a date column null. A date that is unknown must be written
        ''' afterwards with SetFechaCaducidadNull or the like, or the row must be built through
        ''' NewDTLinIngredRow instead.
        ''' </summary>
        Public Overloads Function AddDTLinIngredRow(ByVal NLin As Decimal, ByVal NSubLin As Decimal, ByVal Lote As String, ByVal UdsSeleccionadas As Decimal, ByVal StockActual As Decimal, ByVal FechaCaducidad As Date, ByVal Caducidad As Boolean, ByVal FechaConsumoPreferente As Date, ByVal ConsumoPreferente As Boolean, ByVal FechaEnvasado As Date, ByVal FechaProduccion As Date, ByVal Lugar_despiece As String, ByVal Ruta As String, ByVal Respuesta1 As String, ByVal Respuesta2 As String, ByVal Respuesta3 As String, ByVal Respuesta4 As String, ByVal Respuesta5 As String, ByVal Respuesta6 As String, ByVal Respuesta7 As String, ByVal Respuesta8 As String, ByVal Respuesta9 As String, ByVal Respuesta10 As String, ByVal Respuesta_Extensa As String) As DTLinIngredRow
            Dim rowDTLinIngredRow As DTLinIngredRow = CType(Me.NewRow,DTLinIngredRow)
            ' Positional: the 24 values must stay in the exact order of InitClass. For example,
            ' Caducidad is seventh and FechaConsumoPreferente eighth, and swapping the parameters
            ' would store a Boolean in a Date column and fail.
            Dim columnValuesArray() As Object = New Object() {NLin, NSubLin, Lote, UdsSeleccionadas, StockActual, FechaCaducidad, Caducidad, FechaConsumoPreferente, ConsumoPreferente, FechaEnvasado, FechaProduccion, Lugar_despiece, Ruta, Respuesta1, Respuesta2, Respuesta3, Respuesta4, Respuesta5, Respuesta6, Respuesta7, Respuesta8, Respuesta9, Respuesta10, Respuesta_Extensa}
            rowDTLinIngredRow.ItemArray = columnValuesArray
            ' The composite key is checked here. With rows (1,1) and (1,2) present, adding (1,2)
            ' again throws, while (2,1) is accepted. Whether a DTCabIngred row with the same NLin
            ' exists is never checked.
            Me.Rows.Add(rowDTLinIngredRow)
            Return rowDTLinIngredRow
        End Function

        ''' <summary>
        ''' Re-binds the 24 cached column fields on the clone, because the base clone gives it new
        ''' column objects.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLinIngredDataTable = CType(MyBase.Clone,DTLinIngredDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Ensures that the base clone and copy routines produce a DTLinIngredDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLinIngredDataTable()
        End Function

        ''' <summary>
        ''' Re-reads every column field by name. A column missing from Columns leaves its field
        ''' Nothing; the matching row property then fails on first use instead of here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNLin = MyBase.Columns("NLin")
            Me.columnNSubLin = MyBase.Columns("NSubLin")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnUdsSeleccionadas = MyBase.Columns("UdsSeleccionadas")
            Me.columnStockActual = MyBase.Columns("StockActual")
            Me.columnFechaCaducidad = MyBase.Columns("FechaCaducidad")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnFechaConsumoPreferente = MyBase.Columns("FechaConsumoPreferente")
            Me.columnConsumoPreferente = MyBase.Columns("ConsumoPreferente")
            Me.columnFechaEnvasado = MyBase.Columns("FechaEnvasado")
            Me.columnFechaProduccion = MyBase.Columns("FechaProduccion")
            Me.columnLugar_despiece = MyBase.Columns("Lugar_despiece")
            Me.columnRuta = MyBase.Columns("Ruta")
            Me.columnRespuesta1 = MyBase.Columns("Respuesta1")
            Me.columnRespuesta2 = MyBase.Columns("Respuesta2")
            Me.columnRespuesta3 = MyBase.Columns("Respuesta3")
            Me.columnRespuesta4 = MyBase.Columns("Respuesta4")
            Me.columnRespuesta5 = MyBase.Columns("Respuesta5")
            Me.columnRespuesta6 = MyBase.Columns("Respuesta6")
            Me.columnRespuesta7 = MyBase.Columns("Respuesta7")
            Me.columnRespuesta8 = MyBase.Columns("Respuesta8")
            Me.columnRespuesta9 = MyBase.Columns("Respuesta9")
            Me.columnRespuesta10 = MyBase.Columns("Respuesta10")
            Me.columnRespuesta_Extensa = MyBase.Columns("Respuesta_Extensa")
        End Sub

        ''' <summary>
        ''' Defines the 24 columns in the order the add method's value array relies on, then the
        ''' composite primary key on NLin and NSubLin.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNLin = New Global.System.Data.DataColumn("NLin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNLin)
            Me.columnNSubLin = New Global.System.Data.DataColumn("NSubLin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSubLin)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnUdsSeleccionadas = New Global.System.Data.DataColumn("UdsSeleccionadas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsSeleccionadas)
            Me.columnStockActual = New Global.System.Data.DataColumn("StockActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockActual)
            Me.columnFechaCaducidad = New Global.System.Data.DataColumn("FechaCaducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCaducidad)
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaducidad)
            Me.columnFechaConsumoPreferente = New Global.System.Data.DataColumn("FechaConsumoPreferente", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaConsumoPreferente)
            Me.columnConsumoPreferente = New Global.System.Data.DataColumn("ConsumoPreferente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumoPreferente)
            Me.columnFechaEnvasado = New Global.System.Data.DataColumn("FechaEnvasado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEnvasado)
            Me.columnFechaProduccion = New Global.System.Data.DataColumn("FechaProduccion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaProduccion)
            Me.columnLugar_despiece = New Global.System.Data.DataColumn("Lugar_despiece", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLugar_despiece)
            Me.columnRuta = New Global.System.Data.DataColumn("Ruta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta)
            Me.columnRespuesta1 = New Global.System.Data.DataColumn("Respuesta1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta1)
            Me.columnRespuesta2 = New Global.System.Data.DataColumn("Respuesta2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta2)
            Me.columnRespuesta3 = New Global.System.Data.DataColumn("Respuesta3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta3)
            Me.columnRespuesta4 = New Global.System.Data.DataColumn("Respuesta4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta4)
            Me.columnRespuesta5 = New Global.System.Data.DataColumn("Respuesta5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta5)
            Me.columnRespuesta6 = New Global.System.Data.DataColumn("Respuesta6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta6)
            Me.columnRespuesta7 = New Global.System.Data.DataColumn("Respuesta7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta7)
            Me.columnRespuesta8 = New Global.System.Data.DataColumn("Respuesta8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta8)
            Me.columnRespuesta9 = New Global.System.Data.DataColumn("Respuesta9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta9)
            Me.columnRespuesta10 = New Global.System.Data.DataColumn("Respuesta10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta10)
            Me.columnRespuesta_Extensa = New Global.System.Data.DataColumn("Respuesta_Extensa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRespuesta_Extensa)
            ' True makes the NLin and NSubLin pair the PrimaryKey, so Rows.Find(New Object() {1D,
            ' 2D}) returns the line with NLin 1 and NSubLin 2. A single NLin alone is not unique
            ' here.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnNLin, Me.columnNSubLin}, true))
            ' Both key columns are made non-nullable, so an attached line always carries both
            ' parts of its key.
            Me.columnNLin.AllowDBNull = false
            Me.columnNSubLin.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached DTLinIngredRow with every column DBNull until it is set. Both key
        ''' columns must be filled before the row is added.
        ''' </summary>
        Public Function NewDTLinIngredRow() As DTLinIngredRow
            Return CType(Me.NewRow,DTLinIngredRow)
        End Function

        ''' <summary>
        ''' Every row of this table is created here, which is why Item and the event overrides can
        ''' cast to DTLinIngredRow without a check.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLinIngredRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table holds, so typed row arrays use
        ''' DTLinIngredRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLinIngredRow)
        End Function

        ''' <summary>
        ''' The base RowChanged runs first, then DTLinIngredRowChanged, so generic listeners such as
        ''' a bound view see the change before typed handlers do.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLinIngredRowChanged(Me, New DTLinIngredRowChangeEvent(CType(e.Row,DTLinIngredRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging runs first, then the typed event. An exception from either handler
        ''' prevents the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLinIngredRowChanging(Me, New DTLinIngredRowChangeEvent(CType(e.Row,DTLinIngredRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion, the row's current values can no longer be read, so handlers must rely on
        ''' the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLinIngredRowDeleted(Me, New DTLinIngredRowChangeEvent(CType(e.Row,DTLinIngredRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row is still readable, which is the last point at which its key can be
        ''' captured normally.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLinIngredRowDeleting(Me, New DTLinIngredRowChangeEvent(CType(e.Row,DTLinIngredRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the line immediately, leaving no Deleted state behind. The DTCabIngred row with
        ''' the same NLin is not touched, since the relation has no constraints.
        ''' </summary>
        Public Sub RemoveDTLinIngredRow(ByVal row As DTLinIngredRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLinIngredRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cast once, through which every accessor finds its cached column.
        ''' </summary>
        Private tableDTLinIngred As DTLinIngredDataTable

        ''' <summary>
        ''' Created only through the table's NewRowFromBuilder, so Table is always a
        ''' DTLinIngredDataTable when this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLinIngred = CType(Me.Table,DTLinIngredDataTable)
        End Sub

        ''' <summary>
        ''' Reads the relation's child key. On an attached row it is never DBNull, because
        ''' AllowDBNull is False. A DBNull value, as on a detached new row, is rethrown as
        ''' StrongTypingException.
        ''' </summary>
        Public Property NLin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.NLinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NLin' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.NLinColumn) = value
            End Set
        End Property

        Public Function IsNLinNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.NLinColumn)
        End Function

        Public Sub SetNLinNull()
            Me(Me.tableDTLinIngred.NLinColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Second half of the key. Changing it on an attached row to a value already used with the
        ''' same NLin fails the composite unique check.
        ''' </summary>
        Public Property NSubLin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.NSubLinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSubLin' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.NSubLinColumn) = value
            End Set
        End Property

        Public Function IsNSubLinNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.NSubLinColumn)
        End Function

        Public Sub SetNSubLinNull()
            Me(Me.tableDTLinIngred.NSubLinColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' String column that allows nulls; a missing value throws on read rather than returning
        ''' Nothing. Test IsLoteNull first.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.LoteColumn) = value
            End Set
        End Property

        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableDTLinIngred.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal. Reading it before it is assigned throws, so totals computed over lines
        ''' must handle the null case.
        ''' </summary>
        Public Property UdsSeleccionadas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.UdsSeleccionadasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsSeleccionadas' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.UdsSeleccionadasColumn) = value
            End Set
        End Property

        Public Function IsUdsSeleccionadasNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.UdsSeleccionadasColumn)
        End Function

        Public Sub SetUdsSeleccionadasNull()
            Me(Me.tableDTLinIngred.UdsSeleccionadasColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same nullable Decimal pattern as UdsSeleccionadas. Nothing in this class compares the
        ''' two values.
        ''' </summary>
        Public Property StockActual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.StockActualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockActual' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.StockActualColumn) = value
            End Set
        End Property

        Public Function IsStockActualNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.StockActualColumn)
        End Function

        Public Sub SetStockActualNull()
            Me(Me.tableDTLinIngred.StockActualColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A Date column that allows nulls. Unset rows throw here, so code that checks dates should
        ''' test IsFechaCaducidadNull first.
        ''' </summary>
        Public Property FechaCaducidad() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.FechaCaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaCaducidad' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.FechaCaducidadColumn) = value
            End Set
        End Property

        Public Function IsFechaCaducidadNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.FechaCaducidadColumn)
        End Function

        Public Sub SetFechaCaducidadNull()
            Me(Me.tableDTLinIngred.FechaCaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A Boolean kept separately from FechaCaducidad. A row can hold either value without the
        ''' other, and nothing in this class keeps the two consistent.
        ''' </summary>
        Public Property Caducidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.CaducidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caducidad' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.CaducidadColumn) = value
            End Set
        End Property

        Public Function IsCaducidadNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.CaducidadColumn)
        End Function

        Public Sub SetCaducidadNull()
            Me(Me.tableDTLinIngred.CaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same nullable Date pattern as FechaCaducidad.
        ''' </summary>
        Public Property FechaConsumoPreferente() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.FechaConsumoPreferenteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaConsumoPreferente' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.FechaConsumoPreferenteColumn) = value
            End Set
        End Property

        Public Function IsFechaConsumoPreferenteNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.FechaConsumoPreferenteColumn)
        End Function

        Public Sub SetFechaConsumoPreferenteNull()
            Me(Me.tableDTLinIngred.FechaConsumoPreferenteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Boolean stored separately from FechaConsumoPreferente. A null value here throws instead
        ''' of reading as False.
        ''' </summary>
        Public Property ConsumoPreferente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.ConsumoPreferenteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConsumoPreferente' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.ConsumoPreferenteColumn) = value
            End Set
        End Property

        Public Function IsConsumoPreferenteNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.ConsumoPreferenteColumn)
        End Function

        Public Sub SetConsumoPreferenteNull()
            Me(Me.tableDTLinIngred.ConsumoPreferenteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Date column with the same null-check rule as the other date columns.
        ''' </summary>
        Public Property FechaEnvasado() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.FechaEnvasadoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaEnvasado' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.FechaEnvasadoColumn) = value
            End Set
        End Property

        Public Function IsFechaEnvasadoNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.FechaEnvasadoColumn)
        End Function

        Public Sub SetFechaEnvasadoNull()
            Me(Me.tableDTLinIngred.FechaEnvasadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property FechaProduccion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.FechaProduccionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaProduccion' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.FechaProduccionColumn) = value
            End Set
        End Property

        Public Function IsFechaProduccionNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.FechaProduccionColumn)
        End Function

        Public Sub SetFechaProduccionNull()
            Me(Me.tableDTLinIngred.FechaProduccionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable String. The property name keeps the column's underscore, which the cached
        ''' field, column property and null helpers all repeat.
        ''' </summary>
        Public Property Lugar_despiece() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Lugar_despieceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lugar_despiece' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Lugar_despieceColumn) = value
            End Set
        End Property

        Public Function IsLugar_despieceNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Lugar_despieceColumn)
        End Function

        Public Sub SetLugar_despieceNull()
            Me(Me.tableDTLinIngred.Lugar_despieceColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable String column. Read it only after IsRutaNull returns False.
        ''' </summary>
        Public Property Ruta() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.RutaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.RutaColumn) = value
            End Set
        End Property

        Public Function IsRutaNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.RutaColumn)
        End Function

        Public Sub SetRutaNull()
            Me(Me.tableDTLinIngred.RutaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' First of ten parallel String columns, Respuesta1 to Respuesta10. Each one has its own
        ''' getter, setter and null helpers, with the same DBNull rule.
        ''' </summary>
        Public Property Respuesta1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta1' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta1Column) = value
            End Set
        End Property

        Public Function IsRespuesta1Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta1Column)
        End Function

        Public Sub SetRespuesta1Null()
            Me(Me.tableDTLinIngred.Respuesta1Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta2' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta2Column) = value
            End Set
        End Property

        Public Function IsRespuesta2Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta2Column)
        End Function

        Public Sub SetRespuesta2Null()
            Me(Me.tableDTLinIngred.Respuesta2Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta3' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta3Column) = value
            End Set
        End Property

        Public Function IsRespuesta3Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta3Column)
        End Function

        Public Sub SetRespuesta3Null()
            Me(Me.tableDTLinIngred.Respuesta3Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta4' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta4Column) = value
            End Set
        End Property

        Public Function IsRespuesta4Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta4Column)
        End Function

        Public Sub SetRespuesta4Null()
            Me(Me.tableDTLinIngred.Respuesta4Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta5' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta5Column) = value
            End Set
        End Property

        Public Function IsRespuesta5Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta5Column)
        End Function

        Public Sub SetRespuesta5Null()
            Me(Me.tableDTLinIngred.Respuesta5Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same nullable String pattern as Respuesta1. Each of the ten columns is read and nulled
        ''' on its own.
        ''' </summary>
        Public Property Respuesta6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta6' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta6Column) = value
            End Set
        End Property

        Public Function IsRespuesta6Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta6Column)
        End Function

        Public Sub SetRespuesta6Null()
            Me(Me.tableDTLinIngred.Respuesta6Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta7' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta7Column) = value
            End Set
        End Property

        Public Function IsRespuesta7Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta7Column)
        End Function

        Public Sub SetRespuesta7Null()
            Me(Me.tableDTLinIngred.Respuesta7Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta8' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta8Column) = value
            End Set
        End Property

        Public Function IsRespuesta8Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta8Column)
        End Function

        Public Sub SetRespuesta8Null()
            Me(Me.tableDTLinIngred.Respuesta8Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta9' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta9Column) = value
            End Set
        End Property

        Public Function IsRespuesta9Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta9Column)
        End Function

        Public Sub SetRespuesta9Null()
            Me(Me.tableDTLinIngred.Respuesta9Column) = Global.System.Convert.DBNull
        End Sub

        Public Property Respuesta10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta10' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta10Column) = value
            End Set
        End Property

        Public Function IsRespuesta10Null() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta10Column)
        End Function

        Public Sub SetRespuesta10Null()
            Me(Me.tableDTLinIngred.Respuesta10Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable String column kept apart from Respuesta1 to Respuesta10, with the same rule
        ''' that a DBNull read throws StrongTypingException.
        ''' </summary>
        Public Property Respuesta_Extensa() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLinIngred.Respuesta_ExtensaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Respuesta_Extensa' in table 'DTLinIngred' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLinIngred.Respuesta_ExtensaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks Respuesta_Extensa for DBNull, so the value can be read without risking
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsRespuesta_ExtensaNull() As Boolean
            Return Me.IsNull(Me.tableDTLinIngred.Respuesta_ExtensaColumn)
        End Function

        Public Sub SetRespuesta_ExtensaNull()
            Me(Me.tableDTLinIngred.Respuesta_ExtensaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed DTLinIngred events, carrying the typed row and the base
    ''' DataRowAction.
    ''' </summary>
    Public Class DTLinIngredRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTLinIngredRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTLinIngredRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' Returns the row under change itself, so handlers read and edit the live line.
        ''' </summary>
        Public ReadOnly Property Row() As DTLinIngredRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction from the base event, for example Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTCabProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTCabProductosRow)
        ''' <summary>
        ''' Cached columns for DTCabProductos. Codigo and Linea together form the key. No relation
        ''' uses any of these columns.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnTrazabilidad As Global.System.Data.DataColumn
        Private columnPerfil As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates a standalone DTCabProductos table with eight columns and its composite key on
        ''' Codigo and Linea.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTCabProductos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table in a DataSet. InitVars must
        ''' follow before the column fields can be used.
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

        ''' <summary>
        ''' First half of the composite key. Codigo alone may repeat across rows as long as Linea
        ''' differs.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Column named Cod_Articulo, with an underscore, unlike DTCabIngred's CodArticulo. Code
        ''' that copies values between the two tables must map the names explicitly.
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

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrazabilidad
            End Get
        End Property

        Public ReadOnly Property PerfilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil
            End Get
        End Property

        ''' <summary>
        ''' Counts every row including those marked Deleted, like the other tables' Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access. To look up by key, use Rows.Find with both Codigo and Linea.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTCabProductosRow
            Get
                Return CType(Me.Rows(index),DTCabProductosRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised before a DTCabProductos change is committed; a handler exception cancels it.
        ''' </summary>
        Public Event DTCabProductosRowChanging As DTCabProductosRowChangeEventHandler

        Public Event DTCabProductosRowChanged As DTCabProductosRowChangeEventHandler

        Public Event DTCabProductosRowDeleting As DTCabProductosRowChangeEventHandler

        Public Event DTCabProductosRowDeleted As DTCabProductosRowChangeEventHandler

        ''' <summary>
        ''' Adds a row from NewDTCabProductosRow. It fails on a repeated Codigo and Linea pair or on
        ''' a null in either of them.
        ''' </summary>
        Public Overloads Sub AddDTCabProductosRow(ByVal row As DTCabProductosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' One-call add. For example, AddDTCabProductosRow(7, 1, 500, "x", 12, "L1", True, 2)
        ''' stores Codigo 7 and Linea 1. A later call with 7 and 2 succeeds, while one with 7 and 1
        ''' throws on the composite key.
        ''' </summary>
        Public Overloads Function AddDTCabProductosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Cod_Articulo As Decimal, ByVal Descripcion As String, ByVal Uds As Decimal, ByVal Lote As String, ByVal Trazabilidad As Boolean, ByVal Perfil As Decimal) As DTCabProductosRow
            Dim rowDTCabProductosRow As DTCabProductosRow = CType(Me.NewRow,DTCabProductosRow)
            ' Must follow InitClass's column order exactly, because ItemArray assigns by position.
            ' Here Lote is sixth and Perfil eighth.
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Cod_Articulo, Descripcion, Uds, Lote, Trazabilidad, Perfil}
            rowDTCabProductosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTCabProductosRow)
            Return rowDTCabProductosRow
        End Function

        ''' <summary>
        ''' Re-binds the eight cached column fields on the clone after the base clone creates new
        ''' column objects.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTCabProductosDataTable = CType(MyBase.Clone,DTCabProductosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base clone and copy routines produce a DTCabProductosDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTCabProductosDataTable()
        End Function

        ''' <summary>
        ''' Re-reads each column by name. A name not present leaves that field Nothing until the
        ''' schema contains it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnTrazabilidad = MyBase.Columns("Trazabilidad")
            Me.columnPerfil = MyBase.Columns("Perfil")
        End Sub

        ''' <summary>
        ''' Creates the eight columns in value-array order, then the composite primary key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnTrazabilidad = New Global.System.Data.DataColumn("Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrazabilidad)
            Me.columnPerfil = New Global.System.Data.DataColumn("Perfil", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPerfil)
            ' True makes the Codigo and Linea pair the PrimaryKey, so Rows.Find(New Object() {7D,
            ' 1D}) locates one row.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            ' Both key columns reject nulls, so every attached row carries a complete key.
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached DTCabProductosRow with all columns DBNull until set. Codigo and Linea
        ''' must be filled before the row is added.
        ''' </summary>
        Public Function NewDTCabProductosRow() As DTCabProductosRow
            Return CType(Me.NewRow,DTCabProductosRow)
        End Function

        ''' <summary>
        ''' Every DTCabProductos row is built here, which keeps the typed casts in Item and the
        ''' event overrides valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTCabProductosRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class to hold DTCabProductosRow elements in typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTCabProductosRow)
        End Function

        ''' <summary>
        ''' Base RowChanged fires first, then DTCabProductosRowChanged.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTCabProductosRowChanged(Me, New DTCabProductosRowChangeEvent(CType(e.Row,DTCabProductosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Base RowChanging fires first, then the typed event. An exception from a handler stops
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTCabProductosRowChanging(Me, New DTCabProductosRowChangeEvent(CType(e.Row,DTCabProductosRow), e.Action))
        End Sub

        ''' <summary>
        ''' After deletion, the row's current values cannot be read; use the Original version inside
        ''' handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTCabProductosRowDeleted(Me, New DTCabProductosRowChangeEvent(CType(e.Row,DTCabProductosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Last point at which the row's values can be read normally before it is marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTCabProductosRowDeleting(Me, New DTCabProductosRowChangeEvent(CType(e.Row,DTCabProductosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted, so no pending delete remains to
        ''' accept or save.
        ''' </summary>
        Public Sub RemoveDTCabProductosRow(ByVal row As DTCabProductosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTCabProductosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cast once, used by every accessor to find its cached column.
        ''' </summary>
        Private tableDTCabProductos As DTCabProductosDataTable

        ''' <summary>
        ''' Created only through NewRowFromBuilder, so the cast to DTCabProductosDataTable always
        ''' succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTCabProductos = CType(Me.Table,DTCabProductosDataTable)
        End Sub

        ''' <summary>
        ''' Key column; it never reads as DBNull on an attached row. On a detached new row it throws
        ''' StrongTypingException until it is set.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCabProductos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTCabProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabProductos.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTCabProductos.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDTCabProductos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Second key column. Changing it on an attached row to a Linea already used with the same
        ''' Codigo fails the unique check.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCabProductos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DTCabProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabProductos.LineaColumn) = value
            End Set
        End Property

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDTCabProductos.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDTCabProductos.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal column. Reading it before it is set throws, so test IsCod_ArticuloNull
        ''' first.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCabProductos.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'DTCabProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabProductos.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTCabProductos.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableDTCabProductos.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable String; a DBNull value throws here rather than returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCabProductos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTCabProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabProductos.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTCabProductos.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTCabProductos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal, with the same null-check rule as the other value columns.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCabProductos.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DTCabProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabProductos.UdsColumn) = value
            End Set
        End Property

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableDTCabProductos.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableDTCabProductos.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A single Lote string per row, stored directly on the row and not drawn from DTLinIngred.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCabProductos.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'DTCabProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabProductos.LoteColumn) = value
            End Set
        End Property

        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableDTCabProductos.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableDTCabProductos.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null Trazabilidad throws instead of reading as False, so use IsTrazabilidadNull to
        ''' detect "not set".
        ''' </summary>
        Public Property Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTCabProductos.TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trazabilidad' in table 'DTCabProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabProductos.TrazabilidadColumn) = value
            End Set
        End Property

        Public Function IsTrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableDTCabProductos.TrazabilidadColumn)
        End Function

        Public Sub SetTrazabilidadNull()
            Me(Me.tableDTCabProductos.TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal column. Reading it before a value is assigned throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Perfil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCabProductos.PerfilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil' in table 'DTCabProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCabProductos.PerfilColumn) = value
            End Set
        End Property

        Public Function IsPerfilNull() As Boolean
            Return Me.IsNull(Me.tableDTCabProductos.PerfilColumn)
        End Function

        ''' <summary>
        ''' Allowed on any row, since Perfil accepts nulls. Afterwards IsPerfilNull returns True and
        ''' the Perfil getter throws.
        ''' </summary>
        Public Sub SetPerfilNull()
            Me(Me.tableDTCabProductos.PerfilColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed DTCabProductos events, carrying the typed row and the base action.
    ''' </summary>
    Public Class DTCabProductosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTCabProductosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTCabProductosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The live row being changed, not a copy.
        ''' </summary>
        Public ReadOnly Property Row() As DTCabProductosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction reported by the base event for this change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
