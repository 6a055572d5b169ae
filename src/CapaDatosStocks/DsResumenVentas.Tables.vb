Option Strict Off
Option Explicit On

'Members of the typed DataSet DsResumenVentas that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsResumenVentas
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each field caches the typed table that is also registered in the base Tables collection
    ''' under its TableName. InitClass creates and registers the tables, and InitVars reads them
    ''' back by name after cloning. The field and the collection entry must be the same object. If
    ''' they diverged, the public property would hand out a table whose rows are not part of this
    ''' DataSet, so constraint checks, serialization and merges would not see them.
    ''' </summary>
    Private tableResumenVentas_Lineas As ResumenVentas_LineasDataTable
    Private tableResumenVentas_Sublineas As ResumenVentas_SublineasDataTable
    Private tableResumenVentas_Lotes As ResumenVentas_LotesDataTable
    Private tableVentas_Movimientos_Stock_Lotes As Ventas_Movimientos_Stock_LotesDataTable
    Private tableVentas_Movimientos_Stock_TyC As Ventas_Movimientos_Stock_TyCDataTable

    ''' <summary>
    ''' These two fields follow the same caching rule as the five above. Their tables declare
    ''' primary-key constraints in their own InitClass. That is why they offer Find methods and
    ''' reject duplicate keys while EnforceConstraints is on.
    ''' </summary>
    Private tableResumenVentas_Cabecera As ResumenVentas_CabeceraDataTable
    Private tableVentas_Movimientos_Stock As Ventas_Movimientos_StockDataTable

    ''' <summary>
    ''' Builds the full schema at construction. BeginInit and EndInit bracket InitClass so the
    ''' DataSet treats the setup of its properties and tables as one initialization step. Callers
    ''' receive a DataSet with every table present and empty. Rows arrive later through fills or the
    ''' typed Add methods.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field without looking anything up in Tables. Browsable(false) hides the
    ''' table from property grids. Content visibility tells the designer to serialize the table's
    ''' contents rather than a reference to it. Every table property below carries the same pair of
    ''' attributes.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResumenVentas_Lineas() As ResumenVentas_LineasDataTable
        Get
            Return Me.tableResumenVentas_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Like every table property here, this reads only the field. After Clone it returns the right
    ''' table only because Clone calls InitVars on the copy before handing it back.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResumenVentas_Sublineas() As ResumenVentas_SublineasDataTable
        Get
            Return Me.tableResumenVentas_Sublineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResumenVentas_Lotes() As ResumenVentas_LotesDataTable
        Get
            Return Me.tableResumenVentas_Lotes
        End Get
    End Property

    ''' <summary>
    ''' The table behind this property has a four-column key of Fecha, Almacen, Articulo and Lote,
    ''' declared in its InitClass. Code that fills it must supply distinct key combinations, or the
    ''' insert is stopped while constraints are enforced.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ventas_Movimientos_Stock_Lotes() As Ventas_Movimientos_Stock_LotesDataTable
        Get
            Return Me.tableVentas_Movimientos_Stock_Lotes
        End Get
    End Property

    ''' <summary>
    ''' The table returned here has the columns Fecha, Almacen, Articulo, D1, D2, D3 and Uds and
    ''' declares no key. Repeated rows with identical values are all kept.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ventas_Movimientos_Stock_TyC() As Ventas_Movimientos_Stock_TyCDataTable
        Get
            Return Me.tableVentas_Movimientos_Stock_TyC
        End Get
    End Property

    ''' <summary>
    ''' Returns the header table keyed by Fecha and Terminal; FindByFechaTerminal on it resolves at
    ''' most one row per pair.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ResumenVentas_Cabecera() As ResumenVentas_CabeceraDataTable
        Get
            Return Me.tableResumenVentas_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Returns the table keyed by Fecha, Almacen and Articulo, which holds at most one row per
    ''' combination while constraints are enforced.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ventas_Movimientos_Stock() As Ventas_Movimientos_StockDataTable
        Get
            Return Me.tableVentas_Movimientos_Stock
        End Get
    End Property

    ''' <summary>
    ''' Produces a structural copy: DataSet.Clone copies tables, columns and constraints but no
    ''' rows. InitVars then rebinds the copy's fields to the tables in the copy's own Tables
    ''' collection, found by name. As a result the copy's typed properties never return this
    ''' instance's tables.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsResumenVentas = CType(MyBase.Clone,DsResumenVentas)
        cln.InitVars
        ' SchemaSerializationMode is set on the copy explicitly so the clone serializes its schema
        ' the same way as this instance.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Parameterless overload used by Clone. Passing True makes each table also rebind its column
    ''' fields, which a freshly copied table needs before its column accessors and row properties
    ''' can work.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Rebinds each table field by looking the table up by name in the base Tables collection.
    ''' CType on a missing entry yields Nothing, and the Nothing checks then skip the table-level
    ''' InitVars, so a missing table leaves its field Nothing instead of failing. A table present
    ''' under the right name but of another type makes CType throw InvalidCastException. With
    ''' initTable False only these DataSet-level fields change; the column fields inside each table
    ''' stay as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup string must equal the TableName assigned in the table's constructor. Renaming
        ' one without the other leaves this field Nothing and the typed property returning
        ' Nothing.
        Me.tableResumenVentas_Lineas = CType(MyBase.Tables("ResumenVentas_Lineas"),ResumenVentas_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResumenVentas_Lineas) Is Nothing) Then
                Me.tableResumenVentas_Lineas.InitVars
            End If
        End If
        Me.tableResumenVentas_Sublineas = CType(MyBase.Tables("ResumenVentas_Sublineas"),ResumenVentas_SublineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResumenVentas_Sublineas) Is Nothing) Then
                Me.tableResumenVentas_Sublineas.InitVars
            End If
        End If
        Me.tableResumenVentas_Lotes = CType(MyBase.Tables("ResumenVentas_Lotes"),ResumenVentas_LotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResumenVentas_Lotes) Is Nothing) Then
                Me.tableResumenVentas_Lotes.InitVars
            End If
        End If
        Me.tableVentas_Movimientos_Stock_Lotes = CType(MyBase.Tables("Ventas_Movimientos_Stock_Lotes"),Ventas_Movimientos_Stock_LotesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVentas_Movimientos_Stock_Lotes) Is Nothing) Then
                Me.tableVentas_Movimientos_Stock_Lotes.InitVars
            End If
        End If
        Me.tableVentas_Movimientos_Stock_TyC = CType(MyBase.Tables("Ventas_Movimientos_Stock_TyC"),Ventas_Movimientos_Stock_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVentas_Movimientos_Stock_TyC) Is Nothing) Then
                Me.tableVentas_Movimientos_Stock_TyC.InitVars
            End If
        End If
        ' Every step is an independent name lookup, so their order does not matter. One missing
        ' table does not stop the others from being rebound.
        Me.tableResumenVentas_Cabecera = CType(MyBase.Tables("ResumenVentas_Cabecera"),ResumenVentas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResumenVentas_Cabecera) Is Nothing) Then
                Me.tableResumenVentas_Cabecera.InitVars
            End If
        End If
        Me.tableVentas_Movimientos_Stock = CType(MyBase.Tables("Ventas_Movimientos_Stock"),Ventas_Movimientos_StockDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVentas_Movimientos_Stock) Is Nothing) Then
                Me.tableVentas_Movimientos_Stock.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-level settings and creates the seven tables. DataSetName becomes the root
    ''' element name when the DataSet is written as XML, and Namespace with the empty Prefix
    ''' qualifies that XML. IncludeSchema makes serialization carry the schema together with the
    ''' data.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsResumenVentas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsResumenVentas.xsd"
        ' With EnforceConstraints on, unique keys are checked as rows are added or changed. For
        ' example, adding a second header row with the same Fecha and Terminal as an existing one
        ' throws ConstraintException immediately. Turning this off defers the check until it is
        ' switched back on, at which point existing violations throw.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is constructed and then registered with Tables.Add, so from here on the field
        ' and the collection entry are the same object. Tables.Add throws DuplicateNameException
        ' for a name already present, so every TableName must be unique within the DataSet.
        Me.tableResumenVentas_Lineas = New ResumenVentas_LineasDataTable()
        MyBase.Tables.Add(Me.tableResumenVentas_Lineas)
        Me.tableResumenVentas_Sublineas = New ResumenVentas_SublineasDataTable()
        MyBase.Tables.Add(Me.tableResumenVentas_Sublineas)
        Me.tableResumenVentas_Lotes = New ResumenVentas_LotesDataTable()
        MyBase.Tables.Add(Me.tableResumenVentas_Lotes)
        Me.tableVentas_Movimientos_Stock_Lotes = New Ventas_Movimientos_Stock_LotesDataTable()
        MyBase.Tables.Add(Me.tableVentas_Movimientos_Stock_Lotes)
        Me.tableVentas_Movimientos_Stock_TyC = New Ventas_Movimientos_Stock_TyCDataTable()
        MyBase.Tables.Add(Me.tableVentas_Movimientos_Stock_TyC)
        Me.tableResumenVentas_Cabecera = New ResumenVentas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableResumenVentas_Cabecera)
        Me.tableVentas_Movimientos_Stock = New Ventas_Movimientos_StockDataTable()
        MyBase.Tables.Add(Me.tableVentas_Movimientos_Stock)
    End Sub

    ''' <summary>
    ''' One delegate per table, shaped like the standard event pattern but with typed arguments.
    ''' Handlers receive the typed row and its DataRowAction without casting. The tables that
    ''' declare typed Changing, Changed, Deleting and Deleted events raise them through the matching
    ''' delegate.
    ''' </summary>
    Public Delegate Sub ResumenVentas_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As ResumenVentas_LineasRowChangeEvent)

    Public Delegate Sub ResumenVentas_SublineasRowChangeEventHandler(ByVal sender As Object, ByVal e As ResumenVentas_SublineasRowChangeEvent)

    Public Delegate Sub ResumenVentas_LotesRowChangeEventHandler(ByVal sender As Object, ByVal e As ResumenVentas_LotesRowChangeEvent)

    Public Delegate Sub Ventas_Movimientos_Stock_LotesRowChangeEventHandler(ByVal sender As Object, ByVal e As Ventas_Movimientos_Stock_LotesRowChangeEvent)

    Public Delegate Sub Ventas_Movimientos_Stock_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As Ventas_Movimientos_Stock_TyCRowChangeEvent)

    ''' <summary>
    ''' The header and stock-movement delegates have the same shape. Their events fire from the On*
    ''' overrides in those tables, after the base DataTable events.
    ''' </summary>
    Public Delegate Sub ResumenVentas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As ResumenVentas_CabeceraRowChangeEvent)
    Public Delegate Sub Ventas_Movimientos_StockRowChangeEventHandler(ByVal sender As Object, ByVal e As Ventas_Movimientos_StockRowChangeEvent)

    Partial Public Class ResumenVentas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResumenVentas_LineasRow)

        ''' <summary>
        ''' TableName is set before InitClass, so the name that InitVars on the DataSet searches for
        ''' is fixed from the start. BeginInit and EndInit bracket the column setup done by
        ''' InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ResumenVentas_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds a typed table that mirrors the settings of an existing table, copying only what
        ''' differs from the owning DataSet. CaseSensitive, Locale and Namespace are copied only
        ''' when the source table overrides the DataSet's value, so an untouched setting keeps
        ''' following the DataSet. Prefix and MinimumCapacity are always copied. The source must
        ''' belong to a DataSet; otherwise table.DataSet is Nothing and the first comparison throws
        ''' NullReferenceException. No columns or rows are copied here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, the culture name. A table using es-ES
            ' inside a DataSet using en-US keeps es-ES, while equal names leave Locale inherited
            ' from the DataSet.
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
        ''' Column accessors return fields set by InitClass or InitVars. Before either runs, or when
        ''' InitVars finds no column under the name, they return Nothing.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Num_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Serie
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        ''' <summary>
        ''' The cost columns are exposed only as DataColumn objects. Their type and nullability come
        ''' from the column definition, not from this accessor.
        ''' </summary>
        Public ReadOnly Property Coste_PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_PMC
            End Get
        End Property

        Public ReadOnly Property Coste_UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_UPC
            End Get
        End Property

        Public ReadOnly Property Uds_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Suplementos
            End Get
        End Property

        Public ReadOnly Property Total_PVP_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_PVP_Suplementos
            End Get
        End Property

        Public ReadOnly Property Coste_PMC_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_PMC_Suplementos
            End Get
        End Property

        Public ReadOnly Property Coste_UPC_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_UPC_Suplementos
            End Get
        End Property

        Public ReadOnly Property Uds_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Pendientes
            End Get
        End Property

        ''' <summary>
        ''' The row class below reads TyC through this column and casts the stored value to Boolean.
        ''' </summary>
        Public ReadOnly Property TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyC
            End Get
        End Property

        ''' <summary>
        ''' Returns the column cached in columnD1; the row property D1 reads and writes its value
        ''' through this accessor.
        ''' </summary>
        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property
    End Class

    Partial Public Class ResumenVentas_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table the row belongs to. It is cached once at construction so every property
        ''' reaches its column object without casting Table on each access.
        ''' </summary>
        Private tableResumenVentas_Lineas As ResumenVentas_LineasDataTable

        ''' <summary>
        ''' Rows are created by the table through a DataRowBuilder, which is why this constructor is
        ''' Friend. The cast assumes the builder's table is a ResumenVentas_LineasDataTable and
        ''' throws InvalidCastException otherwise.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResumenVentas_Lineas = CType(Me.Table,ResumenVentas_LineasDataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                ' The value is cast straight to Date with no Try block. If the column holds
                ' DBNull, the caller gets a plain InvalidCastException, not the
                ' StrongTypingException raised by the row classes of the other tables.
                Return CType(Me(Me.tableResumenVentas_Lineas.FechaColumn),Date)
            End Get
            Set
                ' Assigning through the row indexer converts the value to the column type. For a
                ' row already in the table it raises the column and row change events, and any key
                ' constraint on the table is checked while EnforceConstraints is on.
                Me(Me.tableResumenVentas_Lineas.FechaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Cod_ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.TipoColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.TipoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds is read as Decimal. As with every getter in this class, a DBNull value surfaces as
        ''' InvalidCastException from the CType.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.UdsColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.UdsColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.TotalColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.TotalColumn) = value
            End Set
        End Property

        Public Property Num_Serie() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Num_SerieColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Num_SerieColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.AlmacenColumn) = value
            End Set
        End Property

        Public Property Coste_PMC() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Coste_PMCColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Coste_PMCColumn) = value
            End Set
        End Property

        Public Property Coste_UPC() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Coste_UPCColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Coste_UPCColumn) = value
            End Set
        End Property

        Public Property Uds_Suplementos() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Uds_SuplementosColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Uds_SuplementosColumn) = value
            End Set
        End Property

        Public Property Total_PVP_Suplementos() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Total_PVP_SuplementosColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Total_PVP_SuplementosColumn) = value
            End Set
        End Property

        Public Property Coste_PMC_Suplementos() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Coste_PMC_SuplementosColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Coste_PMC_SuplementosColumn) = value
            End Set
        End Property

        Public Property Coste_UPC_Suplementos() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Coste_UPC_SuplementosColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Coste_UPC_SuplementosColumn) = value
            End Set
        End Property

        Public Property Uds_Pendientes() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.Uds_PendientesColumn),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.Uds_PendientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TyC is stored as Boolean, and CType fails on DBNull the same way as in the Decimal
        ''' getters.
        ''' </summary>
        Public Property TyC() As Boolean
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.TyCColumn),Boolean)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.TyCColumn) = value
            End Set
        End Property

        Public Property D1() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.D1Column),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.D1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' D2 and D3 read through the table's D2Column and D3Column accessors, so those columns
        ''' must be bound before the row is read.
        ''' </summary>
        Public Property D2() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.D2Column),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.D3Column),Decimal)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.D3Column) = value
            End Set
        End Property

        Public Property Weblink() As Boolean
            Get
                Return CType(Me(Me.tableResumenVentas_Lineas.WeblinkColumn),Boolean)
            End Get
            Set
                Me(Me.tableResumenVentas_Lineas.WeblinkColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Typed event arguments carrying the affected row and the DataRowAction that triggered the
    ''' event. The constructor stores both values and the properties only read them, so an instance
    ''' does not change after creation.
    ''' </summary>
    Public Class ResumenVentas_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResumenVentas_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row and action come from the base DataRowChangeEventArgs; the table casts the row to
        ''' its typed class before building this object.
        ''' </summary>
        Public Sub New(ByVal row As ResumenVentas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ResumenVentas_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action tells the handler what happened: Add when a row enters the table, Change after a
        ''' value edit, Delete for a deletion, Commit after AcceptChanges.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class ResumenVentas_SublineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResumenVentas_SublineasRow)

        ''' <summary>
        ''' Column properties return the fields bound by InitClass or InitVars. This table has
        ''' fourteen columns, all Decimal except Fecha.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSublinea
            End Get
        End Property

        Public ReadOnly Property Tipo_Desglose_SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose_Sublinea
            End Get
        End Property

        Public ReadOnly Property Cod_Articulo_SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo_Sublinea
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property Coste_PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_PMC
            End Get
        End Property

        Public ReadOnly Property Coste_UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste_UPC
            End Get
        End Property

        Public ReadOnly Property Uds_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Pendientes
            End Get
        End Property

        ''' <summary>
        ''' Count mirrors Rows.Count. That includes rows marked Deleted, which stay in the
        ''' collection until changes are accepted. Browsable(false) keeps the property out of
        ''' property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed indexer over Rows. An index outside 0 to Count-1 throws from the Rows
        ''' collection. The cast holds because NewRowFromBuilder makes every row of this table a
        ''' ResumenVentas_SublineasRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResumenVentas_SublineasRow
            Get
                Return CType(Me.Rows(index),ResumenVentas_SublineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events. The On* overrides below raise them after the base DataTable events
        ''' have run.
        ''' </summary>
        Public Event ResumenVentas_SublineasRowChanging As ResumenVentas_SublineasRowChangeEventHandler

        Public Event ResumenVentas_SublineasRowChanged As ResumenVentas_SublineasRowChangeEventHandler

        Public Event ResumenVentas_SublineasRowDeleting As ResumenVentas_SublineasRowChangeEventHandler

        Public Event ResumenVentas_SublineasRowDeleted As ResumenVentas_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Appends a row obtained from NewResumenVentas_SublineasRow. Rows.Add throws
        ''' ArgumentException for a row that belongs to another table or is already in this one.
        ''' </summary>
        Public Overloads Sub AddResumenVentas_SublineasRow(ByVal row As ResumenVentas_SublineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and appends a row in one call and returns it. The parameter order follows
        ''' the column order in InitClass exactly, which is what lets the ItemArray assignment below
        ''' put each value in its column.
        ''' </summary>
        Public Overloads Function AddResumenVentas_SublineasRow( _
                    ByVal Fecha As Date,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Sublinea As Decimal,  _
                    ByVal Tipo_Desglose_Sublinea As Decimal,  _
                    ByVal Cod_Articulo_Sublinea As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Coste_PMC As Decimal,  _
                    ByVal Coste_UPC As Decimal,  _
                    ByVal Uds_Pendientes As Decimal) As ResumenVentas_SublineasRow
            Dim rowResumenVentas_SublineasRow As ResumenVentas_SublineasRow = CType(Me.NewRow,ResumenVentas_SublineasRow)
            ' The array is positional: index 0 goes to Fecha, index 4 to Sublinea, index 7 to Uds
            ' and index 13 to Uds_Pendientes, matching the order in which InitClass adds the
            ' columns. Reordering columns without reordering this array would store values in the
            ' wrong columns. Where types differ, such as a Date landing in a Decimal column, the
            ' assignment fails instead.
            Dim columnValuesArray() As Object = New Object() {Fecha, Terminal, Cod_Articulo, Linea, Sublinea, Tipo_Desglose_Sublinea, Cod_Articulo_Sublinea, Uds, Precio, Total, Almacen, Coste_PMC, Coste_UPC, Uds_Pendientes}
            ' ItemArray is set while the row is still detached, so no row events fire yet. A value
            ' that cannot be converted to its column type throws here, and nothing is added.
            rowResumenVentas_SublineasRow.ItemArray = columnValuesArray
            ' Rows.Add attaches the row in the Added state and raises RowChanging and RowChanged
            ' with DataRowAction.Add. These reach the typed events through the overrides below.
            Me.Rows.Add(rowResumenVentas_SublineasRow)
            Return rowResumenVentas_SublineasRow
        End Function

        ''' <summary>
        ''' DataTable.Clone copies columns and constraints but no rows, and creates the copy through
        ''' CreateInstance. InitVars then binds the copy's column fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResumenVentas_SublineasDataTable = CType(MyBase.Clone,ResumenVentas_SublineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create instances of this typed class when cloning or copying. If it
        ''' returned a plain DataTable, the CType in Clone would throw.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResumenVentas_SublineasDataTable()
        End Function

        ''' <summary>
        ''' Rebinds every column field by name. A column missing from the collection leaves its
        ''' field Nothing, and the accessor and row property using it then fail at first use.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
            Me.columnTipo_Desglose_Sublinea = MyBase.Columns("Tipo_Desglose_Sublinea")
            Me.columnCod_Articulo_Sublinea = MyBase.Columns("Cod_Articulo_Sublinea")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnCoste_PMC = MyBase.Columns("Coste_PMC")
            Me.columnCoste_UPC = MyBase.Columns("Coste_UPC")
            Me.columnUds_Pendientes = MyBase.Columns("Uds_Pendientes")
        End Sub

        ''' <summary>
        ''' Defines fourteen columns in a fixed order. All allow DBNull and none forms a key, so the
        ''' table accepts duplicate rows and has no Find method. The value-list overload of
        ''' AddResumenVentas_SublineasRow relies on this order.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSublinea = New Global.System.Data.DataColumn("Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSublinea)
            Me.columnTipo_Desglose_Sublinea = New Global.System.Data.DataColumn("Tipo_Desglose_Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose_Sublinea)
            Me.columnCod_Articulo_Sublinea = New Global.System.Data.DataColumn("Cod_Articulo_Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo_Sublinea)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnCoste_PMC = New Global.System.Data.DataColumn("Coste_PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_PMC)
            Me.columnCoste_UPC = New Global.System.Data.DataColumn("Coste_UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste_UPC)
            Me.columnUds_Pendientes = New Global.System.Data.DataColumn("Uds_Pendientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Pendientes)
        End Sub

        ''' <summary>
        ''' Returns a detached typed row whose values start as DBNull, since no column defaults are
        ''' set. The row joins the table only when passed to AddResumenVentas_SublineasRow.
        ''' </summary>
        Public Function NewResumenVentas_SublineasRow() As ResumenVentas_SublineasRow
            Return CType(Me.NewRow,ResumenVentas_SublineasRow)
        End Function

        ''' <summary>
        ''' The base class calls this for NewRow and when loading rows, which is what makes every
        ''' row of this table a ResumenVentas_SublineasRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResumenVentas_SublineasRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class so the base table builds row arrays of this type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResumenVentas_SublineasRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so listeners on the plain RowChanged event are called
        ''' before listeners on the typed event. The cast holds for any row built by
        ''' NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ResumenVentas_SublineasRowChanged(Me, New ResumenVentas_SublineasRowChangeEvent(CType(e.Row,ResumenVentas_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception thrown by a RowChanging handler, typed or not, propagates out of the add or
        ''' edit that caused it.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ResumenVentas_SublineasRowChanging(Me, New ResumenVentas_SublineasRowChangeEvent(CType(e.Row,ResumenVentas_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted fires after the row is marked deleted. Reading its current values at that point
        ''' throws DeletedRowInaccessibleException, so handlers that need data read the Original
        ''' version when the row has one.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ResumenVentas_SublineasRowDeleted(Me, New ResumenVentas_SublineasRowChangeEvent(CType(e.Row,ResumenVentas_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires before the row state changes, so the row's values can still be read
        ''' normally in these handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ResumenVentas_SublineasRowDeleting(Me, New ResumenVentas_SublineasRowChangeEvent(CType(e.Row,ResumenVentas_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending deletion
        ''' remains for a data adapter to apply. The row's Delete method keeps the deletion pending
        ''' instead.
        ''' </summary>
        Public Sub RemoveResumenVentas_SublineasRow(ByVal row As ResumenVentas_SublineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ResumenVentas_SublineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning typed table, cached so each accessor below reaches its DataColumn directly.
        ''' </summary>
        Private tableResumenVentas_Sublineas As ResumenVentas_SublineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResumenVentas_Sublineas = CType(Me.Table,ResumenVentas_SublineasDataTable)
        End Sub

        ''' <summary>
        ''' Reads the value and casts it to Date. When the column holds DBNull the CType throws
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' inner exception. Calling IsFechaNull first avoids that. Any other cast failure is
        ''' reported with the same DBNull message.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date argument can never carry DBNull, so clearing the value goes through
                ' SetFechaNull instead of this setter.
                Me(Me.tableResumenVentas_Sublineas.FechaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Sublinea follows the same read pattern. No key spans Fecha, Terminal, Cod_Articulo,
        ''' Linea and Sublinea, so two rows with equal values in all of them are allowed.
        ''' </summary>
        Public Property Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sublinea' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.SublineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo_Desglose_Sublinea is kept as a Decimal, and the table places no range or
        ''' nullability rule on it.
        ''' </summary>
        Public Property Tipo_Desglose_Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.Tipo_Desglose_SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose_Sublinea' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.Tipo_Desglose_SublineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo_Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.Cod_Articulo_SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo_Sublinea' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.Cod_Articulo_SublineaColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.UdsColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.TotalColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.AlmacenColumn) = value
            End Set
        End Property

        Public Property Coste_PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.Coste_PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coste_PMC' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.Coste_PMCColumn) = value
            End Set
        End Property

        Public Property Coste_UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.Coste_UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coste_UPC' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.Coste_UPCColumn) = value
            End Set
        End Property

        Public Property Uds_Pendientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Sublineas.Uds_PendientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Pendientes' in table 'ResumenVentas_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Sublineas.Uds_PendientesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the stored value is DBNull. For example, right after
        ''' NewResumenVentas_SublineasRow every column is DBNull, so IsFechaNull returns True and
        ''' the Fecha getter would throw until a value is assigned.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.FechaColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value, after which IsFechaNull returns True. On a row already in the table
        ''' this raises the usual change events.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableResumenVentas_Sublineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableResumenVentas_Sublineas.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableResumenVentas_Sublineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableResumenVentas_Sublineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSublineaNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.SublineaColumn)
        End Function

        Public Sub SetSublineaNull()
            Me(Me.tableResumenVentas_Sublineas.SublineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_Desglose_SublineaNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.Tipo_Desglose_SublineaColumn)
        End Function

        Public Sub SetTipo_Desglose_SublineaNull()
            Me(Me.tableResumenVentas_Sublineas.Tipo_Desglose_SublineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_Articulo_SublineaNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.Cod_Articulo_SublineaColumn)
        End Function

        Public Sub SetCod_Articulo_SublineaNull()
            Me(Me.tableResumenVentas_Sublineas.Cod_Articulo_SublineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Decimal columns have the same Is/Set pair. Calling the Is method first is how a
        ''' nullable column is read without risking StrongTypingException.
        ''' </summary>
        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableResumenVentas_Sublineas.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableResumenVentas_Sublineas.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableResumenVentas_Sublineas.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableResumenVentas_Sublineas.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoste_PMCNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.Coste_PMCColumn)
        End Function

        Public Sub SetCoste_PMCNull()
            Me(Me.tableResumenVentas_Sublineas.Coste_PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoste_UPCNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.Coste_UPCColumn)
        End Function

        Public Sub SetCoste_UPCNull()
            Me(Me.tableResumenVentas_Sublineas.Coste_UPCColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Last Is/Set pair of the row. Every column of this table accepts DBNull, and each has
        ''' such a pair.
        ''' </summary>
        Public Function IsUds_PendientesNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Sublineas.Uds_PendientesColumn)
        End Function

        Public Sub SetUds_PendientesNull()
            Me(Me.tableResumenVentas_Sublineas.Uds_PendientesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the four Sublineas events. The row and action are fixed at construction
    ''' and only read afterwards.
    ''' </summary>
    Public Class ResumenVentas_SublineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResumenVentas_SublineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As ResumenVentas_SublineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ResumenVentas_SublineasRow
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

    Partial Public Class ResumenVentas_LotesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResumenVentas_LotesRow)
        ''' <summary>
        ''' Column fields of the lot table. InitClass creates them and InitVars refreshes them by
        ''' name after a clone.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnSublinea As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnN_Serie As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnUds_Pendientes As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is fixed before InitClass runs, so the DataSet-level InitVars can find
        ''' this table under "ResumenVentas_Lotes".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ResumenVentas_Lotes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings-copying constructor as in the lines table. Only values that differ from
        ''' the owning DataSet are copied, and table.DataSet must not be Nothing.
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSublinea
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        ''' <summary>
        ''' Lote is a String column. The row's Lote getter casts to String, and a DBNull value fails
        ''' there.
        ''' </summary>
        Public ReadOnly Property LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote
            End Get
        End Property

        Public ReadOnly Property N_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Serie
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property Uds_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Pendientes
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ResumenVentas_LotesRow
            Get
                Return CType(Me.Rows(index),ResumenVentas_LotesRow)
            End Get
        End Property

        Public Event ResumenVentas_LotesRowChanging As ResumenVentas_LotesRowChangeEventHandler

        Public Event ResumenVentas_LotesRowChanged As ResumenVentas_LotesRowChangeEventHandler

        Public Event ResumenVentas_LotesRowDeleting As ResumenVentas_LotesRowChangeEventHandler

        Public Event ResumenVentas_LotesRowDeleted As ResumenVentas_LotesRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewResumenVentas_LotesRow on this table. A row from another table
        ''' is refused by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddResumenVentas_LotesRow(ByVal row As ResumenVentas_LotesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Appends a lot row in one call. The ten arguments must follow column order. Lote and
        ''' N_Serie are strings, Fecha is a Date, and the rest are Decimal.
        ''' </summary>
        Public Overloads Function AddResumenVentas_LotesRow( _
                    ByVal Fecha As Date,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Sublinea As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal N_Serie As String,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Uds_Pendientes As Decimal) As ResumenVentas_LotesRow
            Dim rowResumenVentas_LotesRow As ResumenVentas_LotesRow = CType(Me.NewRow,ResumenVentas_LotesRow)
            ' Example: AddResumenVentas_LotesRow(f, 1, 500, 3, 0, 2, "L1", "S1", 1, 0) stores 3 in
            ' Linea, 0 in Sublinea, 2 in Uds and L1 in Lote. That is because position 3 is Linea,
            ' 5 is Uds and 6 is Lote in this array.
            Dim columnValuesArray() As Object = New Object() {Fecha, Terminal, Cod_Articulo, Linea, Sublinea, Uds, Lote, N_Serie, Almacen, Uds_Pendientes}
            rowResumenVentas_LotesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResumenVentas_LotesRow)
            Return rowResumenVentas_LotesRow
        End Function

        ''' <summary>
        ''' The base Clone copies the ten columns without rows. InitVars points the copy's column
        ''' fields at the copy's columns so its accessors do not return Nothing.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResumenVentas_LotesDataTable = CType(MyBase.Clone,ResumenVentas_LotesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResumenVentas_LotesDataTable()
        End Function

        ''' <summary>
        ''' Name lookup per column. A column renamed in InitClass but not here would leave its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnN_Serie = MyBase.Columns("N_Serie")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnUds_Pendientes = MyBase.Columns("Uds_Pendientes")
        End Sub

        ''' <summary>
        ''' Ten columns, no key and no AllowDBNull restriction. Lote and N_Serie are typed String,
        ''' while codes and quantities are Decimal.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSublinea = New Global.System.Data.DataColumn("Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSublinea)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnN_Serie = New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnUds_Pendientes = New Global.System.Data.DataColumn("Uds_Pendientes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Pendientes)
        End Sub

        Public Function NewResumenVentas_LotesRow() As ResumenVentas_LotesRow
            Return CType(Me.NewRow,ResumenVentas_LotesRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and loading produce ResumenVentas_LotesRow instances, which the typed
        ''' indexer and events cast to.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResumenVentas_LotesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResumenVentas_LotesRow)
        End Function

        ''' <summary>
        ''' Base RowChanged listeners run first, then the typed ResumenVentas_LotesRowChanged event
        ''' with the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ResumenVentas_LotesRowChanged(Me, New ResumenVentas_LotesRowChangeEvent(CType(e.Row,ResumenVentas_LotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ResumenVentas_LotesRowChanging(Me, New ResumenVentas_LotesRowChangeEvent(CType(e.Row,ResumenVentas_LotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ResumenVentas_LotesRowDeleted(Me, New ResumenVentas_LotesRowChangeEvent(CType(e.Row,ResumenVentas_LotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ResumenVentas_LotesRowDeleting(Me, New ResumenVentas_LotesRowChangeEvent(CType(e.Row,ResumenVentas_LotesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection without leaving a Deleted row behind. The row's
        ''' Delete method keeps a pending deletion instead.
        ''' </summary>
        Public Sub RemoveResumenVentas_LotesRow(ByVal row As ResumenVentas_LotesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ResumenVentas_LotesRow
        Inherits Global.System.Data.DataRow
        Private tableResumenVentas_Lotes As ResumenVentas_LotesDataTable

        ''' <summary>
        ''' The row caches its typed table from the builder's table. Every property below depends on
        ''' that cast holding.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResumenVentas_Lotes = CType(Me.Table,ResumenVentas_LotesDataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.FechaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.TerminalColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.LineaColumn) = value
            End Set
        End Property

        Public Property Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sublinea' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.SublineaColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lote is text. CType from DBNull to String fails with InvalidCastException, which is
        ''' wrapped as StrongTypingException. Checking IsLoteNull first avoids the exception when a
        ''' lot may be absent.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' N_Serie is read the same way as Lote, and IsN_SerieNull guards a missing value.
        ''' </summary>
        Public Property N_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.N_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.N_SerieColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.AlmacenColumn) = value
            End Set
        End Property

        Public Property Uds_Pendientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Lotes.Uds_PendientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Pendientes' in table 'ResumenVentas_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Lotes.Uds_PendientesColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableResumenVentas_Lotes.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableResumenVentas_Lotes.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableResumenVentas_Lotes.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableResumenVentas_Lotes.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSublineaNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.SublineaColumn)
        End Function

        Public Sub SetSublineaNull()
            Me(Me.tableResumenVentas_Lotes.SublineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableResumenVentas_Lotes.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks for DBNull before Lote is read. Since this table has no key, a null Lote breaks
        ''' no constraint.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.LoteColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value in Lote; the setter of Lote cannot do this through a String argument
        ''' holding a real value.
        ''' </summary>
        Public Sub SetLoteNull()
            Me(Me.tableResumenVentas_Lotes.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsN_SerieNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.N_SerieColumn)
        End Function

        Public Sub SetN_SerieNull()
            Me(Me.tableResumenVentas_Lotes.N_SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableResumenVentas_Lotes.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_PendientesNull() As Boolean
            Return Me.IsNull(Me.tableResumenVentas_Lotes.Uds_PendientesColumn)
        End Function

        Public Sub SetUds_PendientesNull()
            Me(Me.tableResumenVentas_Lotes.Uds_PendientesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the lot table; they carry the typed row and the DataRowAction reported
    ''' by the base event.
    ''' </summary>
    Public Class ResumenVentas_LotesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ResumenVentas_LotesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As ResumenVentas_LotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ResumenVentas_LotesRow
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

    Partial Public Class Ventas_Movimientos_Stock_LotesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ventas_Movimientos_Stock_LotesRow)
        ''' <summary>
        ''' Column fields of the lot movement table. Four of them form its primary key in InitClass.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before the columns and the key constraint are created in
        ''' InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Ventas_Movimientos_Stock_Lotes"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table that belongs to a DataSet. Columns,
        ''' the key and rows are not copied here.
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        ''' <summary>
        ''' This table names the article column Articulo, while the summary tables use Cod_Articulo.
        ''' Code moving values between them must map the names.
        ''' </summary>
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Ventas_Movimientos_Stock_LotesRow
            Get
                Return CType(Me.Rows(index),Ventas_Movimientos_Stock_LotesRow)
            End Get
        End Property

        Public Event Ventas_Movimientos_Stock_LotesRowChanging As Ventas_Movimientos_Stock_LotesRowChangeEventHandler

        Public Event Ventas_Movimientos_Stock_LotesRowChanged As Ventas_Movimientos_Stock_LotesRowChangeEventHandler

        Public Event Ventas_Movimientos_Stock_LotesRowDeleting As Ventas_Movimientos_Stock_LotesRowChangeEventHandler

        Public Event Ventas_Movimientos_Stock_LotesRowDeleted As Ventas_Movimientos_Stock_LotesRowChangeEventHandler

        ''' <summary>
        ''' Appending a row whose key duplicates an existing row throws ConstraintException while
        ''' constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddVentas_Movimientos_Stock_LotesRow(ByVal row As Ventas_Movimientos_Stock_LotesRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and appends a movement row in one call. Fecha, Almacen, Articulo and Lote are
        ''' the key; Uds is the only value outside it.
        ''' </summary>
        Public Overloads Function AddVentas_Movimientos_Stock_LotesRow( _
                    ByVal Fecha As Date,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Uds As Decimal) As Ventas_Movimientos_Stock_LotesRow
            Dim rowVentas_Movimientos_Stock_LotesRow As Ventas_Movimientos_Stock_LotesRow = CType(Me.NewRow,Ventas_Movimientos_Stock_LotesRow)
            ' Positions 0 to 3 are the key columns in key order, and position 4 is Uds.
            Dim columnValuesArray() As Object = New Object() {Fecha, Almacen, Articulo, Lote, Uds}
            rowVentas_Movimientos_Stock_LotesRow.ItemArray = columnValuesArray
            ' Rows.Add checks the key. Rows (f, 1, 500, L1) and (f, 1, 500, L2) can coexist, but a
            ' second (f, 1, 500, L1) throws ConstraintException and is not added.
            Me.Rows.Add(rowVentas_Movimientos_Stock_LotesRow)
            Return rowVentas_Movimientos_Stock_LotesRow
        End Function

        ''' <summary>
        ''' The key constraint is copied along with the columns by DataTable.Clone, so Find keeps
        ''' working on the copy once InitVars has rebound the column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ventas_Movimientos_Stock_LotesDataTable = CType(MyBase.Clone,Ventas_Movimientos_Stock_LotesDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Looks the row up through the primary key. Values must be passed in key order: Fecha,
        ''' Almacen, Articulo, Lote. Returns Nothing when no row matches. Fecha matches only when
        ''' the date and time are equal.
        ''' </summary>
        Public Function FindByFechaAlmacenArticuloLote(ByVal Fecha As Date, ByVal Almacen As Decimal, ByVal Articulo As Decimal, ByVal Lote As String) As Ventas_Movimientos_Stock_LotesRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Almacen, Articulo, Lote}),Ventas_Movimientos_Stock_LotesRow)
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ventas_Movimientos_Stock_LotesDataTable()
        End Function

        ''' <summary>
        ''' Only the column fields are refreshed here. Constraints belong to the columns collection
        ''' that the base class copies.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            ' Adds Constraint1 over Fecha, Almacen, Articulo and Lote. The final True makes it the
            ' primary key, which Rows.Find in FindByFechaAlmacenArticuloLote searches. Without a
            ' primary key, Find throws MissingPrimaryKeyException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnAlmacen, Me.columnArticulo, Me.columnLote}, true))
        End Sub

        Public Function NewVentas_Movimientos_Stock_LotesRow() As Ventas_Movimientos_Stock_LotesRow
            Return CType(Me.NewRow,Ventas_Movimientos_Stock_LotesRow)
        End Function

        ''' <summary>
        ''' Every row of this table is built here as a Ventas_Movimientos_Stock_LotesRow, which
        ''' keeps the casts in Item, Find and the event overrides valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ventas_Movimientos_Stock_LotesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ventas_Movimientos_Stock_LotesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ventas_Movimientos_Stock_LotesRowChanged(Me, New Ventas_Movimientos_Stock_LotesRowChangeEvent(CType(e.Row,Ventas_Movimientos_Stock_LotesRow), e.Action))
        End Sub

        ''' <summary>
        ''' The typed Changing event fires after the base one. An exception from either handler
        ''' aborts the add or change in progress.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ventas_Movimientos_Stock_LotesRowChanging(Me, New Ventas_Movimientos_Stock_LotesRowChangeEvent(CType(e.Row,Ventas_Movimientos_Stock_LotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ventas_Movimientos_Stock_LotesRowDeleted(Me, New Ventas_Movimientos_Stock_LotesRowChangeEvent(CType(e.Row,Ventas_Movimientos_Stock_LotesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ventas_Movimientos_Stock_LotesRowDeleting(Me, New Ventas_Movimientos_Stock_LotesRowChangeEvent(CType(e.Row,Ventas_Movimientos_Stock_LotesRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row without leaving it in Deleted state, and its key becomes free for a new
        ''' row at once.
        ''' </summary>
        Public Sub RemoveVentas_Movimientos_Stock_LotesRow(ByVal row As Ventas_Movimientos_Stock_LotesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Ventas_Movimientos_Stock_LotesRow
        Inherits Global.System.Data.DataRow
        Private tableVentas_Movimientos_Stock_Lotes As Ventas_Movimientos_Stock_LotesDataTable

        ''' <summary>
        ''' Caches the owning typed table for the property accessors below.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVentas_Movimientos_Stock_Lotes = CType(Me.Table,Ventas_Movimientos_Stock_LotesDataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_Lotes.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Ventas_Movimientos_Stock_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_Lotes.FechaColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_Lotes.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'Ventas_Movimientos_Stock_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_Lotes.AlmacenColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_Lotes.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Ventas_Movimientos_Stock_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_Lotes.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lote is part of the key here. Reading it on a detached row that was never filled throws
        ''' StrongTypingException, because the value is still DBNull.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_Lotes.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Ventas_Movimientos_Stock_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_Lotes.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds sits outside the key and can be changed freely without affecting Find or the
        ''' constraint.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_Lotes.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Ventas_Movimientos_Stock_Lotes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_Lotes.UdsColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_Lotes.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableVentas_Movimientos_Stock_Lotes.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_Lotes.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableVentas_Movimientos_Stock_Lotes.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_Lotes.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableVentas_Movimientos_Stock_Lotes.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' IsLoteNull can be True only on a detached row, or on a row not yet checked against the
        ''' key.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_Lotes.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableVentas_Movimientos_Stock_Lotes.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_Lotes.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableVentas_Movimientos_Stock_Lotes.UdsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the lot movement table; they carry the row and the action passed by the
    ''' base event.
    ''' </summary>
    Public Class Ventas_Movimientos_Stock_LotesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Ventas_Movimientos_Stock_LotesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Ventas_Movimientos_Stock_LotesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Ventas_Movimientos_Stock_LotesRow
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

    Partial Public Class Ventas_Movimientos_Stock_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ventas_Movimientos_Stock_TyCRow)
        ''' <summary>
        ''' Column fields of the TyC movement table. None of them is part of a key.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnArticulo As Global.System.Data.DataColumn
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must stay "Ventas_Movimientos_Stock_TyC", because that is the name the
        ''' DataSet-level InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Ventas_Movimientos_Stock_TyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Mirrors the locale, case sensitivity and namespace of an existing table only where they
        ''' differ from its DataSet. Prefix and MinimumCapacity are copied unconditionally.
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' Accessor for the D1 column. It returns Nothing until InitClass or InitVars has bound
        ''' columnD1.
        ''' </summary>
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Ventas_Movimientos_Stock_TyCRow
            Get
                Return CType(Me.Rows(index),Ventas_Movimientos_Stock_TyCRow)
            End Get
        End Property

        Public Event Ventas_Movimientos_Stock_TyCRowChanging As Ventas_Movimientos_Stock_TyCRowChangeEventHandler

        Public Event Ventas_Movimientos_Stock_TyCRowChanged As Ventas_Movimientos_Stock_TyCRowChangeEventHandler

        Public Event Ventas_Movimientos_Stock_TyCRowDeleting As Ventas_Movimientos_Stock_TyCRowChangeEventHandler

        Public Event Ventas_Movimientos_Stock_TyCRowDeleted As Ventas_Movimientos_Stock_TyCRowChangeEventHandler

        ''' <summary>
        ''' Appends a row created by NewVentas_Movimientos_Stock_TyCRow. With no key declared, no
        ''' duplicate check applies.
        ''' </summary>
        Public Overloads Sub AddVentas_Movimientos_Stock_TyCRow(ByVal row As Ventas_Movimientos_Stock_TyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and appends a row from seven values in column order.
        ''' </summary>
        Public Overloads Function AddVentas_Movimientos_Stock_TyCRow( _
                    ByVal Fecha As Date,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Articulo As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Uds As Decimal) As Ventas_Movimientos_Stock_TyCRow
            Dim rowVentas_Movimientos_Stock_TyCRow As Ventas_Movimientos_Stock_TyCRow = CType(Me.NewRow,Ventas_Movimientos_Stock_TyCRow)
            ' Order is Fecha, Almacen, Articulo, D1, D2, D3, Uds. Values (f, 2, 700, 1, 0, 0, 5)
            ' put 2 in Almacen, 700 in Articulo and 5 in Uds.
            Dim columnValuesArray() As Object = New Object() {Fecha, Almacen, Articulo, D1, D2, D3, Uds}
            rowVentas_Movimientos_Stock_TyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVentas_Movimientos_Stock_TyCRow)
            Return rowVentas_Movimientos_Stock_TyCRow
        End Function

        ''' <summary>
        ''' A column-only copy. InitVars binds the copy's seven column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ventas_Movimientos_Stock_TyCDataTable = CType(MyBase.Clone,Ventas_Movimientos_Stock_TyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ventas_Movimientos_Stock_TyCDataTable()
        End Function

        ''' <summary>
        ''' Refreshes the seven column fields by name. Any name not found leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        ''' <summary>
        ''' Seven columns and no key. Unlike the lot movement table, this one neither rejects
        ''' repeated Fecha, Almacen and Articulo combinations nor supports Rows.Find.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
        End Sub

        Public Function NewVentas_Movimientos_Stock_TyCRow() As Ventas_Movimientos_Stock_TyCRow
            Return CType(Me.NewRow,Ventas_Movimientos_Stock_TyCRow)
        End Function

        ''' <summary>
        ''' Builds typed rows for NewRow and for loading, so every row in Rows is a
        ''' Ventas_Movimientos_Stock_TyCRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ventas_Movimientos_Stock_TyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ventas_Movimientos_Stock_TyCRow)
        End Function

        ''' <summary>
        ''' Raises the typed Changed event after the base handlers, with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ventas_Movimientos_Stock_TyCRowChanged(Me, New Ventas_Movimientos_Stock_TyCRowChangeEvent(CType(e.Row,Ventas_Movimientos_Stock_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ventas_Movimientos_Stock_TyCRowChanging(Me, New Ventas_Movimientos_Stock_TyCRowChangeEvent(CType(e.Row,Ventas_Movimientos_Stock_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ventas_Movimientos_Stock_TyCRowDeleted(Me, New Ventas_Movimientos_Stock_TyCRowChangeEvent(CType(e.Row,Ventas_Movimientos_Stock_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ventas_Movimientos_Stock_TyCRowDeleting(Me, New Ventas_Movimientos_Stock_TyCRowChangeEvent(CType(e.Row,Ventas_Movimientos_Stock_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately. No Deleted state remains for later processing.
        ''' </summary>
        Public Sub RemoveVentas_Movimientos_Stock_TyCRow(ByVal row As Ventas_Movimientos_Stock_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Ventas_Movimientos_Stock_TyCRow
        Inherits Global.System.Data.DataRow
        Private tableVentas_Movimientos_Stock_TyC As Ventas_Movimientos_Stock_TyCDataTable

        ''' <summary>
        ''' Caches the owning table so D1, D2, D3 and the other properties reach their columns
        ''' directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVentas_Movimientos_Stock_TyC = CType(Me.Table,Ventas_Movimientos_Stock_TyCDataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_TyC.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Ventas_Movimientos_Stock_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_TyC.FechaColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_TyC.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'Ventas_Movimientos_Stock_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_TyC.AlmacenColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_TyC.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Ventas_Movimientos_Stock_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_TyC.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1 is read like the other Decimal columns; a DBNull value raises StrongTypingException,
        ''' and IsD1Null checks for it first.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_TyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'Ventas_Movimientos_Stock_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_TyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_TyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'Ventas_Movimientos_Stock_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_TyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_TyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'Ventas_Movimientos_Stock_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_TyC.D3Column) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock_TyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Ventas_Movimientos_Stock_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock_TyC.UdsColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_TyC.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableVentas_Movimientos_Stock_TyC.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_TyC.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableVentas_Movimientos_Stock_TyC.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_TyC.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableVentas_Movimientos_Stock_TyC.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True while D1 holds DBNull, for example on a row just created by
        ''' NewVentas_Movimientos_Stock_TyCRow.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_TyC.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tableVentas_Movimientos_Stock_TyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_TyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableVentas_Movimientos_Stock_TyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_TyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableVentas_Movimientos_Stock_TyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableVentas_Movimientos_Stock_TyC.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableVentas_Movimientos_Stock_TyC.UdsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the TyC table, holding the affected row and its action.
    ''' </summary>
    Public Class Ventas_Movimientos_Stock_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Ventas_Movimientos_Stock_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Ventas_Movimientos_Stock_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Ventas_Movimientos_Stock_TyCRow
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

    Partial Public Class ResumenVentas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResumenVentas_CabeceraRow)

        ''' <summary>
        ''' Column fields of the header table. Fecha and Terminal form its key.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        ''' <summary>
        ''' Boolean column; it stays nullable because InitClass restricts only Fecha and Terminal.
        ''' </summary>
        Private columnActualizado_Todo As Global.System.Data.DataColumn

        Private columnFecha_Ultima_Actualizacion As Global.System.Data.DataColumn

        Private columnFecha_Ultima_Desactualizacion As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name set here is what FindByFechaTerminal callers reach through the
        ''' ResumenVentas_Cabecera property of the DataSet.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ResumenVentas_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        ''' <summary>
        ''' Returns the Boolean column read by the row's Actualizado_Todo property.
        ''' </summary>
        Public ReadOnly Property Actualizado_TodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualizado_Todo
            End Get
        End Property

        Public ReadOnly Property Fecha_Ultima_ActualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Ultima_Actualizacion
            End Get
        End Property

        Public ReadOnly Property Fecha_Ultima_DesactualizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Ultima_Desactualizacion
            End Get
        End Property

        ''' <summary>
        ''' Row count including rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based typed access; an out-of-range index throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ResumenVentas_CabeceraRow
            Get
                Return CType(Me.Rows(index),ResumenVentas_CabeceraRow)
            End Get
        End Property

        Public Event ResumenVentas_CabeceraRowChanging As ResumenVentas_CabeceraRowChangeEventHandler

        Public Event ResumenVentas_CabeceraRowChanged As ResumenVentas_CabeceraRowChangeEventHandler

        Public Event ResumenVentas_CabeceraRowDeleting As ResumenVentas_CabeceraRowChangeEventHandler

        Public Event ResumenVentas_CabeceraRowDeleted As ResumenVentas_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Appends a prepared row. Fecha and Terminal must be set first, and the pair must not
        ''' already exist, or Rows.Add throws.
        ''' </summary>
        Public Overloads Sub AddResumenVentas_CabeceraRow(ByVal row As ResumenVentas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adds a header row in one call. Passing a Fecha and Terminal pair already present throws
        ''' ConstraintException, and the row is not kept.
        ''' </summary>
        Public Overloads Function AddResumenVentas_CabeceraRow(ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Actualizado_Todo As Boolean, ByVal Fecha_Ultima_Actualizacion As Date, ByVal Fecha_Ultima_Desactualizacion As Date) As ResumenVentas_CabeceraRow
            Dim rowResumenVentas_CabeceraRow As ResumenVentas_CabeceraRow = CType(Me.NewRow,ResumenVentas_CabeceraRow)
            ' Positions 0 and 1 are the key columns. Actualizado_Todo and the two dates follow in
            ' column order.
            Dim columnValuesArray() As Object = New Object() {Fecha, Terminal, Actualizado_Todo, Fecha_Ultima_Actualizacion, Fecha_Ultima_Desactualizacion}
            rowResumenVentas_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResumenVentas_CabeceraRow)
            Return rowResumenVentas_CabeceraRow
        End Function

        ''' <summary>
        ''' Returns the single header row for a Fecha and Terminal pair, or Nothing. The Date must
        ''' match exactly, including its time: a row stored with a time other than midnight is not
        ''' found by a date-only value.
        ''' </summary>
        Public Function FindByFechaTerminal(ByVal Fecha As Date, ByVal Terminal As Decimal) As ResumenVentas_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Terminal}),ResumenVentas_CabeceraRow)
        End Function

        ''' <summary>
        ''' The copy keeps the key constraint from the base Clone. InitVars binds its five column
        ''' fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResumenVentas_CabeceraDataTable = CType(MyBase.Clone,ResumenVentas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResumenVentas_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the five column fields by name after a clone or load.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnActualizado_Todo = MyBase.Columns("Actualizado_Todo")
            Me.columnFecha_Ultima_Actualizacion = MyBase.Columns("Fecha_Ultima_Actualizacion")
            Me.columnFecha_Ultima_Desactualizacion = MyBase.Columns("Fecha_Ultima_Desactualizacion")
        End Sub

        ''' <summary>
        ''' Creates the five columns, then declares the key and the null rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnActualizado_Todo = New Global.System.Data.DataColumn("Actualizado_Todo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActualizado_Todo)
            Me.columnFecha_Ultima_Actualizacion = New Global.System.Data.DataColumn("Fecha_Ultima_Actualizacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Ultima_Actualizacion)
            Me.columnFecha_Ultima_Desactualizacion = New Global.System.Data.DataColumn("Fecha_Ultima_Desactualizacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Ultima_Desactualizacion)
            ' Constraint1 over Fecha and Terminal, with True making it the primary key that
            ' FindByFechaTerminal searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnTerminal}, true))
            ' Fecha and Terminal reject DBNull. A row left without either fails with
            ' NoNullAllowedException when it is added. The other three columns stay nullable.
            Me.columnFecha.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row whose five columns start as DBNull. Fecha and Terminal must be
        ''' assigned before the row can be added.
        ''' </summary>
        Public Function NewResumenVentas_CabeceraRow() As ResumenVentas_CabeceraRow
            Return CType(Me.NewRow,ResumenVentas_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResumenVentas_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResumenVentas_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base RowChanged runs first, then the typed event with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ResumenVentas_CabeceraRowChanged(Me, New ResumenVentas_CabeceraRowChangeEvent(CType(e.Row,ResumenVentas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ResumenVentas_CabeceraRowChanging(Me, New ResumenVentas_CabeceraRowChangeEvent(CType(e.Row,ResumenVentas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ResumenVentas_CabeceraRowDeleted(Me, New ResumenVentas_CabeceraRowChangeEvent(CType(e.Row,ResumenVentas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ResumenVentas_CabeceraRowDeleting(Me, New ResumenVentas_CabeceraRowChangeEvent(CType(e.Row,ResumenVentas_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright; its Fecha and Terminal pair can then be reused immediately.
        ''' </summary>
        Public Sub RemoveResumenVentas_CabeceraRow(ByVal row As ResumenVentas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ResumenVentas_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableResumenVentas_Cabecera As ResumenVentas_CabeceraDataTable

        ''' <summary>
        ''' Caches the owning header table for the property accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResumenVentas_Cabecera = CType(Me.Table,ResumenVentas_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Fecha cannot be DBNull on a row in the table, so this getter fails only on a detached
        ''' row that was never filled.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ResumenVentas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Cabecera.FechaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Cabecera.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ResumenVentas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Cabecera.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Actualizado_Todo is nullable. Reading it where it was never set throws
        ''' StrongTypingException, so callers check IsNull with Actualizado_TodoColumn first.
        ''' </summary>
        Public Property Actualizado_Todo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Cabecera.Actualizado_TodoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actualizado_Todo' in table 'ResumenVentas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Cabecera.Actualizado_TodoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Ultima_Actualizacion is a nullable Date. A DBNull value raises
        ''' StrongTypingException here.
        ''' </summary>
        Public Property Fecha_Ultima_Actualizacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Cabecera.Fecha_Ultima_ActualizacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Ultima_Actualizacion' in table 'ResumenVentas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Cabecera.Fecha_Ultima_ActualizacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as the previous date: the column accepts DBNull, and the getter reports it as
        ''' StrongTypingException.
        ''' </summary>
        Public Property Fecha_Ultima_Desactualizacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableResumenVentas_Cabecera.Fecha_Ultima_DesactualizacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Ultima_Desactualizacion' in table 'ResumenVentas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumenVentas_Cabecera.Fecha_Ultima_DesactualizacionColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Event arguments for the header table events, carrying the typed row and its action.
    ''' </summary>
    Public Class ResumenVentas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ResumenVentas_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ResumenVentas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ResumenVentas_CabeceraRow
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

    Partial Public Class Ventas_Movimientos_StockDataTable
        Inherits Global.System.Data.TypedTableBase(Of Ventas_Movimientos_StockRow)

        ''' <summary>
        ''' Column fields of the stock movement table. Fecha, Almacen and Articulo form its key.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn

        Private columnAlmacen As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is fixed before InitClass builds the columns and the three-column key.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Ventas_Movimientos_Stock"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        ''' <summary>
        ''' Uds is the only column outside the key.
        ''' </summary>
        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted until changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer. Rows are guaranteed to be of this type because NewRowFromBuilder creates
        ''' them.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Ventas_Movimientos_StockRow
            Get
                Return CType(Me.Rows(index),Ventas_Movimientos_StockRow)
            End Get
        End Property

        Public Event Ventas_Movimientos_StockRowChanging As Ventas_Movimientos_StockRowChangeEventHandler

        Public Event Ventas_Movimientos_StockRowChanged As Ventas_Movimientos_StockRowChangeEventHandler

        Public Event Ventas_Movimientos_StockRowDeleting As Ventas_Movimientos_StockRowChangeEventHandler

        Public Event Ventas_Movimientos_StockRowDeleted As Ventas_Movimientos_StockRowChangeEventHandler

        ''' <summary>
        ''' The row's three key columns must be set and unique within the table before this call.
        ''' </summary>
        Public Overloads Sub AddVentas_Movimientos_StockRow(ByVal row As Ventas_Movimientos_StockRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adds one movement row per Fecha, Almacen and Articulo. A repeated combination throws
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Function AddVentas_Movimientos_StockRow(ByVal Fecha As Date, ByVal Almacen As Decimal, ByVal Articulo As Decimal, ByVal Uds As Decimal) As Ventas_Movimientos_StockRow
            Dim rowVentas_Movimientos_StockRow As Ventas_Movimientos_StockRow = CType(Me.NewRow,Ventas_Movimientos_StockRow)
            ' Key values at positions 0 to 2 in key order, then Uds at position 3. Example: (f, 1,
            ' 500, 12) stores 12 units for warehouse value 1 and article value 500.
            Dim columnValuesArray() As Object = New Object() {Fecha, Almacen, Articulo, Uds}
            rowVentas_Movimientos_StockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVentas_Movimientos_StockRow)
            Return rowVentas_Movimientos_StockRow
        End Function

        ''' <summary>
        ''' Finds the row by its primary key, with values in the order Fecha, Almacen, Articulo.
        ''' Returns Nothing when absent. As with the header table, Fecha must match including its
        ''' time.
        ''' </summary>
        Public Function FindByFechaAlmacenArticulo(ByVal Fecha As Date, ByVal Almacen As Decimal, ByVal Articulo As Decimal) As Ventas_Movimientos_StockRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Almacen, Articulo}),Ventas_Movimientos_StockRow)
        End Function

        ''' <summary>
        ''' Structural copy with the key constraint. InitVars rebinds the four column fields of the
        ''' copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Ventas_Movimientos_StockDataTable = CType(MyBase.Clone,Ventas_Movimientos_StockDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Ventas_Movimientos_StockDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the four column fields by name. The key constraint is not touched here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        ''' <summary>
        ''' Creates four columns, then declares the key and the null rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            ' Constraint1 over Fecha, Almacen and Articulo, with True making it the primary key
            ' that FindByFechaAlmacenArticulo searches.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnAlmacen, Me.columnArticulo}, true))
            ' The three key columns reject DBNull, while Uds stays nullable. A row added without
            ' Fecha, Almacen or Articulo fails with NoNullAllowedException.
            Me.columnFecha.AllowDBNull = false
            Me.columnAlmacen.AllowDBNull = false
            Me.columnArticulo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row whose columns start as DBNull. Its key columns must be set before
        ''' it is added.
        ''' </summary>
        Public Function NewVentas_Movimientos_StockRow() As Ventas_Movimientos_StockRow
            Return CType(Me.NewRow,Ventas_Movimientos_StockRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Ventas_Movimientos_StockRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Ventas_Movimientos_StockRow)
        End Function

        ''' <summary>
        ''' Typed Changed event, raised after the base handlers with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Ventas_Movimientos_StockRowChanged(Me, New Ventas_Movimientos_StockRowChangeEvent(CType(e.Row,Ventas_Movimientos_StockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Ventas_Movimientos_StockRowChanging(Me, New Ventas_Movimientos_StockRowChangeEvent(CType(e.Row,Ventas_Movimientos_StockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Ventas_Movimientos_StockRowDeleted(Me, New Ventas_Movimientos_StockRowChangeEvent(CType(e.Row,Ventas_Movimientos_StockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Ventas_Movimientos_StockRowDeleting(Me, New Ventas_Movimientos_StockRowChangeEvent(CType(e.Row,Ventas_Movimientos_StockRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright, which frees its key combination for a new row.
        ''' </summary>
        Public Sub RemoveVentas_Movimientos_StockRow(ByVal row As Ventas_Movimientos_StockRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Ventas_Movimientos_StockRow
        Inherits Global.System.Data.DataRow

        Private tableVentas_Movimientos_Stock As Ventas_Movimientos_StockDataTable

        ''' <summary>
        ''' Caches the owning table for the four property accessors.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVentas_Movimientos_Stock = CType(Me.Table,Ventas_Movimientos_StockDataTable)
        End Sub

        ''' <summary>
        ''' Fecha is a key column and non-nullable, so on an attached row this getter does not meet
        ''' DBNull.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Ventas_Movimientos_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock.FechaColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'Ventas_Movimientos_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock.AlmacenColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Ventas_Movimientos_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock.ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds is nullable. Reading it when unset throws StrongTypingException, so callers check
        ''' IsNull with UdsColumn first.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVentas_Movimientos_Stock.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Ventas_Movimientos_Stock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVentas_Movimientos_Stock.UdsColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Event arguments for the stock movement events, pairing the typed row with its DataRowAction.
    ''' </summary>
    Public Class Ventas_Movimientos_StockRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Ventas_Movimientos_StockRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Ventas_Movimientos_StockRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Ventas_Movimientos_StockRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The action value comes from the base DataTable event, for example Add when Rows.Add
        ''' attached the row.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
