Option Strict Off
Option Explicit On

'Members of the typed DataSet DsLotesTraspasos that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsLotesTraspasos
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the lines table in this DataSet's Tables collection. InitClass sets it when
    ''' the DataSet is built, and InitVars looks it up again by name after a clone, so it points at
    ''' the table this instance holds.
    ''' </summary>
    Private tableLotes_Traspasos_Lineas As Lotes_Traspasos_LineasDataTable

    ''' <summary>
    ''' Typed handle on the header table, kept in step with Tables in the same way as the lines
    ''' field.
    ''' </summary>
    Private tableLotes_Traspasos_Cabecera As Lotes_Traspasos_CabeceraDataTable

    ''' <summary>
    ''' Builds the whole schema between BeginInit and EndInit, so both tables are added as one
    ''' initialisation step. Once this returns, both typed table properties return tables that are
    ''' not Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the table up in Tables, so it is right only
    ''' while InitClass or InitVars keeps the field in step with the collection.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lotes_Traspasos_Lineas() As Lotes_Traspasos_LineasDataTable
        Get
            Return Me.tableLotes_Traspasos_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Same as the lines property: returns the cached header field, which InitClass or InitVars
    ''' must have set.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Lotes_Traspasos_Cabecera() As Lotes_Traspasos_CabeceraDataTable
        Get
            Return Me.tableLotes_Traspasos_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone builds a new DsLotesTraspasos with this schema and no rows. InitVars then
    ''' rebinds the clone's typed fields by looking each table up by name in the clone's own Tables
    ''' collection. The schema serialization mode is carried over explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsLotesTraspasos = CType(MyBase.Clone,DsLotesTraspasos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that rebinds both the table fields and the column fields of each table.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Rebinds each table field by name. If a name is absent from Tables, the cast yields Nothing,
    ''' the field becomes Nothing and that table's InitVars is skipped rather than failing. Passing
    ''' False refreshes only the DataSet-level fields and leaves each table's column fields as they
    ''' were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableLotes_Traspasos_Lineas = CType(MyBase.Tables("Lotes_Traspasos_Lineas"),Lotes_Traspasos_LineasDataTable)
        If (initTable = true) Then
            ' Guards against a table missing from Tables, in which case there are no columns to
            ' rebind.
            If (Not (Me.tableLotes_Traspasos_Lineas) Is Nothing) Then
                Me.tableLotes_Traspasos_Lineas.InitVars
            End If
        End If
        Me.tableLotes_Traspasos_Cabecera = CType(MyBase.Tables("Lotes_Traspasos_Cabecera"),Lotes_Traspasos_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLotes_Traspasos_Cabecera) Is Nothing) Then
                Me.tableLotes_Traspasos_Cabecera.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet name and serialization settings, then creates both tables. Lines is added
    ''' first and header second, which is the order they hold in Tables.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsLotesTraspasos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsLotesTraspasos.xsd"
        ' With constraints enforced, the header table's unique key on Fecha is checked on every
        ' add or edit. A duplicate header date is rejected at once, not when EnforceConstraints is
        ' switched back on later.
        Me.EnforceConstraints = true
        ' IncludeSchema writes the full schema along with the data when the DataSet is serialized,
        ' so whoever reads it back rebuilds the same tables and columns.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableLotes_Traspasos_Lineas = New Lotes_Traspasos_LineasDataTable()
        MyBase.Tables.Add(Me.tableLotes_Traspasos_Lineas)
        Me.tableLotes_Traspasos_Cabecera = New Lotes_Traspasos_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableLotes_Traspasos_Cabecera)
    End Sub

    ''' <summary>
    ''' Signature for the four typed row events of the lines table. Its argument hands over the row
    ''' already cast to Lotes_Traspasos_LineasRow.
    ''' </summary>
    Public Delegate Sub Lotes_Traspasos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Lotes_Traspasos_LineasRowChangeEvent)

    ''' <summary>
    ''' Signature for the header table's typed row events, with the row already cast to
    ''' Lotes_Traspasos_CabeceraRow.
    ''' </summary>
    Public Delegate Sub Lotes_Traspasos_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Lotes_Traspasos_CabeceraRowChangeEvent)

    Partial Public Class Lotes_Traspasos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Lotes_Traspasos_LineasRow)
        ''' <summary>
        ''' Each column field holds the DataColumn made in InitClass, or found by name in InitVars
        ''' after a clone. The typed row properties read and write values through these fields.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnTrasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnFecha_Trasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnUds_Lote_Trazabilidad As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates an empty lines table with its nine columns. BeginInit and EndInit bracket the
        ''' column setup.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Lotes_Traspasos_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an existing table, never its columns or rows. Case
        ''' sensitivity, locale and namespace are taken only where they differ from those of the
        ''' source table's DataSet; otherwise the values the DataSet passes down apply. The source
        ''' table must belong to a DataSet, because its DataSet's settings are read.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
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
        ''' Column accessors hand out the cached DataColumn, for example for filters, sorts or
        ''' binding, without a name lookup.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property Trasp_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasp_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Fecha_Trasp_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Trasp_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Uds_Lote_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Lote_Trazabilidad
            End Get
        End Property

        ''' <summary>
        ''' Gives the same value as Rows.Count and is hidden from designer property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows and casts to the typed row. An index outside 0 to Count - 1 throws, just as
        ''' Rows(index) does.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Lotes_Traspasos_LineasRow
            Get
                Return CType(Me.Rows(index),Lotes_Traspasos_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging after the base class has raised the untyped RowChanging event,
        ''' so untyped handlers run first.
        ''' </summary>
        Public Event Lotes_Traspasos_LineasRowChanging As Lotes_Traspasos_LineasRowChangeEventHandler

        Public Event Lotes_Traspasos_LineasRowChanged As Lotes_Traspasos_LineasRowChangeEventHandler

        Public Event Lotes_Traspasos_LineasRowDeleting As Lotes_Traspasos_LineasRowChangeEventHandler

        Public Event Lotes_Traspasos_LineasRowDeleted As Lotes_Traspasos_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewLotes_Traspasos_LineasRow. Rows.Add refuses a row that already
        ''' belongs to a table.
        ''' </summary>
        Public Overloads Sub AddLotes_Traspasos_LineasRow(ByVal row As Lotes_Traspasos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values are set by position through ItemArray,
        ''' so the parameter order must match the column order set in InitClass: Fecha is 0, Linea
        ''' 1, and so on up to Uds_Lote_Trazabilidad at 8. No parameter can carry DBNull here; clear
        ''' a column afterwards with its SetXNull method.
        ''' </summary>
        Public Overloads Function AddLotes_Traspasos_LineasRow( _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunicaciones As Date,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal) As Lotes_Traspasos_LineasRow
            Dim rowLotes_Traspasos_LineasRow As Lotes_Traspasos_LineasRow = CType(Me.NewRow,Lotes_Traspasos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Cod_Articulo, Uds, Almacen, Lote, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, Uds_Lote_Trazabilidad}
            rowLotes_Traspasos_LineasRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, so the typed events have
            ' fired before the row is returned.
            Me.Rows.Add(rowLotes_Traspasos_LineasRow)
            Return rowLotes_Traspasos_LineasRow
        End Function

        ''' <summary>
        ''' Like the DataSet's Clone, rebinds the copy's column fields by name, so the copy's typed
        ''' column properties refer to its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Lotes_Traspasos_LineasDataTable = CType(MyBase.Clone,Lotes_Traspasos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' DataTable.Clone and Copy create their result through this method, so they return this
        ''' typed class rather than a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Lotes_Traspasos_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name. A missing name leaves that field Nothing, and any typed
        ''' property that uses it then fails when called.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnTrasp_Comunicaciones = MyBase.Columns("Trasp_Comunicaciones")
            Me.columnFecha_Trasp_Comunicaciones = MyBase.Columns("Fecha_Trasp_Comunicaciones")
            Me.columnUds_Lote_Trazabilidad = MyBase.Columns("Uds_Lote_Trazabilidad")
        End Sub

        ''' <summary>
        ''' Creates nine columns, each left nullable and with no key or constraint, so lines may
        ''' repeat any value. The order in which columns are added fixes their ordinals, and with
        ''' them the ItemArray positions used by AddLotes_Traspasos_LineasRow.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnTrasp_Comunicaciones = New Global.System.Data.DataColumn("Trasp_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Comunicaciones)
            Me.columnFecha_Trasp_Comunicaciones = New Global.System.Data.DataColumn("Fecha_Trasp_Comunicaciones", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Comunicaciones)
            Me.columnUds_Lote_Trazabilidad = New Global.System.Data.DataColumn("Uds_Lote_Trazabilidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Lote_Trazabilidad)
        End Sub

        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the result is a typed row. It stays detached
        ''' until it is added, and each column starts as DBNull because none has a default value.
        ''' </summary>
        Public Function NewLotes_Traspasos_LineasRow() As Lotes_Traspasos_LineasRow
            Return CType(Me.NewRow,Lotes_Traspasos_LineasRow)
        End Function

        ''' <summary>
        ''' Hook used by NewRow and when rows are loaded. It makes every row in this table a
        ''' Lotes_Traspasos_LineasRow, which the casts in Item and in the event overrides rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Lotes_Traspasos_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table creates, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Lotes_Traspasos_LineasRow)
        End Function

        ''' <summary>
        ''' The base method runs first and raises the untyped RowChanged event. The typed event is
        ''' then raised with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Lotes_Traspasos_LineasRowChanged(Me, New Lotes_Traspasos_LineasRowChangeEvent(CType(e.Row,Lotes_Traspasos_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order as OnRowChanged, but raised before the change is committed.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Lotes_Traspasos_LineasRowChanging(Me, New Lotes_Traspasos_LineasRowChangeEvent(CType(e.Row,Lotes_Traspasos_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after Delete. The row is then in the Deleted state, so its typed getters can no
        ''' longer read current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Lotes_Traspasos_LineasRowDeleted(Me, New Lotes_Traspasos_LineasRowChangeEvent(CType(e.Row,Lotes_Traspasos_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the delete takes effect, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Lotes_Traspasos_LineasRowDeleting(Me, New Lotes_Traspasos_LineasRowChangeEvent(CType(e.Row,Lotes_Traspasos_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that deletion at once, so the table keeps no
        ''' pending delete for a table adapter to send.
        ''' </summary>
        Public Sub RemoveLotes_Traspasos_LineasRow(ByVal row As Lotes_Traspasos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Lotes_Traspasos_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cast once in the constructor so each property reaches its column without a
        ''' name lookup.
        ''' </summary>
        Private tableLotes_Traspasos_Lineas As Lotes_Traspasos_LineasDataTable

        ''' <summary>
        ''' Rows are built through the table's NewRowFromBuilder, so Me.Table is a
        ''' Lotes_Traspasos_LineasDataTable and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLotes_Traspasos_Lineas = CType(Me.Table,Lotes_Traspasos_LineasDataTable)
        End Sub

        ''' <summary>
        ''' When the column holds DBNull, the cast throws InvalidCastException. The getter rethrows
        ''' it as StrongTypingException with the original as inner exception, so call IsFechaNull
        ''' first where the column may be empty. The setter assigns through the row indexer, which
        ''' raises the table's change events.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Follows the same pattern as Fecha: a DBNull value makes the getter throw
        ''' StrongTypingException, so check IsLineaNull first.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.UdsColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The catch turns an InvalidCastException from the cast into StrongTypingException.
        ''' IsLoteNull tells whether the column holds DBNull before it is read.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Rows from NewRow start with DBNull here, as the column has no default value, so reading
        ''' this before assigning it throws StrongTypingException.
        ''' </summary>
        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.Trasp_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Comunicaciones' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of Fecha: each date column has its own null state and its own getter check.
        ''' </summary>
        Public Property Fecha_Trasp_Comunicaciones() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.Fecha_Trasp_ComunicacionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Trasp_Comunicaciones' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.Fecha_Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Uds_Lote_Trazabilidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Lineas.Uds_Lote_TrazabilidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Lote_Trazabilidad' in table 'Lotes_Traspasos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Lineas.Uds_Lote_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull checks the current version of the row for DBNull. Run it before any getter that
        ''' could throw.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.FechaColumn)
        End Function

        ''' <summary>
        ''' Assigning DBNull is accepted because every column of this table keeps AllowDBNull at its
        ''' default of True. Like any assignment, it raises the row change events.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableLotes_Traspasos_Lineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableLotes_Traspasos_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableLotes_Traspasos_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableLotes_Traspasos_Lineas.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableLotes_Traspasos_Lineas.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableLotes_Traspasos_Lineas.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetTrasp_ComunicacionesNull()
            Me(Me.tableLotes_Traspasos_Lineas.Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Trasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.Fecha_Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetFecha_Trasp_ComunicacionesNull()
            Me(Me.tableLotes_Traspasos_Lineas.Fecha_Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_Lote_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableLotes_Traspasos_Lineas.Uds_Lote_TrazabilidadColumn)
        End Function

        Public Sub SetUds_Lote_TrazabilidadNull()
            Me(Me.tableLotes_Traspasos_Lineas.Uds_Lote_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries the typed row and the DataRowAction, such as Add, Change or Delete, for the typed
    ''' row events. Both are fixed when the object is built.
    ''' </summary>
    Public Class Lotes_Traspasos_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Lotes_Traspasos_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Lotes_Traspasos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Lotes_Traspasos_LineasRow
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

    Partial Public Class Lotes_Traspasos_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Lotes_Traspasos_CabeceraRow)

        ''' <summary>
        ''' The header table's only column, which is also its primary key.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Creates an empty header table whose single column is keyed and not nullable.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Lotes_Traspasos_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts Rows(index) to the typed header row; an index out of range throws as Rows does.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Lotes_Traspasos_CabeceraRow
            Get
                Return CType(Me.Rows(index),Lotes_Traspasos_CabeceraRow)
            End Get
        End Property

        Public Event Lotes_Traspasos_CabeceraRowChanging As Lotes_Traspasos_CabeceraRowChangeEventHandler

        Public Event Lotes_Traspasos_CabeceraRowChanged As Lotes_Traspasos_CabeceraRowChangeEventHandler

        Public Event Lotes_Traspasos_CabeceraRowDeleting As Lotes_Traspasos_CabeceraRowChangeEventHandler

        Public Event Lotes_Traspasos_CabeceraRowDeleted As Lotes_Traspasos_CabeceraRowChangeEventHandler

        Public Overloads Sub AddLotes_Traspasos_CabeceraRow(ByVal row As Lotes_Traspasos_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fecha is the primary key, so adding a date already in the table throws
        ''' ConstraintException and leaves the table unchanged. For example, two calls with the same
        ''' Date value succeed the first time and fail the second.
        ''' </summary>
        Public Overloads Function AddLotes_Traspasos_CabeceraRow(ByVal Fecha As Date) As Lotes_Traspasos_CabeceraRow
            Dim rowLotes_Traspasos_CabeceraRow As Lotes_Traspasos_CabeceraRow = CType(Me.NewRow,Lotes_Traspasos_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Fecha}
            rowLotes_Traspasos_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLotes_Traspasos_CabeceraRow)
            Return rowLotes_Traspasos_CabeceraRow
        End Function

        ''' <summary>
        ''' Searches the primary key index rather than scanning the rows, and returns Nothing when
        ''' no row has exactly this Date. Date values are compared with their time part, so a time
        ''' of day other than midnight does not match the same day's midnight value.
        ''' </summary>
        Public Function FindByFecha(ByVal Fecha As Date) As Lotes_Traspasos_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Fecha}),Lotes_Traspasos_CabeceraRow)
        End Function

        ''' <summary>
        ''' Rebinds the copy's Fecha field by name, as the lines table's Clone does.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Lotes_Traspasos_CabeceraDataTable = CType(MyBase.Clone,Lotes_Traspasos_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets Clone and Copy return the typed header table.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Lotes_Traspasos_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' A missing Fecha column leaves the field Nothing, and FechaColumn and the row's Fecha
        ''' property then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            ' The True argument makes this constraint the table's primary key, which FindByFecha
            ' needs: Rows.Find throws MissingPrimaryKeyException on a table that has none.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha}, true))
            ' Because nulls are refused, Rows.Add throws NoNullAllowedException for a row whose
            ' Fecha was never set.
            Me.columnFecha.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The new row is detached and its Fecha is DBNull until it is assigned.
        ''' </summary>
        Public Function NewLotes_Traspasos_CabeceraRow() As Lotes_Traspasos_CabeceraRow
            Return CType(Me.NewRow,Lotes_Traspasos_CabeceraRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and row loading produce Lotes_Traspasos_CabeceraRow, which Item,
        ''' FindByFecha and the event overrides cast to.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Lotes_Traspasos_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Lotes_Traspasos_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base RowChanged event is raised first, then the typed one with the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Lotes_Traspasos_CabeceraRowChanged(Me, New Lotes_Traspasos_CabeceraRowChangeEvent(CType(e.Row,Lotes_Traspasos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Lotes_Traspasos_CabeceraRowChanging(Me, New Lotes_Traspasos_CabeceraRowChangeEvent(CType(e.Row,Lotes_Traspasos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Lotes_Traspasos_CabeceraRowDeleted(Me, New Lotes_Traspasos_CabeceraRowChangeEvent(CType(e.Row,Lotes_Traspasos_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Lotes_Traspasos_CabeceraRowDeleting(Me, New Lotes_Traspasos_CabeceraRowChangeEvent(CType(e.Row,Lotes_Traspasos_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removing a row also accepts the deletion at once, which frees its Fecha value for a new
        ''' row.
        ''' </summary>
        Public Sub RemoveLotes_Traspasos_CabeceraRow(ByVal row As Lotes_Traspasos_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Lotes_Traspasos_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableLotes_Traspasos_Cabecera As Lotes_Traspasos_CabeceraDataTable

        ''' <summary>
        ''' Caches the owning header table; rows are only built through NewRowFromBuilder, so the
        ''' cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLotes_Traspasos_Cabecera = CType(Me.Table,Lotes_Traspasos_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Fecha cannot be DBNull once the row is in the table. A detached row from
        ''' NewLotes_Traspasos_CabeceraRow does start as DBNull, though, so reading it before
        ''' assigning it throws StrongTypingException. Setting a value already used by another row
        ''' in the table throws ConstraintException.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLotes_Traspasos_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Lotes_Traspasos_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLotes_Traspasos_Cabecera.FechaColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Event arguments for the header table's typed row events, holding the row and the action
    ''' fixed at construction.
    ''' </summary>
    Public Class Lotes_Traspasos_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Lotes_Traspasos_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Lotes_Traspasos_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Lotes_Traspasos_CabeceraRow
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
