Option Strict Off
Option Explicit On

' Typed DataSet DsLotesSeleccion (working tables of the lot screens: articles to copy a lot into, initial
' lots by article and warehouse, lots to pick from), which FormsBackOffice's FormLotesCopiarEnArticulos, InitialBatchesForm
' and LotSelectionForm bind and no file holds, written in the designer's shape from the columns they bind.

Partial Public Class DsLotesSeleccion
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed references to the four tables, so the typed properties below return them
    ''' directly instead of looking them up by name; InitClass fills them for a new set and InitVars
    ''' rebinds them by table name after a clone.
    ''' </summary>
    Private tableDTArticulos As DTArticulosDataTable
    Private tableDTLotesInicialesCab As DTLotesInicialesCabDataTable
    Private tableDTLotesInicialesLin As DTLotesInicialesLinDataTable
    Private tableDTLotesSeleccion As DTLotesSeleccionDataTable
    ''' <summary>
    ''' Cached reference to the header-to-line relation, kept beside the table fields and rebound by
    ''' name in InitVars so it always belongs to this instance's Relations collection.
    ''' </summary>
    Private relationDTLotesInicialesCab_DTLotesInicialesLin As Global.System.Data.DataRelation

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so the set is in initialization mode while the
    ''' tables, constraints and relation are added. Every new instance therefore starts with all
    ''' four tables present and empty, ready to be filled by the forms that bind them.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than MyBase.Tables("DTArticulos"), so it is only correct
    ''' while InitVars has kept the field in step with the Tables collection. Browsable(false) hides
    ''' it from the property grid, and Content tells designer serialization to write the table's
    ''' contents rather than a reference to it.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTArticulos() As DTArticulosDataTable
        Get
            Return Me.tableDTArticulos
        End Get
    End Property

    ''' <summary>
    ''' Header table of the initial-lot pair; it is the parent side of the relation built in
    ''' InitClass, keyed on its Codigo column.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLotesInicialesCab() As DTLotesInicialesCabDataTable
        Get
            Return Me.tableDTLotesInicialesCab
        End Get
    End Property

    ''' <summary>
    ''' Line table of the initial-lot pair; it is the child side of the relation, and its rows are
    ''' found from a header row through the shared Codigo value.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLotesInicialesLin() As DTLotesInicialesLinDataTable
        Get
            Return Me.tableDTLotesInicialesLin
        End Get
    End Property

    ''' <summary>
    ''' The one table with no key and no relation, so it can hold any number of rows with repeated
    ''' or missing values in every column.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLotesSeleccion() As DTLotesSeleccionDataTable
        Get
            Return Me.tableDTLotesSeleccion
        End Get
    End Property

    ''' <summary>
    ''' The base Clone yields a fresh DsLotesSeleccion whose tables are rebuilt from this set's
    ''' schema but not its data. InitVars then re-reads the table and relation fields from the
    ''' clone's own collections; without it the typed properties could hand back tables that are not
    ''' the ones in the clone's Tables collection.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsLotesSeleccion = CType(MyBase.Clone,DsLotesSeleccion)
        cln.InitVars
        ' Copied by hand so the clone writes its schema to XML in the same way as this set.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shortcut used by Clone that always rebinds the column fields of each table as well.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Rebinds each cached table field by name and, when initTable is True, asks that table to
    ''' rebind its own column fields. With False only the set-level fields change, so the column
    ''' fields inside each table keep whatever they held before.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The name lookup yields Nothing when no table of that name exists, and the CType then
        ' gives Nothing, which is why every InitVars call below is guarded.
        Me.tableDTArticulos = CType(MyBase.Tables("DTArticulos"),DTArticulosDataTable)
        If (initTable = true) Then
            ' Skips the column rebinding for a table the set does not contain, leaving the field
            ' Nothing instead of failing here; a later use of the matching typed property would
            ' then hand out Nothing.
            If (Not (Me.tableDTArticulos) Is Nothing) Then
                Me.tableDTArticulos.InitVars
            End If
        End If
        Me.tableDTLotesInicialesCab = CType(MyBase.Tables("DTLotesInicialesCab"),DTLotesInicialesCabDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLotesInicialesCab) Is Nothing) Then
                Me.tableDTLotesInicialesCab.InitVars
            End If
        End If
        Me.tableDTLotesInicialesLin = CType(MyBase.Tables("DTLotesInicialesLin"),DTLotesInicialesLinDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLotesInicialesLin) Is Nothing) Then
                Me.tableDTLotesInicialesLin.InitVars
            End If
        End If
        Me.tableDTLotesSeleccion = CType(MyBase.Tables("DTLotesSeleccion"),DTLotesSeleccionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTLotesSeleccion) Is Nothing) Then
                Me.tableDTLotesSeleccion.InitVars
            End If
        End If
        ' Looked up by the same name InitClass gives the relation; if the set holds no relation of
        ' that name the field becomes Nothing.
        Me.relationDTLotesInicialesCab_DTLotesInicialesLin = Me.Relations("DTLotesInicialesCab_DTLotesInicialesLin")
    End Sub

    ''' <summary>
    ''' Builds the whole schema once per new instance: set-level settings first, then the four
    ''' tables, then the relation. The order matters because the relation takes its columns from the
    ''' header and line tables, so both must already be in MyBase.Tables when it is added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsLotesSeleccion"
        Me.Prefix = ""
        ' XML namespace written with the set when it is serialized, and matched when schema or
        ' data is read back.
        Me.Namespace = "http://tempuri.org/DsLotesSeleccion.xsd"
        ' With constraints enforced, each Rows.Add checks the unique keys at once, so a duplicate
        ' Codigo in the articles or header table, or a duplicate Codigo and Almacen pair in the
        ' line table, is rejected when the row is added rather than later.
        Me.EnforceConstraints = true
        ' IncludeSchema makes binary or XML serialization of the set carry the full schema along
        ' with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table's constructor has already created its own columns and key, so adding it here
        ' is all the set has to do.
        Me.tableDTArticulos = New DTArticulosDataTable()
        MyBase.Tables.Add(Me.tableDTArticulos)
        Me.tableDTLotesInicialesCab = New DTLotesInicialesCabDataTable()
        MyBase.Tables.Add(Me.tableDTLotesInicialesCab)
        Me.tableDTLotesInicialesLin = New DTLotesInicialesLinDataTable()
        MyBase.Tables.Add(Me.tableDTLotesInicialesLin)
        Me.tableDTLotesSeleccion = New DTLotesSeleccionDataTable()
        MyBase.Tables.Add(Me.tableDTLotesSeleccion)
        ' The final False means no foreign-key constraint is created: a line row may carry a
        ' Codigo with no header row, and removing a header row leaves its lines in place. The
        ' relation only links rows for navigation; a header with Codigo 5 returns every line row
        ' whose Codigo is 5, one per Almacen, from GetChildRows.
        Me.relationDTLotesInicialesCab_DTLotesInicialesLin = New Global.System.Data.DataRelation("DTLotesInicialesCab_DTLotesInicialesLin", New Global.System.Data.DataColumn() {Me.tableDTLotesInicialesCab.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableDTLotesInicialesLin.CodigoColumn}, false)
        Me.Relations.Add(Me.relationDTLotesInicialesCab_DTLotesInicialesLin)
    End Sub

    ''' <summary>
    ''' Handler signature for the four row events of the articles table; the event argument carries
    ''' the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub DTArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As DTArticulosRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the header table's row events, matching
    ''' DTLotesInicialesCabRowChangeEvent.
    ''' </summary>
    Public Delegate Sub DTLotesInicialesCabRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLotesInicialesCabRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the line table's row events, matching
    ''' DTLotesInicialesLinRowChangeEvent.
    ''' </summary>
    Public Delegate Sub DTLotesInicialesLinRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLotesInicialesLinRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the selection table's row events, matching
    ''' DTLotesSeleccionRowChangeEvent.
    ''' </summary>
    Public Delegate Sub DTLotesSeleccionRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLotesSeleccionRowChangeEvent)

    Partial Public Class DTArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTArticulosRow)
        ''' <summary>
        ''' Column references filled by InitClass and rebound by name in InitVars; the typed row
        ''' reads and writes through them instead of looking columns up by name on every access.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before the columns are built so the table is already named when
        ''' the set adds it; InitClass then runs inside BeginInit and EndInit like the set's
        ''' constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTArticulos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only the table-level settings of an existing table, not its columns or rows. Case
        ''' sensitivity, locale and namespace are taken over only where they differ from the owning
        ''' set's, so values the table merely inherits stay inherited; table.DataSet must not be
        ''' Nothing, or the comparisons fail.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' Prefix and MinimumCapacity are copied unconditionally because there is no set-level
            ' value for them to inherit.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Exposed so callers and the set's InitClass can reach the column object itself, for
        ''' example to build a relation or a filter.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count, hidden from the property grid; it includes rows marked Deleted
        ''' but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes the Rows collection and casts to the typed row; an index outside 0 to Count - 1
        ''' fails in Rows, not here.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTArticulosRow
            Get
                Return CType(Me.Rows(index),DTArticulosRow)
            End Get
        End Property

        ''' <summary>
        ''' These four events fire from the overrides of OnRowChanging, OnRowChanged, OnRowDeleting
        ''' and OnRowDeleted further down, after the base handler has run.
        ''' </summary>
        Public Event DTArticulosRowChanging As DTArticulosRowChangeEventHandler

        Public Event DTArticulosRowChanged As DTArticulosRowChangeEventHandler

        Public Event DTArticulosRowDeleting As DTArticulosRowChangeEventHandler

        Public Event DTArticulosRowDeleted As DTArticulosRowChangeEventHandler

        ''' <summary>
        ''' Adds a row already made with NewDTArticulosRow; the unique key and the non-null Codigo
        ''' are checked at this point, so a row whose Codigo was never set or repeats an existing
        ''' one is refused.
        ''' </summary>
        Public Overloads Sub AddDTArticulosRow(ByVal row As DTArticulosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The array is applied by position, so its order must match the column order in InitClass,
        ''' Codigo first and Descripcion second. Adding Codigo 7 twice makes the second call fail on
        ''' the unique key, and the new row is not added.
        ''' </summary>
        Public Overloads Function AddDTArticulosRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As DTArticulosRow
            Dim rowDTArticulosRow As DTArticulosRow = CType(Me.NewRow,DTArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowDTArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTArticulosRow)
            Return rowDTArticulosRow
        End Function

        ''' <summary>
        ''' The base clone copies schema, not data, into a new instance from CreateInstance;
        ''' InitVars then points the column fields at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTArticulosDataTable = CType(MyBase.Clone,DTArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base class a typed instance to fill when it clones or copies the table, so the
        ''' copy is a DTArticulosDataTable rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTArticulosDataTable()
        End Function

        ''' <summary>
        ''' Looks the columns up by name, so a column missing from the collection leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Builds the two columns, then the key; the key is added after both columns are in the
        ''' collection because it refers to one of them.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' The True flag makes this unique constraint the table's primary key, which also lets
            ' Rows.Find locate an article by its Codigo value.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' Codigo must hold a value in every row, so a new row must have Codigo set before it
            ' is added.
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Creates a detached row with this table's schema; it only counts in the table after
        ''' AddDTArticulosRow or Rows.Add.
        ''' </summary>
        Public Function NewDTArticulosRow() As DTArticulosRow
            Return CType(Me.NewRow,DTArticulosRow)
        End Function

        ''' <summary>
        ''' Called by the base NewRow, so every row this table creates is a DTArticulosRow, which
        ''' the casts in Item and the events rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTArticulosRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to create for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTArticulosRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so listeners to the plain RowChanged event see the change
        ''' before listeners to the typed event; the typed event wraps the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTArticulosRowChanged(Me, New DTArticulosRowChangeEvent(CType(e.Row,DTArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before a change is committed; as above, the plain event runs before the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTArticulosRowChanging(Me, New DTArticulosRowChangeEvent(CType(e.Row,DTArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after a row has been deleted, with the typed row cast from the event arguments.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTArticulosRowDeleted(Me, New DTArticulosRowChangeEvent(CType(e.Row,DTArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before a row is deleted, giving handlers the row while its values can still be
        ''' read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTArticulosRowDeleting(Me, New DTArticulosRowChangeEvent(CType(e.Row,DTArticulosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of just marking it Deleted,
        ''' so no pending change is left; the deleting and deleted events still fire.
        ''' </summary>
        Public Sub RemoveDTArticulosRow(ByVal row As DTArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTArticulosRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached when the row is built so each property can reach its column
        ''' without casting Table again.
        ''' </summary>
        Private tableDTArticulos As DTArticulosDataTable

        ''' <summary>
        ''' Friend because rows come only from the table's NewRowFromBuilder; the cast works because
        ''' that table is always a DTArticulosDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTArticulos = CType(Me.Table,DTArticulosDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException; callers that may meet an empty cell check IsCodigoNull first.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTArticulos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTArticulos.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lets callers test for an empty cell without going through the throwing getter.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTArticulos.CodigoColumn)
        End Function

        ''' <summary>
        ''' Codigo does not allow nulls, so this is rejected for a row that is in the table.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableDTArticulos.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Descripcion allows nulls, so unlike Codigo it can be empty on a row already in the
        ''' table; the getter then throws StrongTypingException instead of returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTArticulos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTArticulos.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when no description has been set, including on a row added with only a Codigo.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTArticulos.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull rather than Nothing or an empty string, so IsDescripcionNull returns True
        ''' afterwards.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableDTArticulos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the articles table, holding the typed row and the action reported by the
    ''' underlying row event.
    ''' </summary>
    Public Class DTArticulosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTArticulosRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values as given; nothing is copied, so Row is the live row in the table.
        ''' </summary>
        Public Sub New(ByVal row As DTArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTArticulosRow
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

    Partial Public Class DTLotesInicialesCabDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLotesInicialesCabRow)
        ''' <summary>
        ''' Same Codigo and Descripcion pair as the articles table plus a Stock column; Codigo is
        ''' also the parent key of the relation to the line table.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnStock As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the header table's columns and key between BeginInit and EndInit, in the same
        ''' order as the articles table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTLotesInicialesCab"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the header table's settings, not its columns, from another table in a set,
        ''' keeping values it inherits from that set unset.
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
        ''' This column object is the one InitClass of the set passes as the parent side of the
        ''' relation, so replacing it would break that link.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Decimal column that may be left empty; its typed getter throws when it is.
        ''' </summary>
        Public ReadOnly Property StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows, cast to the header row type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLotesInicialesCabRow
            Get
                Return CType(Me.Rows(index),DTLotesInicialesCabRow)
            End Get
        End Property

        ''' <summary>
        ''' The header table's four events, raised by the overrides below after the base handler.
        ''' </summary>
        Public Event DTLotesInicialesCabRowChanging As DTLotesInicialesCabRowChangeEventHandler

        Public Event DTLotesInicialesCabRowChanged As DTLotesInicialesCabRowChangeEventHandler

        Public Event DTLotesInicialesCabRowDeleting As DTLotesInicialesCabRowChangeEventHandler

        Public Event DTLotesInicialesCabRowDeleted As DTLotesInicialesCabRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared header row; a repeated or missing Codigo is refused by the key at this
        ''' point.
        ''' </summary>
        Public Overloads Sub AddDTLotesInicialesCabRow(ByVal row As DTLotesInicialesCabRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are applied by position: Codigo, Descripcion, Stock. Adding Codigo 5 with Stock
        ''' 12 and then Codigo 5 again fails on the second call, because Codigo alone is unique in
        ''' this table.
        ''' </summary>
        Public Overloads Function AddDTLotesInicialesCabRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Stock As Decimal) As DTLotesInicialesCabRow
            Dim rowDTLotesInicialesCabRow As DTLotesInicialesCabRow = CType(Me.NewRow,DTLotesInicialesCabRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Stock}
            rowDTLotesInicialesCabRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTLotesInicialesCabRow)
            Return rowDTLotesInicialesCabRow
        End Function

        ''' <summary>
        ''' Clones the schema only and rebinds the three column fields to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLotesInicialesCabDataTable = CType(MyBase.Clone,DTLotesInicialesCabDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance used by the base class when cloning or copying the table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLotesInicialesCabDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the three column fields by name; a missing name leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnStock = MyBase.Columns("Stock")
        End Sub

        ''' <summary>
        ''' Creates Codigo, Descripcion and Stock in that order, which is also the order
        ''' AddDTLotesInicialesCabRow expects, then adds the key.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnStock = New Global.System.Data.DataColumn("Stock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock)
            ' The primary key on Codigo gives each header row a single Codigo, so the relation
            ' finds at most one parent row for a line.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Detached header row; it is not in the table until added.
        ''' </summary>
        Public Function NewDTLotesInicialesCabRow() As DTLotesInicialesCabRow
            Return CType(Me.NewRow,DTLotesInicialesCabRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a DTLotesInicialesCabRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLotesInicialesCabRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLotesInicialesCabRow)
        End Function

        ''' <summary>
        ''' Base handler first, then the typed event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLotesInicialesCabRowChanged(Me, New DTLotesInicialesCabRowChangeEvent(CType(e.Row,DTLotesInicialesCabRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowChanging for header rows.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLotesInicialesCabRowChanging(Me, New DTLotesInicialesCabRowChangeEvent(CType(e.Row,DTLotesInicialesCabRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowDeleted for header rows.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLotesInicialesCabRowDeleted(Me, New DTLotesInicialesCabRowChangeEvent(CType(e.Row,DTLotesInicialesCabRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowDeleting for header rows.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLotesInicialesCabRowDeleting(Me, New DTLotesInicialesCabRowChangeEvent(CType(e.Row,DTLotesInicialesCabRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the header row outright; with no foreign-key constraint its line rows stay in
        ''' the line table.
        ''' </summary>
        Public Sub RemoveDTLotesInicialesCabRow(ByVal row As DTLotesInicialesCabRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLotesInicialesCabRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning header table, cached for column access by the properties below.
        ''' </summary>
        Private tableDTLotesInicialesCab As DTLotesInicialesCabDataTable

        ''' <summary>
        ''' The cast holds because this row is only built by DTLotesInicialesCabDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLotesInicialesCab = CType(Me.Table,DTLotesInicialesCabDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when the cell is DBNull, which the non-null rule prevents
        ''' once the row is in the table.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesInicialesCab.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTLotesInicialesCab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesInicialesCab.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Mainly useful on a detached row whose Codigo has not been set yet.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesInicialesCab.CodigoColumn)
        End Function

        ''' <summary>
        ''' Rejected on a row in the table, since Codigo is both non-null and the primary key.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableDTLotesInicialesCab.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable text; check IsDescripcionNull before reading it on rows that may lack one.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesInicialesCab.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTLotesInicialesCab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesInicialesCab.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesInicialesCab.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTLotesInicialesCab.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal; an empty Stock cell makes this getter throw StrongTypingException
        ''' rather than return 0.
        ''' </summary>
        Public Property Stock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesInicialesCab.StockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock' in table 'DTLotesInicialesCab' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesInicialesCab.StockColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tells an empty Stock apart from a stored 0, which the getter alone cannot do.
        ''' </summary>
        Public Function IsStockNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesInicialesCab.StockColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, so afterwards the getter throws until a value is set again.
        ''' </summary>
        Public Sub SetStockNull()
            Me(Me.tableDTLotesInicialesCab.StockColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the header table, holding the typed row and its action.
    ''' </summary>
    Public Class DTLotesInicialesCabRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTLotesInicialesCabRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Keeps the row and action exactly as passed in from the table's overrides.
        ''' </summary>
        Public Sub New(ByVal row As DTLotesInicialesCabRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTLotesInicialesCabRow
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

    Partial Public Class DTLotesInicialesLinDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLotesInicialesLinRow)
        ''' <summary>
        ''' Codigo and Almacen together identify a line; Codigo also ties the line to its header
        ''' through the relation.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnStock As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the line table's four columns and composite key inside BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTLotesInicialesLin"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the line table's settings, not its columns, keeping inherited values unset.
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
        ''' Child side of the relation in the set's InitClass, so this column must stay the one the
        ''' relation was built with.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' Second part of the composite key, read together with CodigoColumn.
        ''' </summary>
        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        ''' <summary>
        ''' Nullable text column of each line.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Nullable Decimal for each line.
        ''' </summary>
        Public ReadOnly Property StockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows, cast to the line row type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLotesInicialesLinRow
            Get
                Return CType(Me.Rows(index),DTLotesInicialesLinRow)
            End Get
        End Property

        ''' <summary>
        ''' The line table's four events, raised after the base handlers below.
        ''' </summary>
        Public Event DTLotesInicialesLinRowChanging As DTLotesInicialesLinRowChangeEventHandler

        Public Event DTLotesInicialesLinRowChanged As DTLotesInicialesLinRowChangeEventHandler

        Public Event DTLotesInicialesLinRowDeleting As DTLotesInicialesLinRowChangeEventHandler

        Public Event DTLotesInicialesLinRowDeleted As DTLotesInicialesLinRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared line row; the key checks Codigo and Almacen together.
        ''' </summary>
        Public Overloads Sub AddDTLotesInicialesLinRow(ByVal row As DTLotesInicialesLinRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional values: Codigo, Almacen, Descripcion, Stock. Rows (5, 1) and (5, 2) are both
        ''' accepted because the pairs differ, while a second (5, 1) fails on the composite key;
        ''' Codigo 5 need not exist in the header table.
        ''' </summary>
        Public Overloads Function AddDTLotesInicialesLinRow(ByVal Codigo As Decimal, ByVal Almacen As Decimal, ByVal Descripcion As String, ByVal Stock As Decimal) As DTLotesInicialesLinRow
            Dim rowDTLotesInicialesLinRow As DTLotesInicialesLinRow = CType(Me.NewRow,DTLotesInicialesLinRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Almacen, Descripcion, Stock}
            rowDTLotesInicialesLinRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTLotesInicialesLinRow)
            Return rowDTLotesInicialesLinRow
        End Function

        ''' <summary>
        ''' Schema-only clone with the four column fields rebound to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLotesInicialesLinDataTable = CType(MyBase.Clone,DTLotesInicialesLinDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance used when the base class clones or copies the table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLotesInicialesLinDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all four column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnStock = MyBase.Columns("Stock")
        End Sub

        ''' <summary>
        ''' Column order here defines the positional order of AddDTLotesInicialesLinRow's value
        ''' array.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnStock = New Global.System.Data.DataColumn("Stock", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock)
            ' The key spans both columns, so neither Codigo nor Almacen is unique on its own, and
            ' Rows.Find needs both values in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnAlmacen}, true))
            Me.columnCodigo.AllowDBNull = false
            ' Both key columns must be set before a line row can be added.
            Me.columnAlmacen.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Detached line row to fill before adding.
        ''' </summary>
        Public Function NewDTLotesInicialesLinRow() As DTLotesInicialesLinRow
            Return CType(Me.NewRow,DTLotesInicialesLinRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a DTLotesInicialesLinRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLotesInicialesLinRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLotesInicialesLinRow)
        End Function

        ''' <summary>
        ''' Base handler first, then the typed RowChanged event for lines.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLotesInicialesLinRowChanged(Me, New DTLotesInicialesLinRowChangeEvent(CType(e.Row,DTLotesInicialesLinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowChanging for lines.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLotesInicialesLinRowChanging(Me, New DTLotesInicialesLinRowChangeEvent(CType(e.Row,DTLotesInicialesLinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowDeleted for lines.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLotesInicialesLinRowDeleted(Me, New DTLotesInicialesLinRowChangeEvent(CType(e.Row,DTLotesInicialesLinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowDeleting for lines.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLotesInicialesLinRowDeleting(Me, New DTLotesInicialesLinRowChangeEvent(CType(e.Row,DTLotesInicialesLinRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the line outright; the header row, if any, is left untouched.
        ''' </summary>
        Public Sub RemoveDTLotesInicialesLinRow(ByVal row As DTLotesInicialesLinRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLotesInicialesLinRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning line table, cached for column access.
        ''' </summary>
        Private tableDTLotesInicialesLin As DTLotesInicialesLinDataTable

        ''' <summary>
        ''' The cast holds because only DTLotesInicialesLinDataTable builds this row.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLotesInicialesLin = CType(Me.Table,DTLotesInicialesLinDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException on DBNull; non-null once the row is in the table.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesInicialesLin.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTLotesInicialesLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesInicialesLin.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Mainly meaningful before the row is added.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesInicialesLin.CodigoColumn)
        End Function

        ''' <summary>
        ''' Rejected once the row is in the table, since Codigo is part of the key and non-null.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableDTLotesInicialesLin.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same pattern as Codigo: part of the key, so the cell is always set on rows in the table.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesInicialesLin.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'DTLotesInicialesLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesInicialesLin.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Mainly meaningful on a detached row.
        ''' </summary>
        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesInicialesLin.AlmacenColumn)
        End Function

        ''' <summary>
        ''' Rejected once the row is in the table, because Almacen does not allow nulls.
        ''' </summary>
        Public Sub SetAlmacenNull()
            Me(Me.tableDTLotesInicialesLin.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable text; the getter throws when empty.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesInicialesLin.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTLotesInicialesLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesInicialesLin.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Check before reading Descripcion on lines that may lack one.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesInicialesLin.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Leaves the cell as DBNull.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableDTLotesInicialesLin.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal; an empty cell throws rather than reading as 0.
        ''' </summary>
        Public Property Stock() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesInicialesLin.StockColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock' in table 'DTLotesInicialesLin' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesInicialesLin.StockColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Distinguishes an empty Stock from a stored 0.
        ''' </summary>
        Public Function IsStockNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesInicialesLin.StockColumn)
        End Function

        ''' <summary>
        ''' Leaves the cell as DBNull until a value is set again.
        ''' </summary>
        Public Sub SetStockNull()
            Me(Me.tableDTLotesInicialesLin.StockColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the line table, holding the typed row and its action.
    ''' </summary>
    Public Class DTLotesInicialesLinRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTLotesInicialesLinRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed from the overrides.
        ''' </summary>
        Public Sub New(ByVal row As DTLotesInicialesLinRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTLotesInicialesLinRow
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

    Partial Public Class DTLotesSeleccionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLotesSeleccionRow)
        ''' <summary>
        ''' Six columns with no key and no non-null rule, so every cell can be empty and repeated
        ''' rows are allowed.
        ''' </summary>
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnFecha_Caducidad As Global.System.Data.DataColumn
        Private columnCaducidad As Global.System.Data.DataColumn
        Private columnFecha_Envasado As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the selection table's columns inside BeginInit and EndInit; unlike the other
        ''' tables, no constraint is added.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTLotesSeleccion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the selection table's settings, not its columns, keeping inherited values unset.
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
        ''' Decimal column for the article.
        ''' </summary>
        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' String column for the lot.
        ''' </summary>
        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        ''' <summary>
        ''' Date column, separate from the Boolean Caducidad column.
        ''' </summary>
        Public ReadOnly Property Fecha_CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Caducidad
            End Get
        End Property

        ''' <summary>
        ''' Boolean column; it is independent of Fecha_Caducidad, so either may be set without the
        ''' other.
        ''' </summary>
        Public ReadOnly Property CaducidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaducidad
            End Get
        End Property

        ''' <summary>
        ''' Second Date column of the row.
        ''' </summary>
        Public ReadOnly Property Fecha_EnvasadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Envasado
            End Get
        End Property

        ''' <summary>
        ''' Decimal column for the units.
        ''' </summary>
        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer over Rows, cast to the selection row type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLotesSeleccionRow
            Get
                Return CType(Me.Rows(index),DTLotesSeleccionRow)
            End Get
        End Property

        ''' <summary>
        ''' The selection table's four events, raised after the base handlers below.
        ''' </summary>
        Public Event DTLotesSeleccionRowChanging As DTLotesSeleccionRowChangeEventHandler

        Public Event DTLotesSeleccionRowChanged As DTLotesSeleccionRowChangeEventHandler

        Public Event DTLotesSeleccionRowDeleting As DTLotesSeleccionRowChangeEventHandler

        Public Event DTLotesSeleccionRowDeleted As DTLotesSeleccionRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row; with no key, nothing is checked, so duplicates go in.
        ''' </summary>
        Public Overloads Sub AddDTLotesSeleccionRow(ByVal row As DTLotesSeleccionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are applied in the column order of InitClass: Articulo, Lote, Fecha_Caducidad,
        ''' Caducidad, Fecha_Envasado, Uds. Since every parameter is a value type, a row added this
        ''' way has no empty cell, even though the table allows them.
        ''' </summary>
        Public Overloads Function AddDTLotesSeleccionRow(ByVal Articulo As Decimal, ByVal Lote As String, ByVal Fecha_Caducidad As Date, ByVal Caducidad As Boolean, ByVal Fecha_Envasado As Date, ByVal Uds As Decimal) As DTLotesSeleccionRow
            Dim rowDTLotesSeleccionRow As DTLotesSeleccionRow = CType(Me.NewRow,DTLotesSeleccionRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Lote, Fecha_Caducidad, Caducidad, Fecha_Envasado, Uds}
            rowDTLotesSeleccionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTLotesSeleccionRow)
            Return rowDTLotesSeleccionRow
        End Function

        ''' <summary>
        ''' Schema-only clone with all six column fields rebound.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLotesSeleccionDataTable = CType(MyBase.Clone,DTLotesSeleccionDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Typed instance used when the base class clones or copies the table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLotesSeleccionDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the six column fields by name; a missing name leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnFecha_Caducidad = MyBase.Columns("Fecha_Caducidad")
            Me.columnCaducidad = MyBase.Columns("Caducidad")
            Me.columnFecha_Envasado = MyBase.Columns("Fecha_Envasado")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        ''' <summary>
        ''' Only columns are created, so no primary key exists and Rows.Find cannot be used on this
        ''' table.
        ''' </summary>
        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            ' Both date columns are typed as Date, so a value that is not a date is rejected when
            ' it is stored.
            Me.columnFecha_Caducidad = New Global.System.Data.DataColumn("Fecha_Caducidad", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Caducidad)
            ' Boolean column; a row left without a value holds DBNull here, not False.
            Me.columnCaducidad = New Global.System.Data.DataColumn("Caducidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaducidad)
            Me.columnFecha_Envasado = New Global.System.Data.DataColumn("Fecha_Envasado", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Envasado)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
        End Sub

        ''' <summary>
        ''' Detached selection row to fill before adding.
        ''' </summary>
        Public Function NewDTLotesSeleccionRow() As DTLotesSeleccionRow
            Return CType(Me.NewRow,DTLotesSeleccionRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a DTLotesSeleccionRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLotesSeleccionRow(builder)
        End Function

        ''' <summary>
        ''' Row type reported to the base class.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLotesSeleccionRow)
        End Function

        ''' <summary>
        ''' Base handler first, then the typed RowChanged event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLotesSeleccionRowChanged(Me, New DTLotesSeleccionRowChangeEvent(CType(e.Row,DTLotesSeleccionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowChanging.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLotesSeleccionRowChanging(Me, New DTLotesSeleccionRowChangeEvent(CType(e.Row,DTLotesSeleccionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowDeleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLotesSeleccionRowDeleted(Me, New DTLotesSeleccionRowChangeEvent(CType(e.Row,DTLotesSeleccionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Typed counterpart of RowDeleting.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLotesSeleccionRowDeleting(Me, New DTLotesSeleccionRowChangeEvent(CType(e.Row,DTLotesSeleccionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveDTLotesSeleccionRow(ByVal row As DTLotesSeleccionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLotesSeleccionRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning selection table, cached for column access.
        ''' </summary>
        Private tableDTLotesSeleccion As DTLotesSeleccionDataTable

        ''' <summary>
        ''' The cast holds because only DTLotesSeleccionDataTable builds this row.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLotesSeleccion = CType(Me.Table,DTLotesSeleccionDataTable)
        End Sub

        ''' <summary>
        ''' Every column here may be empty, so each getter can throw StrongTypingException; check
        ''' the matching Is...Null first.
        ''' </summary>
        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesSeleccion.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DTLotesSeleccion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesSeleccion.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True for a row made with NewDTLotesSeleccionRow whose Articulo was never set.
        ''' </summary>
        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesSeleccion.ArticuloColumn)
        End Function

        ''' <summary>
        ''' Allowed at any time here, since no column of this table forbids nulls.
        ''' </summary>
        Public Sub SetArticuloNull()
            Me(Me.tableDTLotesSeleccion.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable String; an empty cell throws instead of returning Nothing.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesSeleccion.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'DTLotesSeleccion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesSeleccion.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Check before reading Lote on rows that may lack one.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesSeleccion.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableDTLotesSeleccion.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Date; an empty cell throws rather than yielding a default date.
        ''' </summary>
        Public Property Fecha_Caducidad() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesSeleccion.Fecha_CaducidadColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Caducidad' in table 'DTLotesSeleccion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesSeleccion.Fecha_CaducidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Distinguishes an unset expiry date from any real date.
        ''' </summary>
        Public Function IsFecha_CaducidadNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesSeleccion.Fecha_CaducidadColumn)
        End Function

        Public Sub SetFecha_CaducidadNull()
            Me(Me.tableDTLotesSeleccion.Fecha_CaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' An empty cell throws instead of reading as False, so IsCaducidadNull tells the two
        ''' apart.
        ''' </summary>
        Public Property Caducidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesSeleccion.CaducidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caducidad' in table 'DTLotesSeleccion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesSeleccion.CaducidadColumn) = value
            End Set
        End Property

        Public Function IsCaducidadNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesSeleccion.CaducidadColumn)
        End Function

        Public Sub SetCaducidadNull()
            Me(Me.tableDTLotesSeleccion.CaducidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Date, handled like Fecha_Caducidad.
        ''' </summary>
        Public Property Fecha_Envasado() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesSeleccion.Fecha_EnvasadoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Envasado' in table 'DTLotesSeleccion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesSeleccion.Fecha_EnvasadoColumn) = value
            End Set
        End Property

        Public Function IsFecha_EnvasadoNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesSeleccion.Fecha_EnvasadoColumn)
        End Function

        Public Sub SetFecha_EnvasadoNull()
            Me(Me.tableDTLotesSeleccion.Fecha_EnvasadoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nullable Decimal; an empty cell throws rather than reading as 0.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLotesSeleccion.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DTLotesSeleccion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLotesSeleccion.UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Distinguishes an empty Uds from a stored 0.
        ''' </summary>
        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableDTLotesSeleccion.UdsColumn)
        End Function

        ''' <summary>
        ''' Leaves Uds as DBNull until set again.
        ''' </summary>
        Public Sub SetUdsNull()
            Me(Me.tableDTLotesSeleccion.UdsColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the selection table, holding the typed row and its action.
    ''' </summary>
    Public Class DTLotesSeleccionRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTLotesSeleccionRow
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action as passed from the table's overrides.
        ''' </summary>
        Public Sub New(ByVal row As DTLotesSeleccionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTLotesSeleccionRow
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
