Option Strict Off
Option Explicit On

' Typed DataSet DsSeriesTpv: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsSeriesTpv

    ''' <summary>
    ''' Typed reference to the "SeriesTpv" table, which is also held in MyBase.Tables. InitClass
    ''' sets it, and InitVars re-reads it by name, so it only matches the collection after one of
    ''' them has run; the SeriesTpv property returns this field as is.
    ''' </summary>
    Private tableSeriesTpv As SeriesTpvDataTable

    ''' <summary>
    ''' Typed reference to the "SeriesTpv_IvasPGC" table. It is kept in step with MyBase.Tables the
    ''' same way as tableSeriesTpv, and becomes Nothing once InitVars runs after that table has been
    ''' removed.
    ''' </summary>
    Private tableSeriesTpv_IvasPGC As SeriesTpv_IvasPGCDataTable

    ''' <summary>
    ''' Typed reference to the "VistaImpresorasYDidenyosPorSerieYTerminal" table. It is refreshed by
    ''' name in InitVars, so renaming the table in the collection leaves this field Nothing after
    ''' the next refresh.
    ''' </summary>
    Private tableVistaImpresorasYDidenyosPorSerieYTerminal As VistaImpresorasYDidenyosPorSerieYTerminalDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema,
    ''' InitClass sets it to the same value again, and Clone copies it to the new set by hand
    ''' because the base class does not see this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema and then starts listening for schema changes. The handler is attached only
    ''' after InitClass has added the three tables, so those first Adds never reach SchemaChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and the matching EndInit bracket InitClass, so the table additions happen as
        ' one initialisation step on the set.
        Me.BeginInit
        Me.InitClass
        ' A single handler instance is attached to both the Tables and Relations collections. A
        ' Remove in either collection re-binds every typed table field through InitVars.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Hidden from property browsing. Designer serialization writes the table's contents rather
    ''' than a reference. The getter returns the cached field, not a lookup in Tables, so it
    ''' reflects the state left by the last InitClass or InitVars.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SeriesTpv() As SeriesTpvDataTable
        Get
            Return Me.tableSeriesTpv
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as SeriesTpv: returns the cached typed table, which is Nothing if the
    ''' "SeriesTpv_IvasPGC" table was removed and InitVars has since run.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SeriesTpv_IvasPGC() As SeriesTpv_IvasPGCDataTable
        Get
            Return Me.tableSeriesTpv_IvasPGC
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached typed view table. Callers get Nothing rather than an exception when the
    ''' table is absent from the collection after a refresh.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaImpresorasYDidenyosPorSerieYTerminal() As VistaImpresorasYDidenyosPorSerieYTerminalDataTable
        Get
            Return Me.tableVistaImpresorasYDidenyosPorSerieYTerminal
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes only the private field, so the value survives Clone only because Clone
    ''' assigns it explicitly.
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
    ''' Shadows the base property but hands back the very same collection. Adding or removing tables
    ''' through it still raises CollectionChanged, and removals re-bind the typed fields.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Returns the base relations collection unchanged. No relations are created in InitClass, so
    ''' this collection starts empty; a removal here still triggers InitVars through SchemaChanged.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Called by the base DataSet when a derived set must rebuild its own schema. It repeats the
    ''' constructor's InitClass inside BeginInit/EndInit but does not attach SchemaChanged, so table
    ''' removals on a set built this way do not refresh the typed fields.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base clone copies the schema into a new DsSeriesTpv, whose tables are not the ones held
    ''' in this set's fields. InitVars re-reads every typed field from the clone's own Tables by
    ''' name, so the clone's properties point at its own tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsSeriesTpv = CType(MyBase.Clone,DsSeriesTpv)
        cln.InitVars
        ' The mode lives in a private field that the base clone does not copy, so without this
        ' line the clone would keep its constructor default.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for a full refresh: the set's table fields and each table's column fields are
    ''' re-read.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-reads each typed table field from MyBase.Tables by name. A missing name yields Nothing
    ''' and skips that table's own InitVars. With initTable False only the three set-level fields
    ''' change and the column fields inside each table are left as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A table found under "SeriesTpv" must be a SeriesTpvDataTable, because the cast throws
        ' InvalidCastException for a plain DataTable of that name.
        Me.tableSeriesTpv = CType(MyBase.Tables("SeriesTpv"),SeriesTpvDataTable)
        If (initTable = true) Then
            ' Guards the nested refresh. For example, after the "SeriesTpv" table is removed, the
            ' field is Nothing and calling its InitVars would fail.
            If (Not (Me.tableSeriesTpv) Is Nothing) Then
                Me.tableSeriesTpv.InitVars
            End If
        End If
        ' Same lookup for the tax lines table. Its InitVars rebinds its seven column fields, which
        ' FindByLineaSerie and the row properties rely on.
        Me.tableSeriesTpv_IvasPGC = CType(MyBase.Tables("SeriesTpv_IvasPGC"),SeriesTpv_IvasPGCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSeriesTpv_IvasPGC) Is Nothing) Then
                Me.tableSeriesTpv_IvasPGC.InitVars
            End If
        End If
        ' Same lookup for the view table. Its InitVars rebinds five column fields by name.
        Me.tableVistaImpresorasYDidenyosPorSerieYTerminal = CType(MyBase.Tables("VistaImpresorasYDidenyosPorSerieYTerminal"),VistaImpresorasYDidenyosPorSerieYTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVistaImpresorasYDidenyosPorSerieYTerminal) Is Nothing) Then
                Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Defines the set-level settings and creates the three typed tables in a fixed order. Each
    ''' table's own constructor builds its columns, so after this call every typed field and column
    ''' field is set.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsSeriesTpv"
        Me.Prefix = ""
        ' This namespace is what the set writes as its XML namespace when serialising, and it
        ' applies to tables whose own namespace was not set differently.
        Me.Namespace = "http://tempuri.org/DsSeriesTpv.xsd"
        ' Constraints are enforced for the whole set. Adding a SeriesTpv_IvasPGC row whose Linea
        ' and Serie pair already exists therefore fails at once instead of being deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created and then added to the base collection, so the typed field and the
        ' collection entry refer to the same object from the start.
        Me.tableSeriesTpv = New SeriesTpvDataTable()
        MyBase.Tables.Add(Me.tableSeriesTpv)
        Me.tableSeriesTpv_IvasPGC = New SeriesTpv_IvasPGCDataTable()
        MyBase.Tables.Add(Me.tableSeriesTpv_IvasPGC)
        Me.tableVistaImpresorasYDidenyosPorSerieYTerminal = New VistaImpresorasYDidenyosPorSerieYTerminalDataTable()
        MyBase.Tables.Add(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal)
    End Sub

    ''' <summary>
    ''' Refreshes the typed fields only when something is removed. Tables added later under one of
    ''' the three names are not picked up until InitVars runs by some other route, for example
    ''' through Clone.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature for the SeriesTpv row events. Handlers receive the sender table and a
    ''' SeriesTpvRowChangeEvent carrying the typed row and its DataRowAction.
    ''' </summary>
    Public Delegate Sub SeriesTpvRowChangeEventHandler(ByVal sender As Object, ByVal e As SeriesTpvRowChangeEvent)

    ''' <summary>
    ''' Signature for the typed row events of the view table, used by its four Changing, Changed,
    ''' Deleting and Deleted events.
    ''' </summary>
    Public Delegate Sub VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEvent)
    Partial Public Class VistaImpresorasYDidenyosPorSerieYTerminalDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaImpresorasYDidenyosPorSerieYTerminalRow)

        ''' <summary>
        ''' Cached column objects for the view table. InitClass creates and adds them, and InitVars
        ''' re-reads them by column name after a clone, so the typed row accessors always go through
        ''' these fields.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnImpNormalOpcionalComprobante As Global.System.Data.DataColumn

        Private columnCodImpresora As Global.System.Data.DataColumn

        Private columnDisenyo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before InitClass so that the columns are added to a table that already
        ''' carries the name the set looks up in InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "VistaImpresorasYDidenyosPorSerieYTerminal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table without adding columns. The source
        ''' table must belong to a DataSet, because table.DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table differs
            ' from its set. Otherwise this table keeps whatever it takes from the set it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString name. For example, a table set to "es-ES"
            ' inside a set using "en-US" copies its locale, while matching names copy nothing.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the set holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the cached column. It is Nothing only between construction through the copying
        ''' constructor and the next InitVars, since that path adds no columns.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property ImpNormalOpcionalComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpNormalOpcionalComprobante
            End Get
        End Property

        Public ReadOnly Property CodImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodImpresora
            End Get
        End Property

        Public ReadOnly Property DisenyoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted, because it reads Rows.Count
        ''' directly. Hidden from property browsing.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given index to the typed row. An index outside 0 to Count - 1 makes
        ''' the Rows indexer throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaImpresorasYDidenyosPorSerieYTerminalRow
            Get
                Return CType(Me.Rows(index),VistaImpresorasYDidenyosPorSerieYTerminalRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base OnRowChanging has run, with the typed row and the action the base
        ''' event carried.
        ''' </summary>
        Public Event VistaImpresorasYDidenyosPorSerieYTerminalRowChanging As VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEventHandler

        Public Event VistaImpresorasYDidenyosPorSerieYTerminalRowChanged As VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEventHandler

        Public Event VistaImpresorasYDidenyosPorSerieYTerminalRowDeleting As VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEventHandler

        Public Event VistaImpresorasYDidenyosPorSerieYTerminalRowDeleted As VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEventHandler

        ''' <summary>
        ''' Adds a row that must have been created by this table, for example with
        ''' NewVistaImpresorasYDidenyosPorSerieYTerminalRow. A row belonging to another table is
        ''' refused by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddVistaImpresorasYDidenyosPorSerieYTerminalRow(ByVal row As VistaImpresorasYDidenyosPorSerieYTerminalRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from positional values. The array order must match the column order created
        ''' in InitClass. For example, ("A", 1D, 0D, 3D, "X") gives Serie "A", Terminal 1,
        ''' ImpNormalOpcionalComprobante 0, CodImpresora 3 and Disenyo "X". The table has no key, so
        ''' duplicate values are accepted.
        ''' </summary>
        Public Overloads Function AddVistaImpresorasYDidenyosPorSerieYTerminalRow(ByVal Serie As String, ByVal Terminal As Decimal, ByVal ImpNormalOpcionalComprobante As Decimal, ByVal CodImpresora As Decimal, ByVal Disenyo As String) As VistaImpresorasYDidenyosPorSerieYTerminalRow
            Dim rowVistaImpresorasYDidenyosPorSerieYTerminalRow As VistaImpresorasYDidenyosPorSerieYTerminalRow = CType(Me.NewRow,VistaImpresorasYDidenyosPorSerieYTerminalRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Terminal, ImpNormalOpcionalComprobante, CodImpresora, Disenyo}
            ' ItemArray assigns by column position, not by name, so reordering the columns in
            ' InitClass would silently shift these values.
            rowVistaImpresorasYDidenyosPorSerieYTerminalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaImpresorasYDidenyosPorSerieYTerminalRow)
            Return rowVistaImpresorasYDidenyosPorSerieYTerminalRow
        End Function

        ''' <summary>
        ''' The base clone builds new column objects, so InitVars re-binds the cached column fields
        ''' to the clone's own columns before it is returned.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaImpresorasYDidenyosPorSerieYTerminalDataTable = CType(MyBase.Clone,VistaImpresorasYDidenyosPorSerieYTerminalDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base DataTable calls this whenever it needs a fresh table of the same type, so
        ''' clones and copies stay typed tables instead of plain DataTable objects.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaImpresorasYDidenyosPorSerieYTerminalDataTable()
        End Function

        ''' <summary>
        ''' Looks columns up by name. A column renamed or removed in the collection leaves its field
        ''' Nothing, and the matching row property then fails when it indexes the row.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnImpNormalOpcionalComprobante = MyBase.Columns("ImpNormalOpcionalComprobante")
            Me.columnCodImpresora = MyBase.Columns("CodImpresora")
            Me.columnDisenyo = MyBase.Columns("Disenyo")
        End Sub

        ''' <summary>
        ''' Creates the five element-mapped columns in the order
        ''' AddVistaImpresorasYDidenyosPorSerieYTerminalRow expects. No key or constraint is
        ''' declared, so every column accepts DBNull and rows may repeat.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnImpNormalOpcionalComprobante = New Global.System.Data.DataColumn("ImpNormalOpcionalComprobante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpNormalOpcionalComprobante)
            Me.columnCodImpresora = New Global.System.Data.DataColumn("CodImpresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodImpresora)
            Me.columnDisenyo = New Global.System.Data.DataColumn("Disenyo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row whose columns hold DBNull until they are set. It joins the
        ''' table only through one of the Add methods.
        ''' </summary>
        Public Function NewVistaImpresorasYDidenyosPorSerieYTerminalRow() As VistaImpresorasYDidenyosPorSerieYTerminalRow
            Return CType(Me.NewRow,VistaImpresorasYDidenyosPorSerieYTerminalRow)
        End Function

        ''' <summary>
        ''' This override makes NewRow, and rows loaded by the base table, come back as the typed
        ''' row class rather than a plain DataRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaImpresorasYDidenyosPorSerieYTerminalRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type it holds, which must agree with the type
        ''' NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaImpresorasYDidenyosPorSerieYTerminalRow)
        End Function

        ''' <summary>
        ''' Runs the base handling first, so the standard RowChanged event fires before the typed
        ''' event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaImpresorasYDidenyosPorSerieYTerminalRowChanged(Me, New VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEvent(CType(e.Row,VistaImpresorasYDidenyosPorSerieYTerminalRow), e.Action))
        End Sub

        ''' <summary>
        ''' The typed Changing event follows the base event. An exception thrown by a handler here
        ''' propagates out of the change that raised it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaImpresorasYDidenyosPorSerieYTerminalRowChanging(Me, New VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEvent(CType(e.Row,VistaImpresorasYDidenyosPorSerieYTerminalRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row has been deleted. The row passed along is then in the Deleted state,
        ''' so reading its typed properties throws from the base row indexer.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaImpresorasYDidenyosPorSerieYTerminalRowDeleted(Me, New VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEvent(CType(e.Row,VistaImpresorasYDidenyosPorSerieYTerminalRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read through the typed
        ''' properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaImpresorasYDidenyosPorSerieYTerminalRowDeleting(Me, New VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEvent(CType(e.Row,VistaImpresorasYDidenyosPorSerieYTerminalRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so the row leaves the
        ''' table without staying as a pending Deleted row.
        ''' </summary>
        Public Sub RemoveVistaImpresorasYDidenyosPorSerieYTerminalRow(ByVal row As VistaImpresorasYDidenyosPorSerieYTerminalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaImpresorasYDidenyosPorSerieYTerminalRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed parent table, used by every property to reach its column object without a
        ''' lookup by name.
        ''' </summary>
        Private tableVistaImpresorasYDidenyosPorSerieYTerminal As VistaImpresorasYDidenyosPorSerieYTerminalDataTable

        ''' <summary>
        ''' The builder has already attached the row to its table, so Me.Table can be cast to the
        ''' typed table here. Rows are created only through NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaImpresorasYDidenyosPorSerieYTerminal = CType(Me.Table,VistaImpresorasYDidenyosPorSerieYTerminalDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the string cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException with the cast error as inner exception. To read Serie safely when
        ''' it may be empty, test IsNull with the table's SerieColumn first.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'VistaImpresorasYDidenyosPorSerieYTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Terminal is stored as Decimal. A DBNull value fails the cast in the same way, so a row
        ''' from NewRow throws here until Terminal is assigned.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'VistaImpresorasYDidenyosPorSerieYTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ImpNormalOpcionalComprobante is also a Decimal column with no default, so reading it
        ''' from an unset row raises StrongTypingException.
        ''' </summary>
        Public Property ImpNormalOpcionalComprobante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.ImpNormalOpcionalComprobanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpNormalOpcionalComprobante' in table 'VistaImpresorasYDidenyosPorSerieYTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.ImpNormalOpcionalComprobanteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodImpresora follows the same read-and-wrap pattern. The setter writes through the base
        ''' indexer, so it raises the table's Changing and Changed events.
        ''' </summary>
        Public Property CodImpresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.CodImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodImpresora' in table 'VistaImpresorasYDidenyosPorSerieYTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.CodImpresoraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Disenyo is a nullable string column. Reading DBNull throws instead of returning Nothing,
        ''' so callers check IsNull on DisenyoColumn before reading.
        ''' </summary>
        Public Property Disenyo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.DisenyoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo' in table 'VistaImpresorasYDidenyosPorSerieYTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaImpresorasYDidenyosPorSerieYTerminal.DisenyoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for the view table's typed row events. They pair the typed row with the
    ''' DataRowAction copied from the base DataRowChangeEventArgs.
    ''' </summary>
    Public Class VistaImpresorasYDidenyosPorSerieYTerminalRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row and the action are fixed at construction and exposed read-only, so handlers
        ''' cannot alter what other handlers see.
        ''' </summary>
        Private eventRow As VistaImpresorasYDidenyosPorSerieYTerminalRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VistaImpresorasYDidenyosPorSerieYTerminalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VistaImpresorasYDidenyosPorSerieYTerminalRow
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
    ''' Signature for the four typed row events of SeriesTpv_IvasPGCDataTable.
    ''' </summary>
    Public Delegate Sub SeriesTpv_IvasPGCRowChangeEventHandler(ByVal sender As Object, ByVal e As SeriesTpv_IvasPGCRowChangeEvent)

    Partial Public Class SeriesTpvDataTable

        ''' <summary>
        ''' Sets the name "SeriesTpv", which InitVars in the set uses to find this table, then
        ''' builds the columns between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "SeriesTpv"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only the table-level settings of an existing table, in the same way as the view
        ''' table's copying constructor, and requires table.DataSet to be set.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the owning set's value.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale names are compared as strings, so two cultures with the same name count as
            ' equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always taken from the source table.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Column accessors for SeriesTpv return cached fields. The row class reads every value
        ''' through these, so each field must be bound before any row property is used.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Returns the Descripcion column object used by SeriesTpvRow.Descripcion.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Descripcion_AbreviadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Abreviada
            End Get
        End Property

        Public ReadOnly Property Iva_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Incluido
            End Get
        End Property

        Public ReadOnly Property IvaGeneral_IvaArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaGeneral_IvaArticulo
            End Get
        End Property

        Public ReadOnly Property Tipo_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Iva
            End Get
        End Property

        ''' <summary>
        ''' The Diseno_ columns are string columns read and written by the matching SeriesTpvRow
        ''' properties.
        ''' </summary>
        Public ReadOnly Property Diseno_FacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Facturas
            End Get
        End Property

        Public ReadOnly Property Diseno_Facturas_OpcionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Facturas_Opcional
            End Get
        End Property

        Public ReadOnly Property Diseno_ComprobantesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Comprobantes
            End Get
        End Property

        Public ReadOnly Property Diseno_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_SDO
            End Get
        End Property

        Public ReadOnly Property Diseno_Ticket_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Ticket_Regalo
            End Get
        End Property

        Public ReadOnly Property Diseno_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Albaranes
            End Get
        End Property

        ''' <summary>
        ''' Tipo_Documento is exposed on the row as a Decimal value.
        ''' </summary>
        Public ReadOnly Property Tipo_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Documento
            End Get
        End Property

        ''' <summary>
        ''' The Cta_ columns are string columns, read on the row through Cta_Clientes, Cta_Ventas
        ''' and Cta_Propinas.
        ''' </summary>
        Public ReadOnly Property Cta_ClientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Clientes
            End Get
        End Property

        Public ReadOnly Property Cta_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Ventas
            End Get
        End Property

        Public ReadOnly Property Cta_PropinasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCta_Propinas
            End Get
        End Property

        Public ReadOnly Property SerieContaplusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieContaplus
            End Get
        End Property

        ''' <summary>
        ''' Separado_Agrupado is read on the row as a Decimal value.
        ''' </summary>
        Public ReadOnly Property Separado_AgrupadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeparado_Agrupado
            End Get
        End Property

        Public ReadOnly Property AgruparCantidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgruparCantidad
            End Get
        End Property
    End Class

    Partial Public Class SeriesTpvRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed parent table through which each SeriesTpvRow property reaches its column.
        ''' </summary>
        Private tableSeriesTpv As SeriesTpvDataTable

        ''' <summary>
        ''' The row is attached to its table by the builder before this cast, so the field is never
        ''' Nothing for rows created by the table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeriesTpv = CType(Me.Table,SeriesTpvDataTable)
        End Sub

        ''' <summary>
        ''' Every SeriesTpvRow getter follows one pattern: index the row by the cached column and
        ''' cast. A DBNull value throws InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.SerieColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.DescripcionColumn) = value
            End Set
        End Property

        Public Property Descripcion_Abreviada() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Descripcion_AbreviadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Abreviada' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Descripcion_AbreviadaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean columns such as Iva_Incluido throw on DBNull rather than reading as False, so an
        ''' unset flag is an error, not a default.
        ''' </summary>
        Public Property Iva_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Iva_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Incluido' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Iva_IncluidoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getters return the stored value unchanged. For example, a stored 21 reads back
        ''' as 21D, and DBNull raises StrongTypingException.
        ''' </summary>
        Public Property IvaGeneral_IvaArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.IvaGeneral_IvaArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IvaGeneral_IvaArticulo' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.IvaGeneral_IvaArticuloColumn) = value
            End Set
        End Property

        Public Property Tipo_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Tipo_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Iva' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Tipo_IvaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' String design columns throw on DBNull instead of returning an empty string.
        ''' </summary>
        Public Property Diseno_Facturas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Diseno_FacturasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Facturas' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Diseno_FacturasColumn) = value
            End Set
        End Property

        Public Property Diseno_Facturas_Opcional() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Diseno_Facturas_OpcionalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Facturas_Opcional' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Diseno_Facturas_OpcionalColumn) = value
            End Set
        End Property

        Public Property Diseno_Comprobantes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Diseno_ComprobantesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Comprobantes' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Diseno_ComprobantesColumn) = value
            End Set
        End Property

        Public Property Diseno_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Diseno_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_SDO' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Diseno_SDOColumn) = value
            End Set
        End Property

        Public Property Diseno_Ticket_Regalo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Diseno_Ticket_RegaloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Ticket_Regalo' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Diseno_Ticket_RegaloColumn) = value
            End Set
        End Property

        Public Property Diseno_Albaranes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Diseno_AlbaranesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Albaranes' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Diseno_AlbaranesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Documento is read as a Decimal. Any numeric meaning is left to the code that uses
        ''' it.
        ''' </summary>
        Public Property Tipo_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Tipo_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Documento' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Tipo_DocumentoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Account columns are strings, so any leading zeros in stored values are kept as written.
        ''' </summary>
        Public Property Cta_Clientes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Cta_ClientesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Clientes' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Cta_ClientesColumn) = value
            End Set
        End Property

        Public Property Cta_Ventas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Cta_VentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Ventas' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Cta_VentasColumn) = value
            End Set
        End Property

        Public Property Cta_Propinas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Cta_PropinasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cta_Propinas' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Cta_PropinasColumn) = value
            End Set
        End Property

        Public Property SerieContaplus() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.SerieContaplusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieContaplus' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.SerieContaplusColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Separado_Agrupado and AgruparCantidad are Decimal columns read with the same DBNull
        ''' check.
        ''' </summary>
        Public Property Separado_Agrupado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Separado_AgrupadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Separado_Agrupado' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Separado_AgrupadoColumn) = value
            End Set
        End Property

        Public Property AgruparCantidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.AgruparCantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AgruparCantidad' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.AgruparCantidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' RupturaCliente is read as a Boolean and throws on DBNull like the other flag properties.
        ''' </summary>
        Public Property RupturaCliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.RupturaClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RupturaCliente' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.RupturaClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CtaClienteGeneral_Propia is held as a Decimal.
        ''' </summary>
        Public Property CtaClienteGeneral_Propia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.CtaClienteGeneral_PropiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtaClienteGeneral_Propia' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.CtaClienteGeneral_PropiaColumn) = value
            End Set
        End Property

        Public Property AplicarCtaPorArticulo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.AplicarCtaPorArticuloColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AplicarCtaPorArticulo' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.AplicarCtaPorArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Contador_Documentos and Contador_TicketsAgrupados are Decimal values. Setting one writes
        ''' through the base indexer and raises the table's row change events.
        ''' </summary>
        Public Property Contador_Documentos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Contador_DocumentosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_Documentos' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Contador_DocumentosColumn) = value
            End Set
        End Property

        Public Property Contador_TicketsAgrupados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Contador_TicketsAgrupadosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_TicketsAgrupados' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Contador_TicketsAgrupadosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Serie_Inactiva is a Boolean flag that raises StrongTypingException when the stored value
        ''' is DBNull.
        ''' </summary>
        Public Property Serie_Inactiva() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.Serie_InactivaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Inactiva' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.Serie_InactivaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' VendedorNIF is a string column read with the same DBNull check.
        ''' </summary>
        Public Property VendedorNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv.VendedorNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendedorNIF' in table 'SeriesTpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv.VendedorNIFColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for SeriesTpv row events, holding the typed row and the DataRowAction given
    ''' at construction.
    ''' </summary>
    Public Class SeriesTpvRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SeriesTpvRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SeriesTpvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SeriesTpvRow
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

    Partial Public Class SeriesTpv_IvasPGCDataTable
        Inherits Global.System.Data.TypedTableBase(Of SeriesTpv_IvasPGCRow)

        ''' <summary>
        ''' Cached columns of the tax lines table. Linea and Serie together form the primary key
        ''' that InitClass declares and FindByLineaSerie searches.
        ''' </summary>
        Private columnSerie As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnIva As Global.System.Data.DataColumn

        Private columnRecargo As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Ventas As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Recargo_Ventas As Global.System.Data.DataColumn

        Private columnCuenta_PGC_Ventas_Iva_Con_Recargo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name "SeriesTpv_IvasPGC", which the set's InitVars looks up, then builds the
        ''' columns and key constraint.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "SeriesTpv_IvasPGC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies name and settings from another table but creates no columns or key.
        ''' FindByLineaSerie and the typed row properties need the key and column fields that
        ''' InitClass or InitVars provides.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when it differs from the owning set. This matters here
            ' because it decides whether Serie key values differing only in letter case count as
            ' duplicates.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is copied only when its name differs from the set's locale name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied in every case.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the Serie column, the second part of the primary key.
        ''' </summary>
        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        ''' <summary>
        ''' Returns the Linea column, the first part of the primary key and the first value
        ''' FindByLineaSerie passes.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva
            End Get
        End Property

        Public ReadOnly Property RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Ventas
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_Recargo_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Recargo_Ventas
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGC_Ventas_Iva_Con_RecargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC_Ventas_Iva_Con_Recargo
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows in Rows, including any marked Deleted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index to the typed row. An index outside 0 to Count - 1 throws from
        ''' the Rows indexer.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As SeriesTpv_IvasPGCRow
            Get
                Return CType(Me.Rows(index),SeriesTpv_IvasPGCRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base OnRowChanging, carrying the typed row and action.
        ''' </summary>
        Public Event SeriesTpv_IvasPGCRowChanging As SeriesTpv_IvasPGCRowChangeEventHandler

        Public Event SeriesTpv_IvasPGCRowChanged As SeriesTpv_IvasPGCRowChangeEventHandler

        Public Event SeriesTpv_IvasPGCRowDeleting As SeriesTpv_IvasPGCRowChangeEventHandler

        Public Event SeriesTpv_IvasPGCRowDeleted As SeriesTpv_IvasPGCRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table. A duplicate Linea and Serie pair, or DBNull in either
        ''' key column, makes Rows.Add throw.
        ''' </summary>
        Public Overloads Sub AddSeriesTpv_IvasPGCRow(ByVal row As SeriesTpv_IvasPGCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds a row from seven positional values in InitClass column order. For example, ("A",
        ''' 1D, 21D, 5.2D, ...) stores Serie "A", Linea 1, Iva 21 and Recargo 5.2. Adding a second
        ''' row with Linea 1 and Serie "A" raises a ConstraintException.
        ''' </summary>
        Public Overloads Function AddSeriesTpv_IvasPGCRow(ByVal Serie As String, ByVal Linea As Decimal, ByVal Iva As Decimal, ByVal Recargo As Decimal, ByVal Cuenta_PGC_Ventas As String, ByVal Cuenta_PGC_Recargo_Ventas As String, ByVal Cuenta_PGC_Ventas_Iva_Con_Recargo As String) As SeriesTpv_IvasPGCRow
            Dim rowSeriesTpv_IvasPGCRow As SeriesTpv_IvasPGCRow = CType(Me.NewRow,SeriesTpv_IvasPGCRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Linea, Iva, Recargo, Cuenta_PGC_Ventas, Cuenta_PGC_Recargo_Ventas, Cuenta_PGC_Ventas_Iva_Con_Recargo}
            ' ItemArray fills columns by position, so the array order must match the order in
            ' which InitClass added the columns.
            rowSeriesTpv_IvasPGCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSeriesTpv_IvasPGCRow)
            Return rowSeriesTpv_IvasPGCRow
        End Function

        ''' <summary>
        ''' Looks the row up by primary key. The values must be given as Linea then Serie because
        ''' the key was declared in that order. For example, FindByLineaSerie(2D, "A") returns the
        ''' row with Linea 2 and Serie "A", or Nothing when no row matches.
        ''' </summary>
        Public Function FindByLineaSerie(ByVal Linea As Decimal, ByVal Serie As String) As SeriesTpv_IvasPGCRow
            Return CType(Me.Rows.Find(New Object() {Linea, Serie}),SeriesTpv_IvasPGCRow)
        End Function

        ''' <summary>
        ''' Re-binds the seven column fields to the clone's own columns, since the base clone
        ''' creates new column objects.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SeriesTpv_IvasPGCDataTable = CType(MyBase.Clone,SeriesTpv_IvasPGCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base table to create new instances of this type when cloning or copying.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SeriesTpv_IvasPGCDataTable()
        End Function

        ''' <summary>
        ''' Re-reads each column by name. If a column is missing, its field and the matching row
        ''' property stop working.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIva = MyBase.Columns("Iva")
            Me.columnRecargo = MyBase.Columns("Recargo")
            Me.columnCuenta_PGC_Ventas = MyBase.Columns("Cuenta_PGC_Ventas")
            Me.columnCuenta_PGC_Recargo_Ventas = MyBase.Columns("Cuenta_PGC_Recargo_Ventas")
            Me.columnCuenta_PGC_Ventas_Iva_Con_Recargo = MyBase.Columns("Cuenta_PGC_Ventas_Iva_Con_Recargo")
        End Sub

        ''' <summary>
        ''' Creates the seven columns, then declares the unique key. The key must come after the
        ''' columns are added, because the constraint refers to the column objects.
        ''' </summary>
        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIva = New Global.System.Data.DataColumn("Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva)
            Me.columnRecargo = New Global.System.Data.DataColumn("Recargo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecargo)
            Me.columnCuenta_PGC_Ventas = New Global.System.Data.DataColumn("Cuenta_PGC_Ventas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Ventas)
            Me.columnCuenta_PGC_Recargo_Ventas = New Global.System.Data.DataColumn("Cuenta_PGC_Recargo_Ventas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Recargo_Ventas)
            Me.columnCuenta_PGC_Ventas_Iva_Con_Recargo = New Global.System.Data.DataColumn("Cuenta_PGC_Ventas_Iva_Con_Recargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCuenta_PGC_Ventas_Iva_Con_Recargo)
            ' The last argument marks the constraint as the primary key, ordered Linea then Serie.
            ' Rows.Find in FindByLineaSerie depends on this key existing, and a second row with
            ' the same pair is rejected.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnSerie}, true))
            ' Both key columns refuse DBNull, so every row in the table has both parts of its key
            ' filled in.
            Me.columnLinea.AllowDBNull = false
            Me.columnSerie.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row with DBNull in every column. Linea and Serie must be set
        ''' before the row is added.
        ''' </summary>
        Public Function NewSeriesTpv_IvasPGCRow() As SeriesTpv_IvasPGCRow
            Return CType(Me.NewRow,SeriesTpv_IvasPGCRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and loaded rows come back as SeriesTpv_IvasPGCRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SeriesTpv_IvasPGCRow(builder)
        End Function

        ''' <summary>
        ''' Must name the same type that NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SeriesTpv_IvasPGCRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SeriesTpv_IvasPGCRowChanged(Me, New SeriesTpv_IvasPGCRowChangeEvent(CType(e.Row,SeriesTpv_IvasPGCRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler that throws here stops the change that raised the event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SeriesTpv_IvasPGCRowChanging(Me, New SeriesTpv_IvasPGCRowChangeEvent(CType(e.Row,SeriesTpv_IvasPGCRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row passed is already deleted, so its typed getters cannot be read at this point.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SeriesTpv_IvasPGCRowDeleted(Me, New SeriesTpv_IvasPGCRowChangeEvent(CType(e.Row,SeriesTpv_IvasPGCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the key and other values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SeriesTpv_IvasPGCRowDeleting(Me, New SeriesTpv_IvasPGCRowChangeEvent(CType(e.Row,SeriesTpv_IvasPGCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts the deletion at once, so it is not kept as a
        ''' pending Deleted row.
        ''' </summary>
        Public Sub RemoveSeriesTpv_IvasPGCRow(ByVal row As SeriesTpv_IvasPGCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SeriesTpv_IvasPGCRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached typed parent table used by each property to reach its column.
        ''' </summary>
        Private tableSeriesTpv_IvasPGC As SeriesTpv_IvasPGCDataTable

        ''' <summary>
        ''' The builder attaches the row to its table first, which is why Me.Table can be cast here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeriesTpv_IvasPGC = CType(Me.Table,SeriesTpv_IvasPGCDataTable)
        End Sub

        ''' <summary>
        ''' Serie cannot be DBNull once the row is in the table, but in a row fresh from
        ''' NewSeriesTpv_IvasPGCRow it is DBNull, and this getter throws until it is set.
        ''' </summary>
        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv_IvasPGC.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'SeriesTpv_IvasPGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv_IvasPGC.SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea is a key column. Changing it on an attached row is checked against the unique key,
        ''' so moving to an existing Linea for the same Serie raises a ConstraintException.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv_IvasPGC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'SeriesTpv_IvasPGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv_IvasPGC.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Iva is a nullable Decimal column. Reading DBNull raises StrongTypingException.
        ''' </summary>
        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv_IvasPGC.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva' in table 'SeriesTpv_IvasPGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv_IvasPGC.IvaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Recargo follows the same pattern as Iva: a stored value is returned as Decimal, and
        ''' DBNull throws.
        ''' </summary>
        Public Property Recargo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv_IvasPGC.RecargoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo' in table 'SeriesTpv_IvasPGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv_IvasPGC.RecargoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cuenta_PGC_Ventas throws on DBNull, so callers check IsCuenta_PGC_VentasNull first when
        ''' the value may be empty.
        ''' </summary>
        Public Property Cuenta_PGC_Ventas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesTpv_IvasPGC.Cuenta_PGC_VentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC_Ventas' in table 'SeriesTpv_IvasPGC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesTpv_IvasPGC.Cuenta_PGC_VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests the column through the base IsNull. True means the Cuenta_PGC_Ventas getter would
        ''' throw, so this check lets callers branch on an empty account without catching
        ''' exceptions.
        ''' </summary>
        Public Function IsCuenta_PGC_VentasNull() As Boolean
            Return Me.IsNull(Me.tableSeriesTpv_IvasPGC.Cuenta_PGC_VentasColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event arguments for the tax lines table's typed row events, holding the typed row and its
    ''' DataRowAction.
    ''' </summary>
    Public Class SeriesTpv_IvasPGCRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Set once in the constructor and exposed read-only through Row and Action.
        ''' </summary>
        Private eventRow As SeriesTpv_IvasPGCRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SeriesTpv_IvasPGCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SeriesTpv_IvasPGCRow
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
