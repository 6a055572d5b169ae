Option Strict Off
Option Explicit On

' Typed DataSet DsGenericoCheckedListbox, written in the designer's own shape;
' its tables and columns are those the POS's CheckedListboxGridControl and ShippingOptionsForm bind and read.
' Seleccionado is a count (0 = not ticked); CodOpcionPadre 0 marks a top-level option.

Partial Public Class DsGenericoCheckedListbox
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the "Tipos" table, so the Tipos property needs no lookup or cast.
    ''' InitVars re-reads it by name, and it becomes Nothing once a table of that name is no longer
    ''' in Tables.
    ''' </summary>
    Private tableTipos As TiposDataTable

    Private tableOpciones As OpcionesDataTable

    Private tableSubOpciones As SubOpcionesDataTable

    ''' <summary>
    ''' Cached link from Opciones.Codigo to SubOpciones.CodOpcionPadre. Like the table fields,
    ''' InitVars refreshes it by name, and it is Nothing when no relation called
    ''' "Opciones_SubOpciones" exists.
    ''' </summary>
    Private relationOpciones_SubOpciones As Global.System.Data.DataRelation

    ''' <summary>
    ''' SchemaSerializationMode is overridden, so its value lives in this field rather than in the
    ''' base class. Clone therefore has to copy it by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' The two handlers are attached only after InitClass has added the three tables and the
    ''' relation. Building the schema therefore never reaches SchemaChanged, which in any case
    ''' reacts only to removals.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single handler serves both collections, so removing a table or a relation re-reads
        ' every cached field, not just the one that changed.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the field set by InitClass or InitVars, not a fresh lookup. After the table is
    ''' removed from Tables, this returns Nothing.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tipos() As TiposDataTable
        Get
            Return Me.tableTipos
        End Get
    End Property

    ''' <summary>
    ''' Same cached-field pattern as Tipos. It is the parent side of the relation built in
    ''' InitClass.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Opciones() As OpcionesDataTable
        Get
            Return Me.tableOpciones
        End Get
    End Property

    ''' <summary>
    ''' Same cached-field pattern as Tipos. It is the child side of the relation, keyed on
    ''' CodOpcionPadre.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubOpciones() As SubOpcionesDataTable
        Get
            Return Me.tableSubOpciones
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes the private field. InitClass resets it to IncludeSchema on every schema
    ''' build, including when InitializeDerivedDataSet rebuilds the schema.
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
    ''' Hands back the base collection unchanged. Adding or removing tables through it raises the
    ''' CollectionChanged event that the constructor hooked to SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Hands back the base relation collection unchanged. Removals here also trigger SchemaChanged,
    ''' which resets relationOpciones_SubOpciones.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' A base DataSet hook that rebuilds the typed schema with the same InitClass as the public
    ''' constructor. Unlike that constructor, it attaches no SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type, but the new instance's
    ''' cached fields still have to be bound to its own tables and relation.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsGenericoCheckedListbox = CType(MyBase.Clone,DsGenericoCheckedListbox)
        ' Re-reads the table, column and relation fields by name from the clone's collections, so
        ' Tipos, Opciones and SubOpciones return the clone's tables and not this DataSet's.
        cln.InitVars
        ' The base Clone cannot see the private _schemaSerializationMode, and the clone's
        ' InitClass set it to IncludeSchema. Copying it keeps, for example, ExcludeSchema on the
        ' copy.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Refreshes both the DataSet-level fields and each table's column fields. It is called after
    ''' Clone and whenever SchemaChanged sees a removal.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Each table is looked up by name, and a missing name yields Nothing, hence the null checks.
    ''' For example, after Tables.Remove(ds.Opciones) the Opciones property returns Nothing and that
    ''' table's InitVars is skipped. Passing False rebinds only the DataSet fields and leaves column
    ''' fields as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTipos = CType(MyBase.Tables("Tipos"),TiposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipos) Is Nothing) Then
                Me.tableTipos.InitVars
            End If
        End If
        Me.tableOpciones = CType(MyBase.Tables("Opciones"),OpcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOpciones) Is Nothing) Then
                Me.tableOpciones.InitVars
            End If
        End If
        Me.tableSubOpciones = CType(MyBase.Tables("SubOpciones"),SubOpcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubOpciones) Is Nothing) Then
                Me.tableSubOpciones.InitVars
            End If
        End If
        ' Looked up by name as well, so it is Nothing if the relation was removed.
        ' GetSubOpcionesRows and SubOpcionesRow.OpcionesRow look the relation up by name
        ' themselves rather than reading this field.
        Me.relationOpciones_SubOpciones = Me.Relations("Opciones_SubOpciones")
    End Sub

    ''' <summary>
    ''' Builds the whole schema: the DataSet settings, then the three tables in a fixed order, and
    ''' then the relation, which needs the Opciones and SubOpciones column objects to exist already.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsGenericoCheckedListbox"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsGenericoCheckedListbox.xsd"
        ' With constraints enforced, each table's primary-key UniqueConstraint is checked on every
        ' add or edit. A duplicate key raises a ConstraintException at that moment.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTipos = New TiposDataTable()
        MyBase.Tables.Add(Me.tableTipos)
        Me.tableOpciones = New OpcionesDataTable()
        MyBase.Tables.Add(Me.tableOpciones)
        Me.tableSubOpciones = New SubOpcionesDataTable()
        MyBase.Tables.Add(Me.tableSubOpciones)
        ' The final False means no ForeignKeyConstraint is created. A SubOpciones row may hold a
        ' CodOpcionPadre that has no matching Opciones.Codigo, and removing an Opciones row does
        ' not touch its sub-options. Children are matched on Codigo alone, so Opciones rows
        ' sharing a Codigo under different Tipo values see the same SubOpciones rows.
        Me.relationOpciones_SubOpciones = New Global.System.Data.DataRelation("Opciones_SubOpciones", New Global.System.Data.DataColumn() {Me.tableOpciones.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableSubOpciones.CodOpcionPadreColumn}, false)
        Me.Relations.Add(Me.relationOpciones_SubOpciones)
    End Sub

    ''' <summary>
    ''' Only Remove actions matter. Adds and refreshes leave the cached fields valid, while a
    ''' removal may leave a field pointing at an object no longer in the DataSet.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the four typed row events of the Tipos table. The argument carries the row
    ''' already cast to TiposRow.
    ''' </summary>
    Public Delegate Sub TiposRowChangeEventHandler(ByVal sender As Object, ByVal e As TiposRowChangeEvent)

    Partial Public Class TiposDataTable
        Inherits Global.System.Data.TypedTableBase(Of TiposRow)

        ''' <summary>
        ''' Codigo is both non-null and the sole primary-key column (see InitClass), which is what
        ''' makes FindByCodigo work.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' The public constructor builds the columns and key itself. CreateInstance relies on it
        ''' when the base class clones or copies the table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Tipos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings, not columns. It reads table.DataSet, so the source
        ''' table must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only where the source table differs
            ' from its DataSet. Otherwise the values stay inherited from whichever DataSet this
            ' table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally because they are not inherited
            ' from the DataSet.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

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
        ''' The same as Rows.Count, counting rows in every state that the Rows collection holds. It
        ''' is hidden from the designer's property grid.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows, not by Codigo; use FindByCodigo for a key lookup. An index
        ''' outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TiposRow
            Get
                Return CType(Me.Rows(index),TiposRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events fire from the OnRow* overrides below, each after the matching base
        ''' DataTable event.
        ''' </summary>
        Public Event TiposRowChanging As TiposRowChangeEventHandler

        Public Event TiposRowChanged As TiposRowChangeEventHandler

        Public Event TiposRowDeleting As TiposRowChangeEventHandler

        Public Event TiposRowDeleted As TiposRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built with NewTiposRow. Its Codigo must be set first, because a null or
        ''' duplicate Codigo makes Rows.Add throw and the row stays detached.
        ''' </summary>
        Public Overloads Sub AddTiposRow(ByVal row As TiposRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches the row in one call, returning the attached row so the
        ''' caller can keep a typed reference.
        ''' </summary>
        Public Overloads Function AddTiposRow(ByVal Codigo As Integer, ByVal Descripcion As String) As TiposRow
            Dim rowTiposRow As TiposRow = CType(Me.NewRow,TiposRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            ' Values are assigned by position, so the array order must follow the column order in
            ' InitClass: Codigo, then Descripcion.
            rowTiposRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTiposRow)
            Return rowTiposRow
        End Function

        ''' <summary>
        ''' Uses the primary key set by the UniqueConstraint in InitClass. It returns Nothing when
        ''' no row has that Codigo, for example FindByCodigo(9) on a table holding only 1 and 2.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Integer) As TiposRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),TiposRow)
        End Function

        ''' <summary>
        ''' As with the DataSet Clone, the base clone yields a TiposDataTable, and InitVars rebinds
        ''' the column fields to the columns that the clone actually holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TiposDataTable = CType(MyBase.Clone,TiposDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base DataTable create a typed instance, not a plain DataTable, when it clones
        ''' or copies this table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TiposDataTable()
        End Function

        ''' <summary>
        ''' Column fields are looked up by name and become Nothing for any column no longer present.
        ''' The typed row properties would then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Columns are added in the same order that AddTiposRow's value array uses.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' The final True makes this the table's primary key, which enables Rows.Find and
            ' therefore FindByCodigo.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        ''' <summary>
        ''' The row comes back detached, with every column DBNull. It joins the table only when
        ''' passed to AddTiposRow.
        ''' </summary>
        Public Function NewTiposRow() As TiposRow
            Return CType(Me.NewRow,TiposRow)
        End Function

        ''' <summary>
        ''' Every row the table creates, whether through NewRow, loading or cloning, is built here
        ''' as a TiposRow. This is what lets the OnRow* overrides and the Item indexer cast safely.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TiposRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable, which uses it when it creates row
        ''' arrays, so arrays it returns can be cast to TiposRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TiposRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so plain RowChanged handlers see the change before
        ''' TiposRowChanged handlers do.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TiposRowChanged(Me, New TiposRowChangeEvent(CType(e.Row,TiposRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler of TiposRowChanging that throws aborts the pending change, as for the base
        ''' RowChanging event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TiposRowChanging(Me, New TiposRowChangeEvent(CType(e.Row,TiposRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row is marked deleted. Reading its current values in a handler throws,
        ''' as for any deleted DataRow.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TiposRowDeleted(Me, New TiposRowChangeEvent(CType(e.Row,TiposRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TiposRowDeleting(Me, New TiposRowChangeEvent(CType(e.Row,TiposRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that at once. The row then leaves the table
        ''' outright, rather than staying in the Deleted state that GetChanges would report.
        ''' </summary>
        Public Sub RemoveTiposRow(ByVal row As TiposRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TiposRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached from Me.Table when the row is built, so every typed property reads columns
        ''' through the owning table's column fields.
        ''' </summary>
        Private tableTipos As TiposDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTipos = CType(Me.Table,TiposDataTable)
        End Sub

        ''' <summary>
        ''' There is no DBNull guard here. On a fresh row from NewTiposRow, before Codigo is set,
        ''' the cast throws InvalidCastException, not StrongTypingException.
        ''' </summary>
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableTipos.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableTipos.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion allows DBNull. Reading it then throws StrongTypingException, so callers
        ''' check IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTipos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Tipos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTipos.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The only way to test for a missing description without an exception, since the property
        ''' itself throws on DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTipos.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which is different from an empty string. IsDescripcionNull returns True
        ''' afterwards, and the getter throws.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableTipos.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the Tipos row events. They pair the typed row with the DataRowAction
    ''' that the base event reported, such as Add, Change or Delete.
    ''' </summary>
    Public Class TiposRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TiposRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TiposRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TiposRow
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
    ''' Signature of the four typed row events of the Opciones table.
    ''' </summary>
    Public Delegate Sub OpcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As OpcionesRowChangeEvent)

    Partial Public Class OpcionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of OpcionesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Seleccionado has no AllowDBNull restriction, so it can be DBNull on rows not created
        ''' through AddOpcionesRow.
        ''' </summary>
        Private columnSeleccionado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Opciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same table-level copy as in TiposDataTable: no columns are built here, and the source
        ''' table must belong to a DataSet.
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
        ''' This column, not the two-column key, is the parent side of the Opciones_SubOpciones
        ''' relation.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Exposed so grids and views can bind or filter on the column directly.
        ''' </summary>
        Public ReadOnly Property SeleccionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeleccionado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access only. A lookup by key goes through FindByTipoCodigo with both parts of
        ''' the key.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As OpcionesRow
            Get
                Return CType(Me.Rows(index),OpcionesRow)
            End Get
        End Property

        ''' <summary>
        ''' Fired from the OnRow* overrides below, after the base DataTable events.
        ''' </summary>
        Public Event OpcionesRowChanging As OpcionesRowChangeEventHandler

        Public Event OpcionesRowChanged As OpcionesRowChangeEventHandler

        Public Event OpcionesRowDeleting As OpcionesRowChangeEventHandler

        Public Event OpcionesRowDeleted As OpcionesRowChangeEventHandler

        ''' <summary>
        ''' The row's Tipo and Codigo must be set first. A null value, or a pair already in the
        ''' table, makes Rows.Add throw.
        ''' </summary>
        Public Overloads Sub AddOpcionesRow(ByVal row As OpcionesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Seleccionado is an Integer parameter here, so rows added through this overload always
        ''' hold a value and never DBNull.
        ''' </summary>
        Public Overloads Function AddOpcionesRow(ByVal Codigo As Integer, ByVal Tipo As Integer, ByVal Descripcion As String, ByVal Seleccionado As Integer) As OpcionesRow
            Dim rowOpcionesRow As OpcionesRow = CType(Me.NewRow,OpcionesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Tipo, Descripcion, Seleccionado}
            ' Values go in by position, in the InitClass column order: Codigo, Tipo, Descripcion,
            ' Seleccionado.
            rowOpcionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowOpcionesRow)
            Return rowOpcionesRow
        End Function

        ''' <summary>
        ''' The key array must list Tipo before Codigo, as in the constraint. For example,
        ''' FindByTipoCodigo(2, 5) finds the row with Tipo 2 and Codigo 5, and it returns Nothing if
        ''' only Tipo 1 holds Codigo 5.
        ''' </summary>
        Public Function FindByTipoCodigo(ByVal Tipo As Integer, ByVal Codigo As Integer) As OpcionesRow
            Return CType(Me.Rows.Find(New Object() {Tipo, Codigo}),OpcionesRow)
        End Function

        ''' <summary>
        ''' The base clone produces an OpcionesDataTable, and InitVars points the four column fields
        ''' at the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As OpcionesDataTable = CType(MyBase.Clone,OpcionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New OpcionesDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the columns by name. A removed column leaves its field Nothing, and the
        ''' matching row property then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSeleccionado = MyBase.Columns("Seleccionado")
        End Sub

        ''' <summary>
        ''' Column order here fixes the order of the value array in AddOpcionesRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnSeleccionado = New Global.System.Data.DataColumn("Seleccionado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeleccionado)
            ' The key is the pair (Tipo, Codigo), so the same Codigo may appear once per Tipo.
            ' Rows (1, 5) and (2, 5) can coexist, while a second (1, 5) raises a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTipo, Me.columnCodigo}, true))
            Me.columnTipo.AllowDBNull = false
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull. Tipo and Codigo must be set before
        ''' AddOpcionesRow.
        ''' </summary>
        Public Function NewOpcionesRow() As OpcionesRow
            Return CType(Me.NewRow,OpcionesRow)
        End Function

        ''' <summary>
        ''' Builds every row of this table as an OpcionesRow, which the casts in Item and the OnRow*
        ''' overrides depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New OpcionesRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base class create OpcionesRow arrays, so results it returns, such as from
        ''' Select, can be cast to OpcionesRow().
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(OpcionesRow)
        End Function

        ''' <summary>
        ''' The base handlers run first, then OpcionesRowChanged with the typed row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent OpcionesRowChanged(Me, New OpcionesRowChangeEvent(CType(e.Row,OpcionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent OpcionesRowChanging(Me, New OpcionesRowChangeEvent(CType(e.Row,OpcionesRow), e.Action))
        End Sub

        ''' <summary>
        ''' By this point the row is in the Deleted state, so handlers can read only its original
        ''' values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent OpcionesRowDeleted(Me, New OpcionesRowChangeEvent(CType(e.Row,OpcionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent OpcionesRowDeleting(Me, New OpcionesRowChangeEvent(CType(e.Row,OpcionesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, not as a pending deletion. Its sub-options stay in
        ''' SubOpciones, because the relation has no constraint.
        ''' </summary>
        Public Sub RemoveOpcionesRow(ByVal row As OpcionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class OpcionesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Captured once in the constructor, and used by every accessor to reach the column
        ''' objects.
        ''' </summary>
        Private tableOpciones As OpcionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOpciones = CType(Me.Table,OpcionesDataTable)
        End Sub

        ''' <summary>
        ''' Unguarded cast. It works on rows in the table, where Codigo cannot be DBNull, but throws
        ''' InvalidCastException on a fresh detached row.
        ''' </summary>
        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableOpciones.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableOpciones.CodigoColumn) = value
            End Set
        End Property

        Public Property Tipo() As Integer
            Get
                Return CType(Me(Me.tableOpciones.TipoColumn),Integer)
            End Get
            Set
                Me(Me.tableOpciones.TipoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableOpciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Opciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpciones.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Seleccionado may be DBNull. In that case the getter throws StrongTypingException, so
        ''' callers that tolerate missing values call IsSeleccionadoNull first.
        ''' </summary>
        Public Property Seleccionado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableOpciones.SeleccionadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seleccionado' in table 'Opciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableOpciones.SeleccionadoColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableOpciones.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableOpciones.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A test that never throws, for rows whose Seleccionado was never set or was cleared by
        ''' SetSeleccionadoNull.
        ''' </summary>
        Public Function IsSeleccionadoNull() As Boolean
            Return Me.IsNull(Me.tableOpciones.SeleccionadoColumn)
        End Function

        ''' <summary>
        ''' Writing DBNull is allowed because the column has no AllowDBNull restriction.
        ''' </summary>
        Public Sub SetSeleccionadoNull()
            Me(Me.tableOpciones.SeleccionadoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Looks the relation up by name on each call, not through the DataSet's cached field. A
        ''' relation removed from the DataSet therefore gives an empty result instead of an
        ''' exception.
        ''' </summary>
        Public Function GetSubOpcionesRows() As SubOpcionesRow()
            If (Me.Table.ChildRelations("Opciones_SubOpciones") Is Nothing) Then
                ' An array with upper bound -1 has zero elements, so callers can loop over the
                ' result without a null check.
                Return New SubOpcionesRow(-1) {}
            Else
                ' Children are matched on Codigo only. An option with Codigo 7 gets every
                ' SubOpciones row whose CodOpcionPadre is 7, whatever its own Tipo. The cast
                ' succeeds because SubOpcionesDataTable reports SubOpcionesRow as its row type.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Opciones_SubOpciones")),SubOpcionesRow())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Event arguments for the Opciones row events, carrying the typed row and the base
    ''' DataRowAction.
    ''' </summary>
    Public Class OpcionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As OpcionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As OpcionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As OpcionesRow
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
    ''' Signature of the four typed row events of the SubOpciones table.
    ''' </summary>
    Public Delegate Sub SubOpcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As SubOpcionesRowChangeEvent)

    Partial Public Class SubOpcionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubOpcionesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Besides being part of the primary key, this column is the child side of the
        ''' Opciones_SubOpciones relation.
        ''' </summary>
        Private columnCodOpcionPadre As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnSeleccionado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SubOpciones"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same table-level copy as the other tables: no columns are built here, and the source
        ''' table must belong to a DataSet.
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

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property CodOpcionPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodOpcionPadre
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property SeleccionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeleccionado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access. FindByCodOpcionPadreCodigo is the lookup by key.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubOpcionesRow
            Get
                Return CType(Me.Rows(index),SubOpcionesRow)
            End Get
        End Property

        Public Event SubOpcionesRowChanging As SubOpcionesRowChangeEventHandler

        Public Event SubOpcionesRowChanged As SubOpcionesRowChangeEventHandler

        Public Event SubOpcionesRowDeleting As SubOpcionesRowChangeEventHandler

        Public Event SubOpcionesRowDeleted As SubOpcionesRowChangeEventHandler

        ''' <summary>
        ''' CodOpcionPadre and Codigo must be set before adding. No matching Opciones row is
        ''' required, since the relation has no constraint.
        ''' </summary>
        Public Overloads Sub AddSubOpcionesRow(ByVal row As SubOpcionesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Parameters follow the column order exactly, because they are copied by position into
        ''' ItemArray.
        ''' </summary>
        Public Overloads Function AddSubOpcionesRow(ByVal Codigo As Integer, ByVal CodOpcionPadre As Integer, ByVal Descripcion As String, ByVal Seleccionado As Integer) As SubOpcionesRow
            Dim rowSubOpcionesRow As SubOpcionesRow = CType(Me.NewRow,SubOpcionesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, CodOpcionPadre, Descripcion, Seleccionado}
            rowSubOpcionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSubOpcionesRow)
            Return rowSubOpcionesRow
        End Function

        ''' <summary>
        ''' The key order is CodOpcionPadre, then Codigo. Sub-option Codigo 3 can therefore exist
        ''' under parent 7 and again under parent 8, and each is found only with its own parent
        ''' code.
        ''' </summary>
        Public Function FindByCodOpcionPadreCodigo(ByVal CodOpcionPadre As Integer, ByVal Codigo As Integer) As SubOpcionesRow
            Return CType(Me.Rows.Find(New Object() {CodOpcionPadre, Codigo}),SubOpcionesRow)
        End Function

        ''' <summary>
        ''' The base clone yields a SubOpcionesDataTable, and InitVars rebinds the column fields to
        ''' the columns the clone holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubOpcionesDataTable = CType(MyBase.Clone,SubOpcionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubOpcionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodOpcionPadre = MyBase.Columns("CodOpcionPadre")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSeleccionado = MyBase.Columns("Seleccionado")
        End Sub

        ''' <summary>
        ''' Column order here is the order AddSubOpcionesRow writes its values in.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodOpcionPadre = New Global.System.Data.DataColumn("CodOpcionPadre", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOpcionPadre)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnSeleccionado = New Global.System.Data.DataColumn("Seleccionado", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeleccionado)
            ' The last argument makes (CodOpcionPadre, Codigo) the primary key, which enables
            ' Rows.Find and rejects a repeated pair.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodOpcionPadre, Me.columnCodigo}, true))
            Me.columnCodOpcionPadre.AllowDBNull = false
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The row comes back detached and all DBNull. It must receive CodOpcionPadre and Codigo
        ''' before AddSubOpcionesRow.
        ''' </summary>
        Public Function NewSubOpcionesRow() As SubOpcionesRow
            Return CType(Me.NewRow,SubOpcionesRow)
        End Function

        ''' <summary>
        ''' Every row of this table is a SubOpcionesRow, which the OpcionesRow accessor and the
        ''' casts in GetSubOpcionesRows rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubOpcionesRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class, so arrays of child rows built by the base class, as in
        ''' GetSubOpcionesRows, are SubOpcionesRow arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubOpcionesRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then SubOpcionesRowChanged with the typed row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SubOpcionesRowChanged(Me, New SubOpcionesRowChangeEvent(CType(e.Row,SubOpcionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SubOpcionesRowChanging(Me, New SubOpcionesRowChangeEvent(CType(e.Row,SubOpcionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SubOpcionesRowDeleted(Me, New SubOpcionesRowChangeEvent(CType(e.Row,SubOpcionesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's current values are still readable, before it is marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SubOpcionesRowDeleting(Me, New SubOpcionesRowChangeEvent(CType(e.Row,SubOpcionesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately. It does not appear as a deletion in GetChanges.
        ''' </summary>
        Public Sub RemoveSubOpcionesRow(ByVal row As SubOpcionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SubOpcionesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed table, through which the accessors read column objects.
        ''' </summary>
        Private tableSubOpciones As SubOpcionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubOpciones = CType(Me.Table,SubOpcionesDataTable)
        End Sub

        Public Property Codigo() As Integer
            Get
                Return CType(Me(Me.tableSubOpciones.CodigoColumn),Integer)
            End Get
            Set
                Me(Me.tableSubOpciones.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unguarded cast, like Codigo. It is safe only once the row holds a value, which every row
        ''' added to the table must.
        ''' </summary>
        Public Property CodOpcionPadre() As Integer
            Get
                Return CType(Me(Me.tableSubOpciones.CodOpcionPadreColumn),Integer)
            End Get
            Set
                Me(Me.tableSubOpciones.CodOpcionPadreColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubOpciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'SubOpciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubOpciones.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws StrongTypingException when the column is DBNull. IsSeleccionadoNull is the
        ''' non-throwing check.
        ''' </summary>
        Public Property Seleccionado() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSubOpciones.SeleccionadoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seleccionado' in table 'SubOpciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubOpciones.SeleccionadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Navigates the relation by name on each call instead of using a cached field.
        ''' </summary>
        Public Property OpcionesRow() As OpcionesRow
            Get
                ' Returns the Opciones row whose Codigo equals this row's CodOpcionPadre, or
                ' Nothing when none matches. That includes parent code 0 when no option has Codigo
                ' 0.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Opciones_SubOpciones")),OpcionesRow)
            End Get
            Set
                ' Setting a parent through the relation writes that parent's Codigo into this
                ' row's CodOpcionPadre. The new pair must still be unique, or the primary-key
                ' constraint rejects the change.
                Me.SetParentRow(value, Me.Table.ParentRelations("Opciones_SubOpciones"))
            End Set
        End Property

        ''' <summary>
        ''' Lets callers test for a missing description before the throwing getter.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSubOpciones.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableSubOpciones.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Non-throwing test for an unset Seleccionado, to be used before reading the property.
        ''' </summary>
        Public Function IsSeleccionadoNull() As Boolean
            Return Me.IsNull(Me.tableSubOpciones.SeleccionadoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which is allowed because Seleccionado has no AllowDBNull restriction in
        ''' this table.
        ''' </summary>
        Public Sub SetSeleccionadoNull()
            Me(Me.tableSubOpciones.SeleccionadoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the SubOpciones row events, pairing the typed row with the action from
    ''' the base event.
    ''' </summary>
    Public Class SubOpcionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SubOpcionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SubOpcionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SubOpcionesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction taken from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
