Option Strict Off
Option Explicit On

'Members of the typed DataSet DsStockInicial that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsStockInicial
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the table that also sits in MyBase.Tables. InitClass sets it when
    ''' the table is created, and InitVars sets it again by name, so it must stay in step with that
    ''' collection.
    ''' </summary>
    Private tableStockInicial_Lineas As StockInicial_LineasDataTable
    ''' <summary>
    ''' Cached reference to the sub-line table, kept in step with MyBase.Tables in the same way as
    ''' the Lineas field.
    ''' </summary>
    Private tableStockInicial_Sublineas_TyC As StockInicial_Sublineas_TyCDataTable

    ''' <summary>
    ''' Cached reference to the header table, whose single column is a primary key. It is kept in
    ''' step with MyBase.Tables like the other two fields.
    ''' </summary>
    Private tableStockInicial_Cabecera As StockInicial_CabeceraDataTable

    ''' <summary>
    ''' Builds the whole schema between BeginInit and EndInit, so the three tables are added as one
    ''' initialization batch. Once this returns, each typed table property gives an empty table with
    ''' its columns already in place.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field without looking up Tables by name, so it is only accurate after
    ''' InitClass or InitVars has run. The attributes hide it from property browsers while letting
    ''' the designer serialize the table's contents.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockInicial_Lineas() As StockInicial_LineasDataTable
        Get
            Return Me.tableStockInicial_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached sub-line table, under the same rules as StockInicial_Lineas.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockInicial_Sublineas_TyC() As StockInicial_Sublineas_TyCDataTable
        Get
            Return Me.tableStockInicial_Sublineas_TyC
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached header table. FindByAlmacen on it depends on the primary key that its
    ''' InitClass sets.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property StockInicial_Cabecera() As StockInicial_CabeceraDataTable
        Get
            Return Me.tableStockInicial_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Produces a dataset with the same tables, columns and constraints but no rows, and then
    ''' repairs the typed fields of the copy.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone builds an instance of this runtime class, so the cast back to
        ' DsStockInicial holds.
        Dim cln As DsStockInicial = CType(MyBase.Clone,DsStockInicial)
        ' Re-reads the three table fields from the clone's own Tables collection. Without this
        ' step, the clone's typed properties would not return the tables the clone actually holds.
        cln.InitVars
        ' Copies the schema serialization choice onto the clone, so the clone serializes in the
        ' same way as this dataset.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(true), which rebinds the table fields and then each table's column
    ''' fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Each table field is read from Tables under its fixed name. If a name is missing, the field
    ''' becomes Nothing and the Nothing check skips that table's column rebinding. Passing False
    ''' rebinds only the table fields and leaves each table's cached columns as they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The cast needs the table stored under this name to be a StockInicial_LineasDataTable. A
        ' plain DataTable with the same name would fail here.
        Me.tableStockInicial_Lineas = CType(MyBase.Tables("StockInicial_Lineas"),StockInicial_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockInicial_Lineas) Is Nothing) Then
                Me.tableStockInicial_Lineas.InitVars
            End If
        End If
        ' The same pattern as for Lineas: rebind by name, then refresh the column fields only when
        ' asked to and only when the table exists.
        Me.tableStockInicial_Sublineas_TyC = CType(MyBase.Tables("StockInicial_Sublineas_TyC"),StockInicial_Sublineas_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockInicial_Sublineas_TyC) Is Nothing) Then
                Me.tableStockInicial_Sublineas_TyC.InitVars
            End If
        End If
        ' The header table comes last, matching the order in which InitClass adds the tables.
        Me.tableStockInicial_Cabecera = CType(MyBase.Tables("StockInicial_Cabecera"),StockInicial_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStockInicial_Cabecera) Is Nothing) Then
                Me.tableStockInicial_Cabecera.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the dataset's identity and rules, then creates and registers the tables in the order
    ''' Lineas, Sublineas_TyC, Cabecera. That order is the order of the Tables collection.
    ''' </summary>
    Private Sub InitClass()
        ' The dataset name and namespace are what XML written or read for this dataset carries.
        ' Changing them changes that XML's root element and namespace.
        Me.DataSetName = "DsStockInicial"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsStockInicial.xsd"
        ' With enforcement on, the primary key of StockInicial_Cabecera is checked on every add or
        ' change of a header row. A duplicate Almacen therefore throws ConstraintException at that
        ' moment.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of this dataset carry the full table and column schema
        ' together with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created through its parameterless constructor, which runs that table's own
        ' InitClass. It is then added to the collection so that it belongs to this dataset.
        Me.tableStockInicial_Lineas = New StockInicial_LineasDataTable()
        MyBase.Tables.Add(Me.tableStockInicial_Lineas)
        Me.tableStockInicial_Sublineas_TyC = New StockInicial_Sublineas_TyCDataTable()
        MyBase.Tables.Add(Me.tableStockInicial_Sublineas_TyC)
        Me.tableStockInicial_Cabecera = New StockInicial_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableStockInicial_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler signature for the four row events of the Lineas table. Its argument carries the
    ''' typed row and the DataRowAction from the base notification.
    ''' </summary>
    Public Delegate Sub StockInicial_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As StockInicial_LineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the row events of the Sublineas_TyC table, carrying that table's typed
    ''' row.
    ''' </summary>
    Public Delegate Sub StockInicial_Sublineas_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As StockInicial_Sublineas_TyCRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the row events of the Cabecera table, carrying the header's typed row.
    ''' </summary>
    Public Delegate Sub StockInicial_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As StockInicial_CabeceraRowChangeEvent)

    Partial Public Class StockInicial_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockInicial_LineasRow)
        ''' <summary>
        ''' Column fields are set by InitClass when the table is built from scratch, and by InitVars
        ''' when the columns come from elsewhere, such as a clone. Every typed row property reads
        ''' and writes through these fields.
        ''' </summary>
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnPrecio_Unitario As Global.System.Data.DataColumn
        Private columnPrecio_Total As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnArticulo_Trazabilidad As Global.System.Data.DataColumn
        Private columnUds_Lote_Trazabilidad As Global.System.Data.DataColumn
        Private columnArticulo_NSerie As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table before InitClass, so the columns are added to a table that already has
        ''' its final name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "StockInicial_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies naming and locale settings from an existing table so this typed table can stand
        ''' in for it. table.DataSet is read without a Nothing check, so the source must already
        ''' belong to a DataSet. No columns are created here, so the column fields stay Nothing
        ''' until InitVars runs against columns added later.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value; otherwise this table keeps inheriting them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. For example, two cultures both named es-ES
            ' count as equal, and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, whatever the dataset's values are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each column accessor returns its cached DataColumn. The row properties use these to
        ''' index values without a lookup by name.
        ''' </summary>
        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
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

        Public ReadOnly Property Precio_UnitarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Unitario
            End Get
        End Property

        Public ReadOnly Property Precio_TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Total
            End Get
        End Property

        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property Articulo_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Uds_Lote_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Lote_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Articulo_NSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_NSerie
            End Get
        End Property

        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        ''' <summary>
        ''' The same number as Rows.Count, hidden from property browsers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position and casts the result. An index outside 0 to Count-1 throws from
        ''' the Rows collection. The cast holds because NewRowFromBuilder makes every row of this
        ''' table a StockInicial_LineasRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As StockInicial_LineasRow
            Get
                Return CType(Me.Rows(index),StockInicial_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by OnRowChanging after the table's plain RowChanging event, so plain subscribers
        ''' are notified first.
        ''' </summary>
        Public Event StockInicial_LineasRowChanging As StockInicial_LineasRowChangeEventHandler

        ''' <summary>
        ''' Raised by OnRowChanged after the matching base event, for adds and for edits alike.
        ''' </summary>
        Public Event StockInicial_LineasRowChanged As StockInicial_LineasRowChangeEventHandler

        Public Event StockInicial_LineasRowDeleting As StockInicial_LineasRowChangeEventHandler

        Public Event StockInicial_LineasRowDeleted As StockInicial_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row obtained from NewStockInicial_LineasRow. A row that already belongs to a
        ''' table is rejected by the Rows collection.
        ''' </summary>
        Public Overloads Sub AddStockInicial_LineasRow(ByVal row As StockInicial_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. Values are placed into ItemArray by position, so the
        ''' parameter order must match the column order set by InitClass. Precio_Total is stored as
        ''' passed, because its column has no expression. For example, Uds 4, Precio_Unitario 2.50
        ''' and Precio_Total 0 leave 0 in the row, not 10.
        ''' </summary>
        Public Overloads Function AddStockInicial_LineasRow( _
                    ByVal Almacen As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Precio_Unitario As Decimal,  _
                    ByVal Precio_Total As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal Articulo_TyC As Boolean) As StockInicial_LineasRow
            Dim rowStockInicial_LineasRow As StockInicial_LineasRow = CType(Me.NewRow,StockInicial_LineasRow)
            ' The order is Almacen, Linea, Cod_Articulo, Uds, Precio_Unitario, Precio_Total, Lote,
            ' then Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Articulo_NSerie, Articulo_TyC.
            ' Reordering either this list or the columns would shift values into the wrong
            ' columns.
            Dim columnValuesArray() As Object = New Object() {Almacen, Linea, Cod_Articulo, Uds, Precio_Unitario, Precio_Total, Lote, Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Articulo_NSerie, Articulo_TyC}
            rowStockInicial_LineasRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, which reach the typed
            ' events through the overrides below.
            Me.Rows.Add(rowStockInicial_LineasRow)
            Return rowStockInicial_LineasRow
        End Function

        ''' <summary>
        ''' The clone keeps the columns but not the rows. InitVars then rebinds the column fields by
        ''' name, so row properties on the clone read the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StockInicial_LineasDataTable = CType(MyBase.Clone,StockInicial_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base cloning and copying produce this typed class instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StockInicial_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name. A name that is not present leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnPrecio_Unitario = MyBase.Columns("Precio_Unitario")
            Me.columnPrecio_Total = MyBase.Columns("Precio_Total")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnArticulo_Trazabilidad = MyBase.Columns("Articulo_Trazabilidad")
            Me.columnUds_Lote_Trazabilidad = MyBase.Columns("Uds_Lote_Trazabilidad")
            Me.columnArticulo_NSerie = MyBase.Columns("Articulo_NSerie")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
        End Sub

        ''' <summary>
        ''' Creates the eleven columns in the order AddStockInicial_LineasRow relies on. None of
        ''' them sets AllowDBNull, a key or a default, so every column accepts DBNull and a new row
        ''' starts with DBNull in all of them. Duplicate rows are allowed.
        ''' </summary>
        Private Sub InitClass()
            ' MappingType.Element writes the column as a child element in the dataset's XML.
            ' Nothing as the third argument means the column has no expression.
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnPrecio_Unitario = New Global.System.Data.DataColumn("Precio_Unitario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Unitario)
            Me.columnPrecio_Total = New Global.System.Data.DataColumn("Precio_Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Total)
            ' Lote is the only text column. The rest are Decimal amounts and Boolean flags.
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnArticulo_Trazabilidad = New Global.System.Data.DataColumn("Articulo_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Trazabilidad)
            Me.columnUds_Lote_Trazabilidad = New Global.System.Data.DataColumn("Uds_Lote_Trazabilidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Lote_Trazabilidad)
            Me.columnArticulo_NSerie = New Global.System.Data.DataColumn("Articulo_NSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_NSerie)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
        End Sub

        ''' <summary>
        ''' NewRow returns a detached row that holds each column's default, which is DBNull here.
        ''' The row joins the table only when it is passed to AddStockInicial_LineasRow.
        ''' </summary>
        Public Function NewStockInicial_LineasRow() As StockInicial_LineasRow
            Return CType(Me.NewRow,StockInicial_LineasRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, which makes every row of the table the typed class that the casts
        ''' elsewhere assume.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StockInicial_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table holds.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StockInicial_LineasRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so subscribers to the plain RowChanged event are notified
        ''' before those of the typed event. e.Row can be cast because rows come from
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StockInicial_LineasRowChanged(Me, New StockInicial_LineasRowChangeEvent(CType(e.Row,StockInicial_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Notifies before the change is applied, once the base RowChanging event has been raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StockInicial_LineasRowChanging(Me, New StockInicial_LineasRowChangeEvent(CType(e.Row,StockInicial_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once a row is deleted. The row's current values are then gone, so reading its
        ''' typed properties throws from the base DataRow.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StockInicial_LineasRowDeleted(Me, New StockInicial_LineasRowChangeEvent(CType(e.Row,StockInicial_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before a delete takes effect, when the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StockInicial_LineasRowDeleting(Me, New StockInicial_LineasRowChangeEvent(CType(e.Row,StockInicial_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table completely instead of leaving it marked
        ''' Deleted. No pending deletion remains for a later update, unlike calling Delete on the
        ''' row.
        ''' </summary>
        Public Sub RemoveStockInicial_LineasRow(ByVal row As StockInicial_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class StockInicial_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Set once from the table that built this row. All getters and setters index through that
        ''' table's column fields.
        ''' </summary>
        Private tableStockInicial_Lineas As StockInicial_LineasDataTable

        ''' <summary>
        ''' Reached only through the table's NewRowFromBuilder, so Me.Table is a
        ''' StockInicial_LineasDataTable and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockInicial_Lineas = CType(Me.Table,StockInicial_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Every getter in this class works the same way. The raw value is cast, DBNull makes the
        ''' cast throw InvalidCastException, and that is rethrown as StrongTypingException naming
        ''' the column. A fresh row holds DBNull everywhere, so call IsAlmacenNull first when the
        ''' value may be unset.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's change events. Lineas has no
                ' constraints, so any Decimal is accepted, including one that repeats another
                ' row's.
                Me(Me.tableStockInicial_Lineas.AlmacenColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Articulo is a Decimal like the other numeric columns, so reading it never gives a
        ''' string code.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.UdsColumn) = value
            End Set
        End Property

        Public Property Precio_Unitario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.Precio_UnitarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Unitario' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.Precio_UnitarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored total as written. Nothing in this class keeps it equal to Uds times
        ''' Precio_Unitario.
        ''' </summary>
        Public Property Precio_Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.Precio_TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Total' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.Precio_TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Even as a String column, Lote throws on DBNull instead of returning Nothing. An empty
        ''' string that was stored explicitly reads back as an empty string.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull is not read as False. An unset flag throws, so IsArticulo_TrazabilidadNull is the
        ''' way to tell an unset flag from False.
        ''' </summary>
        Public Property Articulo_Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.Articulo_TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Trazabilidad' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.Articulo_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds_Lote_Trazabilidad is a separate Decimal from Uds. No code here relates the two
        ''' values.
        ''' </summary>
        Public Property Uds_Lote_Trazabilidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.Uds_Lote_TrazabilidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Lote_Trazabilidad' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.Uds_Lote_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Articulo_NSerie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.Articulo_NSerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_NSerie' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.Articulo_NSerieColumn) = value
            End Set
        End Property

        Public Property Articulo_TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Lineas.Articulo_TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_TyC' in table 'StockInicial_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull tests the current value for DBNull, which makes it the guard to use before the
        ''' typed getter.
        ''' </summary>
        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.AlmacenColumn)
        End Function

        ''' <summary>
        ''' Convert.DBNull is DBNull.Value. After this call, IsAlmacenNull returns True and the
        ''' Almacen getter throws.
        ''' </summary>
        Public Sub SetAlmacenNull()
            Me(Me.tableStockInicial_Lineas.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableStockInicial_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableStockInicial_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableStockInicial_Lineas.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecio_UnitarioNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.Precio_UnitarioColumn)
        End Function

        Public Sub SetPrecio_UnitarioNull()
            Me(Me.tableStockInicial_Lineas.Precio_UnitarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecio_TotalNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.Precio_TotalColumn)
        End Function

        Public Sub SetPrecio_TotalNull()
            Me(Me.tableStockInicial_Lineas.Precio_TotalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers tell a missing Lote from one stored as an empty string.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableStockInicial_Lineas.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.Articulo_TrazabilidadColumn)
        End Function

        Public Sub SetArticulo_TrazabilidadNull()
            Me(Me.tableStockInicial_Lineas.Articulo_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_Lote_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.Uds_Lote_TrazabilidadColumn)
        End Function

        Public Sub SetUds_Lote_TrazabilidadNull()
            Me(Me.tableStockInicial_Lineas.Uds_Lote_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_NSerieNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.Articulo_NSerieColumn)
        End Function

        Public Sub SetArticulo_NSerieNull()
            Me(Me.tableStockInicial_Lineas.Articulo_NSerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The last flag column. The same rules apply as for the other Is/Set null pairs.
        ''' </summary>
        Public Function IsArticulo_TyCNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Lineas.Articulo_TyCColumn)
        End Function

        Public Sub SetArticulo_TyCNull()
            Me(Me.tableStockInicial_Lineas.Articulo_TyCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Carries a typed row and an action. The table's OnRow overrides create one for each
    ''' notification, and the values never change after construction.
    ''' </summary>
    Public Class StockInicial_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StockInicial_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores both values as passed. The tables always pass the row from the base event, cast
        ''' to the typed class.
        ''' </summary>
        Public Sub New(ByVal row As StockInicial_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As StockInicial_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction from the base event, passed through unchanged, for example Add,
        ''' Change, Delete or Commit.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class StockInicial_Sublineas_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockInicial_Sublineas_TyCRow)
        ''' <summary>
        ''' Seven columns: Almacen, Linea, Cod_Articulo and Uds share their names with Lineas, and
        ''' D1, D2 and D3 are added. The dataset's InitClass adds no relation between the two
        ''' tables.
        ''' </summary>
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table and builds its columns inside BeginInit and EndInit, as the Lineas table
        ''' does.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "StockInicial_Sublineas_TyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table under the same rules as the Lineas constructor.
        ''' The source must belong to a DataSet, and no columns are created here.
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
        ''' Returns the cached column. It is Nothing until InitClass or InitVars has set it.
        ''' </summary>
        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access with a cast to the typed row. Out-of-range indexes throw from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As StockInicial_Sublineas_TyCRow
            Get
                Return CType(Me.Rows(index),StockInicial_Sublineas_TyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterpart of RowChanging, raised by OnRowChanging after the base event.
        ''' </summary>
        Public Event StockInicial_Sublineas_TyCRowChanging As StockInicial_Sublineas_TyCRowChangeEventHandler

        Public Event StockInicial_Sublineas_TyCRowChanged As StockInicial_Sublineas_TyCRowChangeEventHandler

        Public Event StockInicial_Sublineas_TyCRowDeleting As StockInicial_Sublineas_TyCRowChangeEventHandler

        Public Event StockInicial_Sublineas_TyCRowDeleted As StockInicial_Sublineas_TyCRowChangeEventHandler

        Public Overloads Sub AddStockInicial_Sublineas_TyCRow(ByVal row As StockInicial_Sublineas_TyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Positional like its Lineas counterpart, in the order Almacen, Linea, Cod_Articulo, D1,
        ''' D2, D3, Uds. For example, (1, 10, 500, 38, 0, 0, 2) stores D1 38 and Uds 2. Nothing
        ''' checks these values against a Lineas row with the same Almacen, Linea and Cod_Articulo.
        ''' </summary>
        Public Overloads Function AddStockInicial_Sublineas_TyCRow( _
                    ByVal Almacen As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Uds As Decimal) As StockInicial_Sublineas_TyCRow
            Dim rowStockInicial_Sublineas_TyCRow As StockInicial_Sublineas_TyCRow = CType(Me.NewRow,StockInicial_Sublineas_TyCRow)
            ' Must keep the column order of InitClass. Swapping D3 and Uds here would swap the
            ' stored values silently, because both are Decimal.
            Dim columnValuesArray() As Object = New Object() {Almacen, Linea, Cod_Articulo, D1, D2, D3, Uds}
            rowStockInicial_Sublineas_TyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStockInicial_Sublineas_TyCRow)
            Return rowStockInicial_Sublineas_TyCRow
        End Function

        ''' <summary>
        ''' InitVars rebinds D1, D2, D3 and the other column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StockInicial_Sublineas_TyCDataTable = CType(MyBase.Clone,StockInicial_Sublineas_TyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StockInicial_Sublineas_TyCDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all seven column fields by name. Any missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        ''' <summary>
        ''' Seven Decimal columns with no key, no null rule and no default. Repeated rows with equal
        ''' values are accepted, and every column starts as DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
        End Sub

        Public Function NewStockInicial_Sublineas_TyCRow() As StockInicial_Sublineas_TyCRow
            Return CType(Me.NewRow,StockInicial_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Ensures that every row created by NewRow is a StockInicial_Sublineas_TyCRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StockInicial_Sublineas_TyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StockInicial_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed one, with the row cast to the sub-line class.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StockInicial_Sublineas_TyCRowChanged(Me, New StockInicial_Sublineas_TyCRowChangeEvent(CType(e.Row,StockInicial_Sublineas_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StockInicial_Sublineas_TyCRowChanging(Me, New StockInicial_Sublineas_TyCRowChangeEvent(CType(e.Row,StockInicial_Sublineas_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StockInicial_Sublineas_TyCRowDeleted(Me, New StockInicial_Sublineas_TyCRowChangeEvent(CType(e.Row,StockInicial_Sublineas_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StockInicial_Sublineas_TyCRowDeleting(Me, New StockInicial_Sublineas_TyCRowChangeEvent(CType(e.Row,StockInicial_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row outright, so no pending deletion is left behind.
        ''' </summary>
        Public Sub RemoveStockInicial_Sublineas_TyCRow(ByVal row As StockInicial_Sublineas_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class StockInicial_Sublineas_TyCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Set once from the owning table when the row is built.
        ''' </summary>
        Private tableStockInicial_Sublineas_TyC As StockInicial_Sublineas_TyCDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder of the sub-line table calls this, so the cast of Me.Table holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockInicial_Sublineas_TyC = CType(Me.Table,StockInicial_Sublineas_TyCDataTable)
        End Sub

        ''' <summary>
        ''' Throws StrongTypingException when Almacen is DBNull, the state a new row starts in.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Sublineas_TyC.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'StockInicial_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Sublineas_TyC.AlmacenColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Sublineas_TyC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'StockInicial_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Sublineas_TyC.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Sublineas_TyC.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'StockInicial_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Sublineas_TyC.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1, D2 and D3 are independent Decimal columns. Each one throws on DBNull and can be
        ''' cleared separately.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Sublineas_TyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'StockInicial_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Sublineas_TyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Sublineas_TyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'StockInicial_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Sublineas_TyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Sublineas_TyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'StockInicial_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Sublineas_TyC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Holds the units recorded on this sub-line. Reading it throws while the value is DBNull.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Sublineas_TyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'StockInicial_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableStockInicial_Sublineas_TyC.UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Use this before the Almacen getter on rows whose columns may not have been filled.
        ''' </summary>
        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Sublineas_TyC.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableStockInicial_Sublineas_TyC.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Sublineas_TyC.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableStockInicial_Sublineas_TyC.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Sublineas_TyC.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableStockInicial_Sublineas_TyC.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when D1 holds DBNull, which lets callers skip a missing value instead of catching
        ''' StrongTypingException.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Sublineas_TyC.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tableStockInicial_Sublineas_TyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Sublineas_TyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableStockInicial_Sublineas_TyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Sublineas_TyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableStockInicial_Sublineas_TyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableStockInicial_Sublineas_TyC.UdsColumn)
        End Function

        ''' <summary>
        ''' Clears Uds back to DBNull. The getter throws afterwards until a value is set again.
        ''' </summary>
        Public Sub SetUdsNull()
            Me(Me.tableStockInicial_Sublineas_TyC.UdsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Row-and-action pair for sub-line notifications, created once per event by the table.
    ''' </summary>
    Public Class StockInicial_Sublineas_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StockInicial_Sublineas_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As StockInicial_Sublineas_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As StockInicial_Sublineas_TyCRow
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

    Partial Public Class StockInicial_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of StockInicial_CabeceraRow)

        ''' <summary>
        ''' The only column. Unlike the columns of the other two tables, it is a primary key and
        ''' does not accept DBNull.
        ''' </summary>
        Private columnAlmacen As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the key column inside BeginInit and EndInit. This table has no constructor that
        ''' copies settings from an existing table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "StockInicial_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access with a cast. It does not search by Almacen; FindByAlmacen does that.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As StockInicial_CabeceraRow
            Get
                Return CType(Me.Rows(index),StockInicial_CabeceraRow)
            End Get
        End Property

        Public Event StockInicial_CabeceraRowChanging As StockInicial_CabeceraRowChangeEventHandler

        Public Event StockInicial_CabeceraRowChanged As StockInicial_CabeceraRowChangeEventHandler

        Public Event StockInicial_CabeceraRowDeleting As StockInicial_CabeceraRowChangeEventHandler

        Public Event StockInicial_CabeceraRowDeleted As StockInicial_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Adding a row whose Almacen is DBNull or already used is rejected by the table's
        ''' constraints.
        ''' </summary>
        Public Overloads Sub AddStockInicial_CabeceraRow(ByVal row As StockInicial_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' For example, calling this with 3 when a row with Almacen 3 already exists throws
        ''' ConstraintException from Rows.Add. Almacen is the primary key and constraints are
        ''' enforced, so the new row is not kept.
        ''' </summary>
        Public Overloads Function AddStockInicial_CabeceraRow(ByVal Almacen As Decimal) As StockInicial_CabeceraRow
            Dim rowStockInicial_CabeceraRow As StockInicial_CabeceraRow = CType(Me.NewRow,StockInicial_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Almacen}
            rowStockInicial_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowStockInicial_CabeceraRow)
            Return rowStockInicial_CabeceraRow
        End Function

        ''' <summary>
        ''' Rows.Find searches on the primary key set in InitClass and returns Nothing when no row
        ''' matches. For example, FindByAlmacen(7) on an empty table returns Nothing.
        ''' </summary>
        Public Function FindByAlmacen(ByVal Almacen As Decimal) As StockInicial_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Almacen}),StockInicial_CabeceraRow)
        End Function

        ''' <summary>
        ''' The clone keeps the unique constraint, and InitVars rebinds the column field to the
        ''' clone's column.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As StockInicial_CabeceraDataTable = CType(MyBase.Clone,StockInicial_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New StockInicial_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the single column field by name. If Almacen is missing, the field is left
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnAlmacen = MyBase.Columns("Almacen")
        End Sub

        ''' <summary>
        ''' Creates the column, makes it the primary key and forbids DBNull. This is the only table
        ''' in the dataset with any constraint.
        ''' </summary>
        Private Sub InitClass()
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            ' Passing True as the third argument makes this constraint the table's PrimaryKey,
            ' which FindByAlmacen needs. It also rejects a second row with the same Almacen.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAlmacen}, true))
            ' A primary key already rules out DBNull, and this line states it again. A new row
            ' must therefore get an Almacen value before Rows.Add, or the add throws.
            Me.columnAlmacen.AllowDBNull = false
        End Sub

        Public Function NewStockInicial_CabeceraRow() As StockInicial_CabeceraRow
            Return CType(Me.NewRow,StockInicial_CabeceraRow)
        End Function

        ''' <summary>
        ''' Ensures that every row created by NewRow is a StockInicial_CabeceraRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New StockInicial_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(StockInicial_CabeceraRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed event with the row cast to the header class.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent StockInicial_CabeceraRowChanged(Me, New StockInicial_CabeceraRowChangeEvent(CType(e.Row,StockInicial_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent StockInicial_CabeceraRowChanging(Me, New StockInicial_CabeceraRowChangeEvent(CType(e.Row,StockInicial_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent StockInicial_CabeceraRowDeleted(Me, New StockInicial_CabeceraRowChangeEvent(CType(e.Row,StockInicial_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent StockInicial_CabeceraRowDeleting(Me, New StockInicial_CabeceraRowChangeEvent(CType(e.Row,StockInicial_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaching the header row frees its Almacen value, so a later row may use it again.
        ''' </summary>
        Public Sub RemoveStockInicial_CabeceraRow(ByVal row As StockInicial_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class StockInicial_CabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Set once from the owning header table.
        ''' </summary>
        Private tableStockInicial_Cabecera As StockInicial_CabeceraDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder of the header table calls this, so the cast of Me.Table holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStockInicial_Cabecera = CType(Me.Table,StockInicial_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' There are no Is/Set null helpers here, because the column refuses DBNull. The catch can
        ''' still fire on a detached new row that has not yet been given an Almacen.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableStockInicial_Cabecera.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'StockInicial_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing Almacen to a value another row already has throws ConstraintException,
                ' because the key is checked on each change.
                Me(Me.tableStockInicial_Cabecera.AlmacenColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Row-and-action pair for header notifications, built once per event by the table.
    ''' </summary>
    Public Class StockInicial_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As StockInicial_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values as passed. The table supplies the row from the base event, cast to
        ''' the header class.
        ''' </summary>
        Public Sub New(ByVal row As StockInicial_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The row the notification is about, typed as a header row.
        ''' </summary>
        Public ReadOnly Property Row() As StockInicial_CabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action from the base event, passed through unchanged.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
