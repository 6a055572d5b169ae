Option Strict Off
Option Explicit On

' Typed DataSet DsFabricacionesSeries (serial numbers in a fabrication: the ingredients with the serial taken
' from each, and the serial of the product made), which FormsBackOffice's SerialNumberAssignmentForm binds and no file
' holds, written in the designer's shape from the columns the form binds.

Partial Public Class DsFabricacionesSeries
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Two typed tables live in one DataSet: one with four columns per ingredient line, and one
    ''' with a single serial column. Strongly typed tables, rows and row events are built over them.
    ''' The constructor's InitClass creates both tables and adds them to Tables. After that, the
    ''' private table fields and each table's column fields must refer to the same objects the base
    ''' collections hold, and InitVars restores this by name after Clone. Rows come from each
    ''' table's NewRow, which goes through NewRowFromBuilder to the typed row class, and every base
    ''' row event is raised again as a typed event.
    ''' </summary>
    Private tableDTIngredientes As DTIngredientesDataTable
    Private tableDTProductos As DTProductosDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so the schema is put together while the
    ''' DataSet is flagged as initializing. Until InitClass has run, both table fields are Nothing
    ''' and the DTIngredientes and DTProductos properties return Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables, so it is right only
    ''' while InitClass or InitVars has set the field. Content visibility makes designers serialize
    ''' the table's contents, and Browsable(false) keeps it out of property grids.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTIngredientes() As DTIngredientesDataTable
        Get
            Return Me.tableDTIngredientes
        End Get
    End Property

    ''' <summary>
    ''' Cached like DTIngredientes. On a clone it returns the clone's own table only because Clone
    ''' calls InitVars.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTProductos() As DTProductosDataTable
        Get
            Return Me.tableDTProductos
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone builds a new DsFabricacionesSeries with the same schema and no rows. InitVars
    ''' then rebinds that instance's fields by name, so the clone's properties never return this
    ''' instance's tables. SchemaSerializationMode is copied so the clone serializes its schema the
    ''' same way this instance does.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsFabricacionesSeries = CType(MyBase.Clone,DsFabricacionesSeries)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Called by Clone. It rebinds both table fields and, through initTable True, the column fields
    ''' inside each table.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks up each table by the name set in its constructor, so renaming a table without changing
    ''' the string here leaves the field Nothing. Tables returns Nothing for an unknown name, and
    ''' the Nothing checks then skip that table's InitVars instead of failing. With initTable False
    ''' only the table fields are rebound, and each table's cached columns stay as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of Nothing gives Nothing, so a missing table raises no error here. A table with
        ' this name that is not a DTIngredientesDataTable would throw InvalidCastException.
        Me.tableDTIngredientes = CType(MyBase.Tables("DTIngredientes"),DTIngredientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTIngredientes) Is Nothing) Then
                Me.tableDTIngredientes.InitVars
            End If
        End If
        ' The products table is looked up on its own, whatever the outcome for DTIngredientes
        ' above.
        Me.tableDTProductos = CType(MyBase.Tables("DTProductos"),DTProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDTProductos) Is Nothing) Then
                Me.tableDTProductos.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet's XML identity (name, empty prefix and namespace), which ReadXml and
    ''' WriteXml match against. It also turns on constraint checking and embeds the schema when the
    ''' DataSet is serialized. Tables are created fresh and added ingredients first, which fixes
    ''' their index in Tables.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsFabricacionesSeries"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsFabricacionesSeries.xsd"
        ' The plain columns built in the tables' InitClass declare no uniqueness or key, so this
        ' checking applies only to constraints added to the tables later.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDTIngredientes = New DTIngredientesDataTable()
        MyBase.Tables.Add(Me.tableDTIngredientes)
        Me.tableDTProductos = New DTProductosDataTable()
        MyBase.Tables.Add(Me.tableDTProductos)
    End Sub

    ''' <summary>
    ''' Handler shape for the four DTIngredientes events: sender is the table raising the event, and
    ''' e carries the typed row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub DTIngredientesRowChangeEventHandler(ByVal sender As Object, ByVal e As DTIngredientesRowChangeEvent)

    ''' <summary>
    ''' Handler shape for the DTProductos events, built the same way as the ingredients handler.
    ''' </summary>
    Public Delegate Sub DTProductosRowChangeEventHandler(ByVal sender As Object, ByVal e As DTProductosRowChangeEvent)

    Partial Public Class DTIngredientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTIngredientesRow)
        ''' <summary>
        ''' Column fields are created in InitClass for a new table and re-read by name in InitVars
        ''' after Clone. The accessors below return them unchanged, so each is Nothing if InitVars
        ''' finds no column of that name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnNumSerie As Global.System.Data.DataColumn
        Private columnNSerie As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the table already carries the name that the
        ''' DataSet's InitVars looks up when columns are added.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTIngredientes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty typed table that takes another table's name. Case sensitivity, locale
        ''' and namespace are copied only where the source differs from its own DataSet, so this
        ''' table otherwise keeps inheriting them. Prefix and MinimumCapacity are always copied.
        ''' table.DataSet must not be Nothing, or the comparisons throw NullReferenceException. No
        ''' columns or rows are copied.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. Example: a source table in es-ES inside a
            ' DataSet in en-US copies es-ES, while two separate CultureInfo objects for en-US
            ' count as equal and copy nothing.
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property NumSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerie
            End Get
        End Property

        Public ReadOnly Property NSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNSerie
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted that have not yet been
        ''' accepted, so it can exceed the number of rows a view shows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at index to the typed row. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As DTIngredientesRow
            Get
                Return CType(Me.Rows(index),DTIngredientesRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each right after the
        ''' base DataTable event of the same kind.
        ''' </summary>
        Public Event DTIngredientesRowChanging As DTIngredientesRowChangeEventHandler

        Public Event DTIngredientesRowChanged As DTIngredientesRowChangeEventHandler

        Public Event DTIngredientesRowDeleting As DTIngredientesRowChangeEventHandler

        Public Event DTIngredientesRowDeleted As DTIngredientesRowChangeEventHandler

        ''' <summary>
        ''' Takes a row from NewDTIngredientesRow or this table's NewRow. A row already in a table,
        ''' or created by another table, throws ArgumentException.
        ''' </summary>
        Public Overloads Sub AddDTIngredientesRow(ByVal row As DTIngredientesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' ItemArray assigns by position, so the array order must match the column order from
        ''' InitClass: Codigo, Descripcion, NumSerie, NSerie. Example: AddDTIngredientesRow(12D,
        ''' "ABC", "S-7", True) stores Codigo 12, Descripcion "ABC", NumSerie "S-7" and NSerie True.
        ''' A Nothing string element is skipped by ItemArray, so that column keeps its default of
        ''' DBNull. Rows.Add raises the Changing and Changed events with action Add.
        ''' </summary>
        Public Overloads Function AddDTIngredientesRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal NumSerie As String, ByVal NSerie As Boolean) As DTIngredientesRow
            Dim rowDTIngredientesRow As DTIngredientesRow = CType(Me.NewRow,DTIngredientesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, NumSerie, NSerie}
            rowDTIngredientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTIngredientesRow)
            Return rowDTIngredientesRow
        End Function

        ''' <summary>
        ''' MyBase.Clone makes a new instance through CreateInstance and copies the columns.
        ''' InitVars then points the clone's column fields at its own columns rather than this
        ''' table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTIngredientesDataTable = CType(MyBase.Clone,DTIngredientesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Returning the typed class here is what makes Clone and Copy produce a
        ''' DTIngredientesDataTable instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTIngredientesDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each column by name. A column missing from the schema leaves its field Nothing,
        ''' and the matching row property then fails on first access.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNumSerie = MyBase.Columns("NumSerie")
            Me.columnNSerie = MyBase.Columns("NSerie")
        End Sub

        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray positions used by
        ''' AddDTIngredientesRow. Each column has no expression and maps to an XML element.
        ''' AllowDBNull is left at its default, so any column may hold DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNumSerie = New Global.System.Data.DataColumn("NumSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerie)
            Me.columnNSerie = New Global.System.Data.DataColumn("NSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNSerie)
        End Sub

        ''' <summary>
        ''' Returns a detached row that holds only column defaults. It is not in Rows and raises no
        ''' events until it is passed to AddDTIngredientesRow.
        ''' </summary>
        Public Function NewDTIngredientesRow() As DTIngredientesRow
            Return CType(Me.NewRow,DTIngredientesRow)
        End Function

        ''' <summary>
        ''' DataTable.NewRow calls this, so every row this table creates is a DTIngredientesRow.
        ''' That is why the casts in Item and NewDTIngredientesRow hold for rows made here.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTIngredientesRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class the row type, so arrays it builds, such as those returned by
        ''' Select, are typed arrays of DTIngredientesRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTIngredientesRow)
        End Function

        ''' <summary>
        ''' The base call raises the untyped RowChanged first, and the typed event follows with the
        ''' same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTIngredientesRowChanged(Me, New DTIngredientesRowChangeEvent(CType(e.Row,DTIngredientesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change is applied. An exception from a handler of either the untyped or
        ''' the typed event propagates to the code that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTIngredientesRowChanging(Me, New DTIngredientesRowChangeEvent(CType(e.Row,DTIngredientesRow), e.Action))
        End Sub

        ''' <summary>
        ''' A row that was loaded or accepted is now in the Deleted state, so handlers that read its
        ''' current values get DeletedRowInaccessibleException and must read DataRowVersion.Original
        ''' instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTIngredientesRowDeleted(Me, New DTIngredientesRowChangeEvent(CType(e.Row,DTIngredientesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row's values are still readable. An exception from a handler propagates
        ''' to the caller of Delete or RemoveDTIngredientesRow.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTIngredientesRowDeleting(Me, New DTIngredientesRowChangeEvent(CType(e.Row,DTIngredientesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and then accepts the removal, so no Deleted row stays behind
        ''' for a later update to send. The Deleting and Deleted events still fire. A row that is
        ''' not in this table throws IndexOutOfRangeException.
        ''' </summary>
        Public Sub RemoveDTIngredientesRow(ByVal row As DTIngredientesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTIngredientesRow
        Inherits Global.System.Data.DataRow
        Private tableDTIngredientes As DTIngredientesDataTable

        ''' <summary>
        ''' The DataRowBuilder links the row to its table inside MyBase.New, so Table is already set
        ''' when it is cast and cached here. The property accessors then use the cached typed table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTIngredientes = CType(Me.Table,DTIngredientesDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes CType throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column, with the cast error as the inner exception, so
        ''' check IsCodigoNull first. Setting a value raises RowChanging and RowChanged with action
        ''' Change.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTIngredientes.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTIngredientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTIngredientes.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True on a row from NewDTIngredientesRow whose Codigo was never set, or after
        ''' SetCodigoNull.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTIngredientes.CodigoColumn)
        End Function

        ''' <summary>
        ''' This is how the column is cleared. Assigning Nothing to the Decimal property in VB
        ''' stores 0, not DBNull.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableDTIngredientes.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Read guarded as for Codigo. An empty string is a stored value, so IsDescripcionNull
        ''' returns False for it.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTIngredientes.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTIngredientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTIngredientes.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTIngredientes.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTIngredientes.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Read guarded as for Codigo. No MaxLength is set in InitClass, so the column accepts a
        ''' string of any length.
        ''' </summary>
        Public Property NumSerie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTIngredientes.NumSerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumSerie' in table 'DTIngredientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTIngredientes.NumSerieColumn) = value
            End Set
        End Property

        Public Function IsNumSerieNull() As Boolean
            Return Me.IsNull(Me.tableDTIngredientes.NumSerieColumn)
        End Function

        Public Sub SetNumSerieNull()
            Me(Me.tableDTIngredientes.NumSerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A Boolean column that can also hold DBNull has three stored states, but this getter
        ''' returns only two and throws on the third. Test IsNSerieNull before treating a missing
        ''' value as False.
        ''' </summary>
        Public Property NSerie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTIngredientes.NSerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NSerie' in table 'DTIngredientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTIngredientes.NSerieColumn) = value
            End Set
        End Property

        Public Function IsNSerieNull() As Boolean
            Return Me.IsNull(Me.tableDTIngredientes.NSerieColumn)
        End Function

        ''' <summary>
        ''' Different from assigning False: False is a stored value and leaves IsNSerieNull False.
        ''' </summary>
        Public Sub SetNSerieNull()
            Me(Me.tableDTIngredientes.NSerieColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Carries the typed row and the DataRowAction from the base event arguments. Both are fixed at
    ''' construction and exposed read-only.
    ''' </summary>
    Public Class DTIngredientesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTIngredientesRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTIngredientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTIngredientesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Tells handlers why the event fired, for example Add from AddDTIngredientesRow, Change
        ''' from a property setter, or Delete from RemoveDTIngredientesRow.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class DTProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTProductosRow)
        ''' <summary>
        ''' The table's only column, so each DTProductosRow is a single serial string that may be
        ''' DBNull.
        ''' </summary>
        Private columnNumSerie As Global.System.Data.DataColumn

        ''' <summary>
        ''' Initialized like the ingredients table, under the name DTProductos that the DataSet's
        ''' InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "DTProductos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies another table's name and settings as the ingredients table does. table.DataSet
        ''' must not be Nothing.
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

        Public ReadOnly Property NumSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerie
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted that have not been accepted.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTProductosRow
            Get
                Return CType(Me.Rows(index),DTProductosRow)
            End Get
        End Property

        Public Event DTProductosRowChanging As DTProductosRowChangeEventHandler

        Public Event DTProductosRowChanged As DTProductosRowChangeEventHandler

        Public Event DTProductosRowDeleting As DTProductosRowChangeEventHandler

        Public Event DTProductosRowDeleted As DTProductosRowChangeEventHandler

        Public Overloads Sub AddDTProductosRow(ByVal row As DTProductosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Example: AddDTProductosRow("P-1") adds a row whose NumSerie is "P-1".
        ''' AddDTProductosRow(Nothing) skips the single ItemArray element, so NumSerie stays DBNull.
        ''' </summary>
        Public Overloads Function AddDTProductosRow(ByVal NumSerie As String) As DTProductosRow
            Dim rowDTProductosRow As DTProductosRow = CType(Me.NewRow,DTProductosRow)
            Dim columnValuesArray() As Object = New Object() {NumSerie}
            rowDTProductosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTProductosRow)
            Return rowDTProductosRow
        End Function

        ''' <summary>
        ''' The base clone copies the single column, and InitVars rebinds columnNumSerie to the
        ''' clone's copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTProductosDataTable = CType(MyBase.Clone,DTProductosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTProductosDataTable()
        End Function

        ''' <summary>
        ''' If the schema has no column named NumSerie, the field is Nothing and every
        ''' DTProductosRow property access fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnNumSerie = MyBase.Columns("NumSerie")
        End Sub

        ''' <summary>
        ''' The one column is a String mapped to an XML element, with no expression, so it allows
        ''' DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnNumSerie = New Global.System.Data.DataColumn("NumSerie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerie)
        End Sub

        Public Function NewDTProductosRow() As DTProductosRow
            Return CType(Me.NewRow,DTProductosRow)
        End Function

        ''' <summary>
        ''' Makes every row from this table's NewRow a DTProductosRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTProductosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTProductosRow)
        End Function

        ''' <summary>
        ''' The untyped event is raised first, then the typed one with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTProductosRowChanged(Me, New DTProductosRowChangeEvent(CType(e.Row,DTProductosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTProductosRowChanging(Me, New DTProductosRowChangeEvent(CType(e.Row,DTProductosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows that were loaded or accepted are Deleted here, so only their Original values can be
        ''' read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTProductosRowDeleted(Me, New DTProductosRowChangeEvent(CType(e.Row,DTProductosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTProductosRowDeleting(Me, New DTProductosRowChangeEvent(CType(e.Row,DTProductosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Drops the row from Rows outright, so nothing is left marked Deleted. A row that is not
        ''' in this table throws IndexOutOfRangeException.
        ''' </summary>
        Public Sub RemoveDTProductosRow(ByVal row As DTProductosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTProductosRow
        Inherits Global.System.Data.DataRow
        Private tableDTProductos As DTProductosDataTable

        ''' <summary>
        ''' Caches the typed table that the builder has already attached.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTProductos = CType(Me.Table,DTProductosDataTable)
        End Sub

        ''' <summary>
        ''' Reading DBNull throws StrongTypingException wrapping the cast error, so check
        ''' IsNumSerieNull first.
        ''' </summary>
        Public Property NumSerie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTProductos.NumSerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumSerie' in table 'DTProductos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTProductos.NumSerieColumn) = value
            End Set
        End Property

        Public Function IsNumSerieNull() As Boolean
            Return Me.IsNull(Me.tableDTProductos.NumSerieColumn)
        End Function

        ''' <summary>
        ''' The only way to clear the serial, apart from building the row with a Nothing value.
        ''' </summary>
        Public Sub SetNumSerieNull()
            Me(Me.tableDTProductos.NumSerieColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Read-only pair of typed row and action, passed to the four DTProductos events.
    ''' </summary>
    Public Class DTProductosRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As DTProductosRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DTProductosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DTProductosRow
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
