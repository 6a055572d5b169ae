Option Strict Off
Option Explicit On

'Members of the typed DataSet DsTraspasoAlmacenes that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsTraspasoAlmacenes
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Each table field is filled twice in its life: InitClass creates the table and adds it to
    ''' Tables, and InitVars later fetches it back from Tables by name. The typed properties return
    ''' these fields directly. Whenever Tables is rebuilt, as by Clone, the fields must be refreshed
    ''' through InitVars, or the properties would hand out tables the DataSet no longer holds.
    ''' </summary>
    Private tableTraspasoAlmacenes_Lineas As TraspasoAlmacenes_LineasDataTable
    Private tableTraspasoAlmacenes_Sublineas As TraspasoAlmacenes_SublineasDataTable
    ''' <summary>
    ''' The _TyC table field follows the same create-then-rebind cycle as the two before it, and its
    ''' table is third in Tables order.
    ''' </summary>
    Private tableTraspasoAlmacenes_Sublineas_TyC As TraspasoAlmacenes_Sublineas_TyCDataTable

    ''' <summary>
    ''' The header table field is created last in InitClass and rebound last in InitVars, so its
    ''' table is the fourth in Tables.
    ''' </summary>
    Private tableTraspasoAlmacenes_Cabecera As TraspasoAlmacenes_CabeceraDataTable

    ''' <summary>
    ''' Builds the whole schema at construction, with BeginInit and EndInit around InitClass so the
    ''' DataSet treats the creation of its four tables as one initialization. No rows are loaded.
    ''' Every table starts empty and gets rows through its Add methods or through whatever code
    ''' fills it.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the same object that sits in Tables, so rows added through it are rows of this
    ''' DataSet. Browsable(false) keeps it out of property grids.
    ''' DesignerSerializationVisibility.Content makes designer serialization write the table's
    ''' contents instead of assigning the property. The value is Nothing only if InitVars found no
    ''' table named TraspasoAlmacenes_Lineas.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TraspasoAlmacenes_Lineas() As TraspasoAlmacenes_LineasDataTable
        Get
            Return Me.tableTraspasoAlmacenes_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the Sublineas table. Like the Lineas property it reads the cached field, so
    ''' it reflects Tables only as of the last InitVars call.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TraspasoAlmacenes_Sublineas() As TraspasoAlmacenes_SublineasDataTable
        Get
            Return Me.tableTraspasoAlmacenes_Sublineas
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the _TyC table, refreshed by InitVars like the others. It is Nothing if
    ''' Tables holds no table of that name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TraspasoAlmacenes_Sublineas_TyC() As TraspasoAlmacenes_Sublineas_TyCDataTable
        Get
            Return Me.tableTraspasoAlmacenes_Sublineas_TyC
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the header table. It is the only table here with a primary key, so its rows
    ''' are the only ones that can be looked up with FindByFecha.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TraspasoAlmacenes_Cabecera() As TraspasoAlmacenes_CabeceraDataTable
        Get
            Return Me.tableTraspasoAlmacenes_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' MyBase.Clone builds a new DsTraspasoAlmacenes with the same schema and no rows; the CType
    ''' holds because the base clone creates an instance of this very class. The clone's tables are
    ''' new objects, so InitVars rebinds the four fields and their columns by name.
    ''' SchemaSerializationMode is copied so the clone serializes its schema the same way the source
    ''' does.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTraspasoAlmacenes = CType(MyBase.Clone,DsTraspasoAlmacenes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Parameterless form used by Clone. It rebinds the table fields and, through InitVars(True),
    ''' every table's column fields as well.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks each table up by its fixed name. With initTable False only the four DataSet fields
    ''' change, and each table keeps its own column fields; with True each table found also rebinds
    ''' its columns. A name absent from Tables yields Nothing, which the Is Nothing tests skip. A
    ''' table of that name that is not the typed class makes CType throw InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTraspasoAlmacenes_Lineas = CType(MyBase.Tables("TraspasoAlmacenes_Lineas"),TraspasoAlmacenes_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraspasoAlmacenes_Lineas) Is Nothing) Then
                Me.tableTraspasoAlmacenes_Lineas.InitVars
            End If
        End If
        ' Same lookup for the Sublineas table, whose InitVars rebinds nine column fields.
        Me.tableTraspasoAlmacenes_Sublineas = CType(MyBase.Tables("TraspasoAlmacenes_Sublineas"),TraspasoAlmacenes_SublineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraspasoAlmacenes_Sublineas) Is Nothing) Then
                Me.tableTraspasoAlmacenes_Sublineas.InitVars
            End If
        End If
        ' Same lookup for the _TyC table, whose InitVars rebinds eleven column fields.
        Me.tableTraspasoAlmacenes_Sublineas_TyC = CType(MyBase.Tables("TraspasoAlmacenes_Sublineas_TyC"),TraspasoAlmacenes_Sublineas_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraspasoAlmacenes_Sublineas_TyC) Is Nothing) Then
                Me.tableTraspasoAlmacenes_Sublineas_TyC.InitVars
            End If
        End If
        ' Same lookup for the header table, whose InitVars has only Fecha to rebind.
        Me.tableTraspasoAlmacenes_Cabecera = CType(MyBase.Tables("TraspasoAlmacenes_Cabecera"),TraspasoAlmacenes_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTraspasoAlmacenes_Cabecera) Is Nothing) Then
                Me.tableTraspasoAlmacenes_Cabecera.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-wide schema before any table exists. DataSetName and Namespace become the
    ''' root element name and namespace of XML written by WriteXml, with an empty Prefix.
    ''' EnforceConstraints True makes Rows.Add and cell edits check the header table's unique,
    ''' non-null Fecha immediately rather than deferring the check. IncludeSchema makes
    ''' serialization of the DataSet carry its full schema along with the data.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTraspasoAlmacenes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTraspasoAlmacenes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Tables are created and added in this order, which is also the order in which Tables
        ' enumerates them. Each table's constructor has already run that table's InitClass, so its
        ' columns exist before it joins the DataSet. No relations are added here, so nothing in
        ' this method links rows of different tables beyond equal values in shared columns such as
        ' Fecha and Linea.
        Me.tableTraspasoAlmacenes_Lineas = New TraspasoAlmacenes_LineasDataTable()
        MyBase.Tables.Add(Me.tableTraspasoAlmacenes_Lineas)
        Me.tableTraspasoAlmacenes_Sublineas = New TraspasoAlmacenes_SublineasDataTable()
        MyBase.Tables.Add(Me.tableTraspasoAlmacenes_Sublineas)
        Me.tableTraspasoAlmacenes_Sublineas_TyC = New TraspasoAlmacenes_Sublineas_TyCDataTable()
        MyBase.Tables.Add(Me.tableTraspasoAlmacenes_Sublineas_TyC)
        Me.tableTraspasoAlmacenes_Cabecera = New TraspasoAlmacenes_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableTraspasoAlmacenes_Cabecera)
    End Sub

    ''' <summary>
    ''' Typed handler for the Lineas table's four row events. Handlers receive the row as
    ''' TraspasoAlmacenes_LineasRow together with its DataRowAction, with no cast needed.
    ''' </summary>
    Public Delegate Sub TraspasoAlmacenes_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As TraspasoAlmacenes_LineasRowChangeEvent)

    ''' <summary>
    ''' Same handler shape, for the Sublineas table's row events.
    ''' </summary>
    Public Delegate Sub TraspasoAlmacenes_SublineasRowChangeEventHandler(ByVal sender As Object, ByVal e As TraspasoAlmacenes_SublineasRowChangeEvent)

    ''' <summary>
    ''' Same handler shape, for the _TyC table's row events.
    ''' </summary>
    Public Delegate Sub TraspasoAlmacenes_Sublineas_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As TraspasoAlmacenes_Sublineas_TyCRowChangeEvent)

    ''' <summary>
    ''' Same handler shape, for the header table's row events.
    ''' </summary>
    Public Delegate Sub TraspasoAlmacenes_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As TraspasoAlmacenes_CabeceraRowChangeEvent)

    Partial Public Class TraspasoAlmacenes_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of TraspasoAlmacenes_LineasRow)
        ''' <summary>
        ''' One field per column. InitClass sets them when the table is built and InitVars sets them
        ''' again after a clone. The ...Column properties return them, and every typed row accessor
        ''' indexes its row through them, so they must always match the DataColumn objects actually
        ''' held in Columns.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnAlma_Entrada As Global.System.Data.DataColumn
        Private columnAlma_Salida As Global.System.Data.DataColumn
        Private columnMotivo As Global.System.Data.DataColumn
        Private columnTrasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnFecha_Trasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnPMC As Global.System.Data.DataColumn
        Private columnUPC As Global.System.Data.DataColumn
        Private columnPVP1 As Global.System.Data.DataColumn
        Private columnPVP2 As Global.System.Data.DataColumn
        Private columnPVP3 As Global.System.Data.DataColumn
        Private columnPVP4 As Global.System.Data.DataColumn
        Private columnPVP5 As Global.System.Data.DataColumn
        Private columnUdsCoef As Global.System.Data.DataColumn
        Private columnCoeficiente As Global.System.Data.DataColumn
        Private columnIndice_Coeficiente As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnArticulo_Trazabilidad As Global.System.Data.DataColumn
        Private columnUds_Lote_Trazabilidad As Global.System.Data.DataColumn
        Private columnArticulo_NSerie As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn

        ''' <summary>
        ''' Names the table before building its columns, because the DataSet's InitVars finds the
        ''' table by this name. BeginInit and EndInit bracket the column setup so the table handles
        ''' it as one initialization.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "TraspasoAlmacenes_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings, not columns or rows, from another table. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from those of the source's
        ''' DataSet. A value the source merely inherited therefore stays unset here and keeps
        ''' following whichever DataSet this table joins. The source must belong to a DataSet, since
        ''' table.DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so two separate CultureInfo objects for
            ' the same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever the DataSet holds.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Column accessors hand out the cached DataColumn objects, which can be passed to row
        ''' indexers, IsNull and similar calls. Each is Nothing if InitVars found no column of that
        ''' name.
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

        Public ReadOnly Property Alma_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlma_Entrada
            End Get
        End Property

        Public ReadOnly Property Alma_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlma_Salida
            End Get
        End Property

        Public ReadOnly Property MotivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo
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

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        Public ReadOnly Property PVP1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP1
            End Get
        End Property

        Public ReadOnly Property PVP2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP2
            End Get
        End Property

        Public ReadOnly Property PVP3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP3
            End Get
        End Property

        Public ReadOnly Property PVP4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP4
            End Get
        End Property

        Public ReadOnly Property PVP5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPVP5
            End Get
        End Property

        Public ReadOnly Property UdsCoefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsCoef
            End Get
        End Property

        Public ReadOnly Property CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeficiente
            End Get
        End Property

        Public ReadOnly Property Indice_CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndice_Coeficiente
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
        ''' Gives the same number as Rows.Count, which includes rows marked Deleted but not yet
        ''' accepted. Browsable(false) keeps it out of property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes Rows by position, from 0 to Count - 1, and casts the result to the typed row. An
        ''' index outside that range makes Rows(index) throw IndexOutOfRangeException. The cast
        ''' holds because NewRowFromBuilder builds every row of this table as
        ''' TraspasoAlmacenes_LineasRow.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TraspasoAlmacenes_LineasRow
            Get
                Return CType(Me.Rows(index),TraspasoAlmacenes_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised by the On... overrides below, each after the matching untyped DataTable event.
        ''' Changing and Deleting fire before the change takes effect; Changed and Deleted fire
        ''' after it.
        ''' </summary>
        Public Event TraspasoAlmacenes_LineasRowChanging As TraspasoAlmacenes_LineasRowChangeEventHandler

        Public Event TraspasoAlmacenes_LineasRowChanged As TraspasoAlmacenes_LineasRowChangeEventHandler

        Public Event TraspasoAlmacenes_LineasRowDeleting As TraspasoAlmacenes_LineasRowChangeEventHandler

        Public Event TraspasoAlmacenes_LineasRowDeleted As TraspasoAlmacenes_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row already made by NewTraspasoAlmacenes_LineasRow. Rows.Add throws
        ''' ArgumentException if the row belongs to another table or is already in this one. The
        ''' table declares no key and no non-null column, so any values are accepted, including
        ''' DBNull in every column.
        ''' </summary>
        Public Overloads Sub AddTraspasoAlmacenes_LineasRow(ByVal row As TraspasoAlmacenes_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values reach the row through ItemArray by
        ''' position, so the array must follow InitClass's column order: Fecha first and
        ''' Articulo_TyC last, 24 in all. For example, Linea 3 and Uds 12.5 land in columns 1 and 3.
        ''' Every parameter except Lote is a value type, so those columns always get a value here;
        ''' making one of them DBNull takes the row's Set...Null methods afterwards.
        ''' </summary>
        Public Overloads Function AddTraspasoAlmacenes_LineasRow( _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Alma_Entrada As Decimal,  _
                    ByVal Alma_Salida As Decimal,  _
                    ByVal Motivo As Decimal,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunicaciones As Date,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal PVP1 As Decimal,  _
                    ByVal PVP2 As Decimal,  _
                    ByVal PVP3 As Decimal,  _
                    ByVal PVP4 As Decimal,  _
                    ByVal PVP5 As Decimal,  _
                    ByVal UdsCoef As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Lote As String,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal Articulo_TyC As Boolean) As TraspasoAlmacenes_LineasRow
            ' NewRow goes through NewRowFromBuilder, so this cast to the typed row holds. The row
            ' stays detached, with DBNull in every column, until Rows.Add.
            Dim rowTraspasoAlmacenes_LineasRow As TraspasoAlmacenes_LineasRow = CType(Me.NewRow,TraspasoAlmacenes_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Cod_Articulo, Uds, Alma_Entrada, Alma_Salida, Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, PVP1, PVP2, PVP3, PVP4, PVP5, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Articulo_NSerie, Articulo_TyC}
            ' ItemArray assigns the values to columns 0 to 23 in order. Each parameter already has
            ' its column's type, so no conversion is needed.
            rowTraspasoAlmacenes_LineasRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with Action Add and, through the overrides
            ' below, the typed Lineas events.
            Me.Rows.Add(rowTraspasoAlmacenes_LineasRow)
            Return rowTraspasoAlmacenes_LineasRow
        End Function

        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance and carries over the schema but not
        ''' the rows. The copy's columns are not the objects its fields were set to, so InitVars
        ''' rebinds every column field by name. Without that call, the clone's ...Column properties
        ''' and row accessors would not match the columns the clone holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TraspasoAlmacenes_LineasDataTable = CType(MyBase.Clone,TraspasoAlmacenes_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone build an instance of this typed class rather than a plain DataTable;
        ''' the CType in Clone relies on this.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TraspasoAlmacenes_LineasDataTable()
        End Function

        ''' <summary>
        ''' Re-reads every column by name after the column set has been replaced, as happens after
        ''' Clone or when the DataSet rebinds its tables. A name with no column leaves its field
        ''' Nothing, and that accessor then returns Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnAlma_Entrada = MyBase.Columns("Alma_Entrada")
            Me.columnAlma_Salida = MyBase.Columns("Alma_Salida")
            Me.columnMotivo = MyBase.Columns("Motivo")
            Me.columnTrasp_Comunicaciones = MyBase.Columns("Trasp_Comunicaciones")
            Me.columnFecha_Trasp_Comunicaciones = MyBase.Columns("Fecha_Trasp_Comunicaciones")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnPVP1 = MyBase.Columns("PVP1")
            Me.columnPVP2 = MyBase.Columns("PVP2")
            Me.columnPVP3 = MyBase.Columns("PVP3")
            Me.columnPVP4 = MyBase.Columns("PVP4")
            Me.columnPVP5 = MyBase.Columns("PVP5")
            Me.columnUdsCoef = MyBase.Columns("UdsCoef")
            Me.columnCoeficiente = MyBase.Columns("Coeficiente")
            Me.columnIndice_Coeficiente = MyBase.Columns("Indice_Coeficiente")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnArticulo_Trazabilidad = MyBase.Columns("Articulo_Trazabilidad")
            Me.columnUds_Lote_Trazabilidad = MyBase.Columns("Uds_Lote_Trazabilidad")
            Me.columnArticulo_NSerie = MyBase.Columns("Articulo_NSerie")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
        End Sub

        ''' <summary>
        ''' Builds the 24 columns in the order that ItemArray and the Add overload rely on, so
        ''' moving a column here means moving its value in that array too. Each DataColumn has no
        ''' expression and uses MappingType.Element, so XML output writes it as a child element of
        ''' the row. No column gets AllowDBNull False, a default value or a key. A new row therefore
        ''' holds DBNull everywhere, and two rows may repeat any values, even the same Fecha and
        ''' Linea.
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
            Me.columnAlma_Entrada = New Global.System.Data.DataColumn("Alma_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlma_Entrada)
            Me.columnAlma_Salida = New Global.System.Data.DataColumn("Alma_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlma_Salida)
            Me.columnMotivo = New Global.System.Data.DataColumn("Motivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo)
            ' Trasp_Comunicaciones is the first of four Boolean columns. Like the other columns,
            ' it starts as DBNull on a new row, not False, so reading it before a value is set
            ' throws.
            Me.columnTrasp_Comunicaciones = New Global.System.Data.DataColumn("Trasp_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Comunicaciones)
            Me.columnFecha_Trasp_Comunicaciones = New Global.System.Data.DataColumn("Fecha_Trasp_Comunicaciones", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Comunicaciones)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnPVP1 = New Global.System.Data.DataColumn("PVP1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP1)
            Me.columnPVP2 = New Global.System.Data.DataColumn("PVP2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP2)
            Me.columnPVP3 = New Global.System.Data.DataColumn("PVP3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP3)
            Me.columnPVP4 = New Global.System.Data.DataColumn("PVP4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP4)
            Me.columnPVP5 = New Global.System.Data.DataColumn("PVP5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPVP5)
            Me.columnUdsCoef = New Global.System.Data.DataColumn("UdsCoef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsCoef)
            Me.columnCoeficiente = New Global.System.Data.DataColumn("Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeficiente)
            Me.columnIndice_Coeficiente = New Global.System.Data.DataColumn("Indice_Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice_Coeficiente)
            ' Lote is the table's only String column. Apart from the two Date columns and the four
            ' Boolean ones, every other column is Decimal.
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
        ''' Makes a detached row with this table's schema and DBNull in every column. The row joins
        ''' the table only when passed to AddTraspasoAlmacenes_LineasRow(row).
        ''' </summary>
        Public Function NewTraspasoAlmacenes_LineasRow() As TraspasoAlmacenes_LineasRow
            Return CType(Me.NewRow,TraspasoAlmacenes_LineasRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and whenever the base class creates rows for this table. Returning the
        ''' typed row is what makes every cast to TraspasoAlmacenes_LineasRow in this table succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TraspasoAlmacenes_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which type to use when it creates arrays of rows, so arrays such as
        ''' those returned by Select can be cast to arrays of TraspasoAlmacenes_LineasRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TraspasoAlmacenes_LineasRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so handlers of the untyped RowChanged event run before typed
        ''' TraspasoAlmacenes_LineasRowChanged handlers. Both see the same row and Action: for
        ''' instance Add after Rows.Add, Change after a cell edit, and Commit after AcceptChanges.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TraspasoAlmacenes_LineasRowChanged(Me, New TraspasoAlmacenes_LineasRowChangeEvent(CType(e.Row,TraspasoAlmacenes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowChanging fires before the change is applied. An exception from any handler, untyped
        ''' or typed, propagates out of the call that made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TraspasoAlmacenes_LineasRowChanging(Me, New TraspasoAlmacenes_LineasRowChangeEvent(CType(e.Row,TraspasoAlmacenes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after Delete. A row that was added and never accepted leaves Rows entirely on
        ''' Delete; any other row stays in Rows, marked Deleted, until AcceptChanges.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TraspasoAlmacenes_LineasRowDeleted(Me, New TraspasoAlmacenes_LineasRowChangeEvent(CType(e.Row,TraspasoAlmacenes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires with Action Delete before the deletion takes effect, while the row's current
        ''' values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TraspasoAlmacenes_LineasRowDeleting(Me, New TraspasoAlmacenes_LineasRowChangeEvent(CType(e.Row,TraspasoAlmacenes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row at once, as Delete followed by AcceptChanges on that row
        ''' would, so no row marked Deleted is left for an update pass. Use the row's Delete instead
        ''' when the removal must reach the database.
        ''' </summary>
        Public Sub RemoveTraspasoAlmacenes_LineasRow(ByVal row As TraspasoAlmacenes_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TraspasoAlmacenes_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table reference cached once in the constructor. Every property reaches its columns
        ''' through it instead of casting Me.Table on each call.
        ''' </summary>
        Private tableTraspasoAlmacenes_Lineas As TraspasoAlmacenes_LineasDataTable

        ''' <summary>
        ''' NewRowFromBuilder calls this with the builder the table passed to it. The builder ties
        ''' the row to that table, so Me.Table is already the typed table and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTraspasoAlmacenes_Lineas = CType(Me.Table,TraspasoAlmacenes_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Returns the cell as a Date. A DBNull cell makes the CType throw InvalidCastException,
        ''' which the getter rethrows as StrongTypingException naming the column and table, with the
        ''' cast failure as its inner exception. Test IsFechaNull first when the column may be
        ''' empty. The setter takes only a Date, so emptying the cell needs SetFechaNull.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Read and written like Fecha, but as a Decimal. Assigning to a row in the table raises
        ''' RowChanging and RowChanged with Action Change; when the row is inside BeginEdit, those
        ''' events are deferred to EndEdit.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as a Decimal with its scale kept, so 12.50 reads back as 12.50, not 12.5. A
        ''' DBNull cell throws on read, as with every column here.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No range check happens on set. The column has no constraint, so zero and negative
        ''' Decimals are stored exactly as given.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Alma_Entrada and Alma_Salida are independent Decimal columns. Nothing in the table
        ''' compares them, so equal values in both are stored as given.
        ''' </summary>
        Public Property Alma_Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Alma_EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alma_Entrada' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Alma_EntradaColumn) = value
            End Set
        End Property

        Public Property Alma_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Alma_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alma_Salida' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Alma_SalidaColumn) = value
            End Set
        End Property

        Public Property Motivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.MotivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.MotivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell does not read as False: the CType fails and the getter throws. A row
        ''' loaded with an empty Trasp_Comunicaciones needs IsTrasp_ComunicacionesNull checked
        ''' before this is read.
        ''' </summary>
        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Trasp_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Comunicaciones' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A second Date column, independent of Fecha and of Trasp_Comunicaciones. Nothing here
        ''' fills one column from another, so either can be DBNull while the other holds a value.
        ''' </summary>
        Public Property Fecha_Trasp_Comunicaciones() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Fecha_Trasp_ComunicacionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Trasp_Comunicaciones' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Fecha_Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.UPCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PVP1 to PVP5 are five separate Decimal columns with identical accessors, and each must
        ''' be read, set or nulled on its own.
        ''' </summary>
        Public Property PVP1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.PVP1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP1' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.PVP1Column) = value
            End Set
        End Property

        Public Property PVP2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.PVP2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP2' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.PVP2Column) = value
            End Set
        End Property

        Public Property PVP3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.PVP3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP3' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.PVP3Column) = value
            End Set
        End Property

        Public Property PVP4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.PVP4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP4' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.PVP4Column) = value
            End Set
        End Property

        Public Property PVP5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.PVP5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PVP5' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.PVP5Column) = value
            End Set
        End Property

        ''' <summary>
        ''' UdsCoef, Coeficiente and Indice_Coeficiente are plain stored columns with no expression.
        ''' None of them is computed here from Uds or from each other, so whatever value is set is
        ''' what reads back.
        ''' </summary>
        Public Property UdsCoef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.UdsCoefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCoef' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.UdsCoefColumn) = value
            End Set
        End Property

        Public Property Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeficiente' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.CoeficienteColumn) = value
            End Set
        End Property

        Public Property Indice_Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Indice_CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice_Coeficiente' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Indice_CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The String accessor. An empty string is a value, so IsLoteNull is False for it, while a
        ''' DBNull cell makes the getter throw StrongTypingException like every other column.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo_Trazabilidad, Articulo_NSerie and Articulo_TyC are Boolean, like
        ''' Trasp_Comunicaciones. They read the same way and throw on DBNull rather than giving
        ''' False.
        ''' </summary>
        Public Property Articulo_Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Trazabilidad' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Decimal column kept apart from Uds and UdsCoef; setting one of them never changes the
        ''' others.
        ''' </summary>
        Public Property Uds_Lote_Trazabilidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Uds_Lote_TrazabilidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Lote_Trazabilidad' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Uds_Lote_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Articulo_NSerie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_NSerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_NSerie' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_NSerieColumn) = value
            End Set
        End Property

        Public Property Articulo_TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_TyC' in table 'TraspasoAlmacenes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the cell holds DBNull, the state every column starts in on a new row. The
        ''' Fecha getter is safe only when this returns False.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.FechaColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull through the row indexer. This is the only way to empty the column, since
        ''' the typed setter takes a Date, and it raises the same change events as any other
        ''' assignment.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlma_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Alma_EntradaColumn)
        End Function

        Public Sub SetAlma_EntradaNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Alma_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlma_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Alma_SalidaColumn)
        End Function

        Public Sub SetAlma_SalidaNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Alma_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMotivoNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.MotivoColumn)
        End Function

        Public Sub SetMotivoNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.MotivoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For a Boolean column, DBNull is a third state besides True and False; check it before
        ''' reading Trasp_Comunicaciones.
        ''' </summary>
        Public Function IsTrasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetTrasp_ComunicacionesNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Trasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Fecha_Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetFecha_Trasp_ComunicacionesNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Fecha_Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.UPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP1Null() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.PVP1Column)
        End Function

        Public Sub SetPVP1Null()
            Me(Me.tableTraspasoAlmacenes_Lineas.PVP1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP2Null() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.PVP2Column)
        End Function

        Public Sub SetPVP2Null()
            Me(Me.tableTraspasoAlmacenes_Lineas.PVP2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP3Null() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.PVP3Column)
        End Function

        Public Sub SetPVP3Null()
            Me(Me.tableTraspasoAlmacenes_Lineas.PVP3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP4Null() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.PVP4Column)
        End Function

        Public Sub SetPVP4Null()
            Me(Me.tableTraspasoAlmacenes_Lineas.PVP4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPVP5Null() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.PVP5Column)
        End Function

        Public Sub SetPVP5Null()
            Me(Me.tableTraspasoAlmacenes_Lineas.PVP5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCoefNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.UdsCoefColumn)
        End Function

        Public Sub SetUdsCoefNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.UdsCoefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.CoeficienteColumn)
        End Function

        Public Sub SetCoeficienteNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndice_CoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Indice_CoeficienteColumn)
        End Function

        Public Sub SetIndice_CoeficienteNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Indice_CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' False for an empty string; only DBNull counts as null here.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.LoteColumn)
        End Function

        ''' <summary>
        ''' Different from assigning an empty string: after this call, reading Lote throws instead
        ''' of returning text.
        ''' </summary>
        Public Sub SetLoteNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Articulo_TrazabilidadColumn)
        End Function

        Public Sub SetArticulo_TrazabilidadNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_Lote_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Uds_Lote_TrazabilidadColumn)
        End Function

        Public Sub SetUds_Lote_TrazabilidadNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Uds_Lote_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_NSerieNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Articulo_NSerieColumn)
        End Function

        Public Sub SetArticulo_NSerieNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_NSerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_TyCNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Lineas.Articulo_TyCColumn)
        End Function

        ''' <summary>
        ''' Each of the 24 columns has a Set...Null method like this one, so any column can be
        ''' emptied after AddTraspasoAlmacenes_LineasRow has filled it.
        ''' </summary>
        Public Sub SetArticulo_TyCNull()
            Me(Me.tableTraspasoAlmacenes_Lineas.Articulo_TyCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the Lineas table's typed row events: the row and the DataRowAction, both
    ''' fixed at construction and read-only afterwards. The table's On... overrides create one for
    ''' each event from the base DataRowChangeEventArgs.
    ''' </summary>
    Public Class TraspasoAlmacenes_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TraspasoAlmacenes_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action passed by the table's On... overrides; nothing changes them
        ''' afterwards.
        ''' </summary>
        Public Sub New(ByVal row As TraspasoAlmacenes_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TraspasoAlmacenes_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction of the base event, such as Add, Change, Delete or Commit, telling
        ''' handlers which kind of change the row went through.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class TraspasoAlmacenes_SublineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of TraspasoAlmacenes_SublineasRow)
        ''' <summary>
        ''' Nine column fields. The table shares Fecha, Linea, Cod_Articulo, Alma_Entrada,
        ''' Alma_Salida and the two Trasp_Comunicaciones columns with the Lineas table, and adds
        ''' Sublinea and N_Serie.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnSublinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnN_Serie As Global.System.Data.DataColumn
        Private columnAlma_Entrada As Global.System.Data.DataColumn
        Private columnAlma_Salida As Global.System.Data.DataColumn
        Private columnTrasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnFecha_Trasp_Comunicaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' Same build sequence as the Lineas table, under the name TraspasoAlmacenes_Sublineas that
        ''' the DataSet's InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "TraspasoAlmacenes_Sublineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as the Lineas table's constructor: CaseSensitive, Locale and
        ''' Namespace are copied only when they differ from those of the source's DataSet, which
        ''' must exist.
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
        ''' Accessors for the nine cached column fields; each is Nothing for a column InitVars could
        ''' not find.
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

        Public ReadOnly Property SublineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSublinea
            End Get
        End Property

        Public ReadOnly Property Cod_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo
            End Get
        End Property

        Public ReadOnly Property N_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Serie
            End Get
        End Property

        Public ReadOnly Property Alma_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlma_Entrada
            End Get
        End Property

        Public ReadOnly Property Alma_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlma_Salida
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

        ''' <summary>
        ''' Counts rows in every state, including Deleted ones not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional typed access; out-of-range indexes throw IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TraspasoAlmacenes_SublineasRow
            Get
                Return CType(Me.Rows(index),TraspasoAlmacenes_SublineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the untyped ones by the On... overrides below.
        ''' </summary>
        Public Event TraspasoAlmacenes_SublineasRowChanging As TraspasoAlmacenes_SublineasRowChangeEventHandler

        Public Event TraspasoAlmacenes_SublineasRowChanged As TraspasoAlmacenes_SublineasRowChangeEventHandler

        Public Event TraspasoAlmacenes_SublineasRowDeleting As TraspasoAlmacenes_SublineasRowChangeEventHandler

        Public Event TraspasoAlmacenes_SublineasRowDeleted As TraspasoAlmacenes_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Accepts any row from NewTraspasoAlmacenes_SublineasRow. With no key or non-null column,
        ''' duplicate and empty rows are all accepted.
        ''' </summary>
        Public Overloads Sub AddTraspasoAlmacenes_SublineasRow(ByVal row As TraspasoAlmacenes_SublineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes nine values by position, in this order: Fecha, Linea, Sublinea, Cod_Articulo,
        ''' N_Serie, Alma_Entrada, Alma_Salida, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones.
        ''' For example, Linea 2 and Sublinea 1 land in columns 1 and 2. There is no key, so nothing
        ''' stops two rows with the same Fecha, Linea and Sublinea.
        ''' </summary>
        Public Overloads Function AddTraspasoAlmacenes_SublineasRow( _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Sublinea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal N_Serie As String,  _
                    ByVal Alma_Entrada As Decimal,  _
                    ByVal Alma_Salida As Decimal,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunicaciones As Date) As TraspasoAlmacenes_SublineasRow
            Dim rowTraspasoAlmacenes_SublineasRow As TraspasoAlmacenes_SublineasRow = CType(Me.NewRow,TraspasoAlmacenes_SublineasRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Sublinea, Cod_Articulo, N_Serie, Alma_Entrada, Alma_Salida, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones}
            rowTraspasoAlmacenes_SublineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTraspasoAlmacenes_SublineasRow)
            Return rowTraspasoAlmacenes_SublineasRow
        End Function

        ''' <summary>
        ''' Makes a schema-only copy; InitVars then rebinds the nine column fields to the clone's
        ''' own columns, as in the Lineas table.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TraspasoAlmacenes_SublineasDataTable = CType(MyBase.Clone,TraspasoAlmacenes_SublineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone a TraspasoAlmacenes_SublineasDataTable, so the CType in Clone
        ''' holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TraspasoAlmacenes_SublineasDataTable()
        End Function

        ''' <summary>
        ''' Rebinds the nine column fields by name; a missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnN_Serie = MyBase.Columns("N_Serie")
            Me.columnAlma_Entrada = MyBase.Columns("Alma_Entrada")
            Me.columnAlma_Salida = MyBase.Columns("Alma_Salida")
            Me.columnTrasp_Comunicaciones = MyBase.Columns("Trasp_Comunicaciones")
            Me.columnFecha_Trasp_Comunicaciones = MyBase.Columns("Fecha_Trasp_Comunicaciones")
        End Sub

        ''' <summary>
        ''' Builds nine columns, all nullable and starting at DBNull, in the order the Add
        ''' overload's array follows; changing one order means changing the other.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSublinea = New Global.System.Data.DataColumn("Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSublinea)
            Me.columnCod_Articulo = New Global.System.Data.DataColumn("Cod_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo)
            ' N_Serie is the only String column here, so an empty string is a stored value,
            ' distinct from DBNull.
            Me.columnN_Serie = New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie)
            Me.columnAlma_Entrada = New Global.System.Data.DataColumn("Alma_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlma_Entrada)
            Me.columnAlma_Salida = New Global.System.Data.DataColumn("Alma_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlma_Salida)
            Me.columnTrasp_Comunicaciones = New Global.System.Data.DataColumn("Trasp_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Comunicaciones)
            Me.columnFecha_Trasp_Comunicaciones = New Global.System.Data.DataColumn("Fecha_Trasp_Comunicaciones", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Comunicaciones)
        End Sub

        ''' <summary>
        ''' Makes a detached row with DBNull in all nine columns. It joins the table only through
        ''' AddTraspasoAlmacenes_SublineasRow(row).
        ''' </summary>
        Public Function NewTraspasoAlmacenes_SublineasRow() As TraspasoAlmacenes_SublineasRow
            Return CType(Me.NewRow,TraspasoAlmacenes_SublineasRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a TraspasoAlmacenes_SublineasRow, which all the typed
        ''' casts in the table depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TraspasoAlmacenes_SublineasRow(builder)
        End Function

        ''' <summary>
        ''' Lets base-class row arrays, such as those from Select, be created as arrays of
        ''' TraspasoAlmacenes_SublineasRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TraspasoAlmacenes_SublineasRow)
        End Function

        ''' <summary>
        ''' Base event first, then the typed one, with the same row and Action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TraspasoAlmacenes_SublineasRowChanged(Me, New TraspasoAlmacenes_SublineasRowChangeEvent(CType(e.Row,TraspasoAlmacenes_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the change is applied. A handler's exception propagates to the call that
        ''' made the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TraspasoAlmacenes_SublineasRowChanging(Me, New TraspasoAlmacenes_SublineasRowChangeEvent(CType(e.Row,TraspasoAlmacenes_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' After Delete, a never-accepted row is gone from Rows, while any other row remains in
        ''' Rows marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TraspasoAlmacenes_SublineasRowDeleted(Me, New TraspasoAlmacenes_SublineasRowChangeEvent(CType(e.Row,TraspasoAlmacenes_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row's current values are still readable here, before the delete takes effect.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TraspasoAlmacenes_SublineasRowDeleting(Me, New TraspasoAlmacenes_SublineasRowChangeEvent(CType(e.Row,TraspasoAlmacenes_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row without leaving a Deleted row behind, so an update pass never sees this
        ''' removal; the row's Delete keeps that record.
        ''' </summary>
        Public Sub RemoveTraspasoAlmacenes_SublineasRow(ByVal row As TraspasoAlmacenes_SublineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TraspasoAlmacenes_SublineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table reference, set once in the constructor and used by every accessor.
        ''' </summary>
        Private tableTraspasoAlmacenes_Sublineas As TraspasoAlmacenes_SublineasDataTable

        ''' <summary>
        ''' Called by NewRowFromBuilder; the builder has already tied the row to this typed table,
        ''' so the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTraspasoAlmacenes_Sublineas = CType(Me.Table,TraspasoAlmacenes_SublineasDataTable)
        End Sub

        ''' <summary>
        ''' Getters in this row read the cell and cast it, turning the InvalidCastException a DBNull
        ''' cell causes into StrongTypingException. Setters write the value directly and raise the
        ''' table's change events.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Sublinea is stored independently of Linea. Nothing here numbers it or checks that a
        ''' Lineas row with the same Linea exists.
        ''' </summary>
        Public Property Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sublinea' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.SublineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty string reads back as an empty string. Only DBNull makes this getter throw.
        ''' </summary>
        Public Property N_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.N_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.N_SerieColumn) = value
            End Set
        End Property

        Public Property Alma_Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.Alma_EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alma_Entrada' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.Alma_EntradaColumn) = value
            End Set
        End Property

        Public Property Alma_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.Alma_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alma_Salida' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.Alma_SalidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws on DBNull instead of giving False, so check IsTrasp_ComunicacionesNull first on
        ''' rows that may lack it.
        ''' </summary>
        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.Trasp_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Comunicaciones' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Fecha_Trasp_Comunicaciones() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas.Fecha_Trasp_ComunicacionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Trasp_Comunicaciones' in table 'TraspasoAlmacenes_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas.Fecha_Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True for DBNull, which is the value of every column on a row fresh from
        ''' NewTraspasoAlmacenes_SublineasRow.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSublineaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.SublineaColumn)
        End Function

        Public Sub SetSublineaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.SublineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True only for DBNull; an empty N_Serie string counts as a value.
        ''' </summary>
        Public Function IsN_SerieNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.N_SerieColumn)
        End Function

        Public Sub SetN_SerieNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.N_SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlma_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.Alma_EntradaColumn)
        End Function

        Public Sub SetAlma_EntradaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.Alma_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlma_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.Alma_SalidaColumn)
        End Function

        Public Sub SetAlma_SalidaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.Alma_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetTrasp_ComunicacionesNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Trasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas.Fecha_Trasp_ComunicacionesColumn)
        End Function

        ''' <summary>
        ''' Last of the nine Set...Null methods. Each one writes DBNull through the indexer and
        ''' raises the same events as a normal assignment.
        ''' </summary>
        Public Sub SetFecha_Trasp_ComunicacionesNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas.Fecha_Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the Sublineas table: the typed row and its DataRowAction, fixed when the
    ''' On... overrides create it.
    ''' </summary>
    Public Class TraspasoAlmacenes_SublineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TraspasoAlmacenes_SublineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TraspasoAlmacenes_SublineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TraspasoAlmacenes_SublineasRow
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

    Partial Public Class TraspasoAlmacenes_Sublineas_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of TraspasoAlmacenes_Sublineas_TyCRow)
        ''' <summary>
        ''' Eleven column fields. The table shares Fecha, Linea, Cod_Articulo, Uds, Alma_Entrada,
        ''' Alma_Salida and the Trasp_Comunicaciones pair with the Lineas table, adds D1, D2 and D3,
        ''' and has no Sublinea column.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnAlma_Entrada As Global.System.Data.DataColumn
        Private columnAlma_Salida As Global.System.Data.DataColumn
        Private columnTrasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnFecha_Trasp_Comunicaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' Same build sequence as the other tables, under the name that the DataSet's InitVars
        ''' looks up for the _TyC table.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "TraspasoAlmacenes_Sublineas_TyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies CaseSensitive, Locale and Namespace only where they differ from those of the
        ''' source's DataSet, and always copies Prefix and MinimumCapacity. The source must belong
        ''' to a DataSet.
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

        ''' <summary>
        ''' D1, D2 and D3 are Decimal columns that the other three tables lack; these accessors
        ''' return their cached fields.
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

        Public ReadOnly Property Alma_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlma_Entrada
            End Get
        End Property

        Public ReadOnly Property Alma_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlma_Salida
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

        ''' <summary>
        ''' Counts rows in every state, including Deleted rows not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional typed access; an index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TraspasoAlmacenes_Sublineas_TyCRow
            Get
                Return CType(Me.Rows(index),TraspasoAlmacenes_Sublineas_TyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the untyped ones by the overrides below.
        ''' </summary>
        Public Event TraspasoAlmacenes_Sublineas_TyCRowChanging As TraspasoAlmacenes_Sublineas_TyCRowChangeEventHandler

        Public Event TraspasoAlmacenes_Sublineas_TyCRowChanged As TraspasoAlmacenes_Sublineas_TyCRowChangeEventHandler

        Public Event TraspasoAlmacenes_Sublineas_TyCRowDeleting As TraspasoAlmacenes_Sublineas_TyCRowChangeEventHandler

        Public Event TraspasoAlmacenes_Sublineas_TyCRowDeleted As TraspasoAlmacenes_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Adds a row from NewTraspasoAlmacenes_Sublineas_TyCRow. Nothing is checked beyond the
        ''' row's ownership, since the table has no key and no non-null column.
        ''' </summary>
        Public Overloads Sub AddTraspasoAlmacenes_Sublineas_TyCRow(ByVal row As TraspasoAlmacenes_Sublineas_TyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes eleven values by position, with D1, D2 and D3 in columns 3 to 5, between
        ''' Cod_Articulo and Uds. For example, D1 10, D2 20, D3 30 and Uds 4 fill columns 3, 4, 5
        ''' and 6, and Alma_Entrada follows in column 7.
        ''' </summary>
        Public Overloads Function AddTraspasoAlmacenes_Sublineas_TyCRow( _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Alma_Entrada As Decimal,  _
                    ByVal Alma_Salida As Decimal,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunicaciones As Date) As TraspasoAlmacenes_Sublineas_TyCRow
            Dim rowTraspasoAlmacenes_Sublineas_TyCRow As TraspasoAlmacenes_Sublineas_TyCRow = CType(Me.NewRow,TraspasoAlmacenes_Sublineas_TyCRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Cod_Articulo, D1, D2, D3, Uds, Alma_Entrada, Alma_Salida, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones}
            rowTraspasoAlmacenes_Sublineas_TyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTraspasoAlmacenes_Sublineas_TyCRow)
            Return rowTraspasoAlmacenes_Sublineas_TyCRow
        End Function

        ''' <summary>
        ''' Makes a schema-only copy; InitVars rebinds the eleven column fields to the clone's
        ''' columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TraspasoAlmacenes_Sublineas_TyCDataTable = CType(MyBase.Clone,TraspasoAlmacenes_Sublineas_TyCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone an instance of this typed class, so the CType in Clone holds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TraspasoAlmacenes_Sublineas_TyCDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all eleven column fields by name; any name not found leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnAlma_Entrada = MyBase.Columns("Alma_Entrada")
            Me.columnAlma_Salida = MyBase.Columns("Alma_Salida")
            Me.columnTrasp_Comunicaciones = MyBase.Columns("Trasp_Comunicaciones")
            Me.columnFecha_Trasp_Comunicaciones = MyBase.Columns("Fecha_Trasp_Comunicaciones")
        End Sub

        ''' <summary>
        ''' Builds eleven nullable columns, every one starting at DBNull, in the order the Add
        ''' overload's array follows.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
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
            Me.columnAlma_Entrada = New Global.System.Data.DataColumn("Alma_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlma_Entrada)
            Me.columnAlma_Salida = New Global.System.Data.DataColumn("Alma_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlma_Salida)
            Me.columnTrasp_Comunicaciones = New Global.System.Data.DataColumn("Trasp_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Comunicaciones)
            Me.columnFecha_Trasp_Comunicaciones = New Global.System.Data.DataColumn("Fecha_Trasp_Comunicaciones", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Comunicaciones)
        End Sub

        ''' <summary>
        ''' Makes a detached row with DBNull in all eleven columns.
        ''' </summary>
        Public Function NewTraspasoAlmacenes_Sublineas_TyCRow() As TraspasoAlmacenes_Sublineas_TyCRow
            Return CType(Me.NewRow,TraspasoAlmacenes_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Ensures every row of this table is a TraspasoAlmacenes_Sublineas_TyCRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TraspasoAlmacenes_Sublineas_TyCRow(builder)
        End Function

        ''' <summary>
        ''' Row arrays built by the base class, such as those from Select, use this type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TraspasoAlmacenes_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged handlers run first, then the typed ones.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TraspasoAlmacenes_Sublineas_TyCRowChanged(Me, New TraspasoAlmacenes_Sublineas_TyCRowChangeEvent(CType(e.Row,TraspasoAlmacenes_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the change is applied; an exception here propagates to the caller that made
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TraspasoAlmacenes_Sublineas_TyCRowChanging(Me, New TraspasoAlmacenes_Sublineas_TyCRowChangeEvent(CType(e.Row,TraspasoAlmacenes_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' After Delete, a row that was never accepted has left Rows, while any other row stays
        ''' there marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TraspasoAlmacenes_Sublineas_TyCRowDeleted(Me, New TraspasoAlmacenes_Sublineas_TyCRowChangeEvent(CType(e.Row,TraspasoAlmacenes_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before deletion, while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TraspasoAlmacenes_Sublineas_TyCRowDeleting(Me, New TraspasoAlmacenes_Sublineas_TyCRowChangeEvent(CType(e.Row,TraspasoAlmacenes_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Drops the row with no Deleted state left behind, unlike the row's own Delete.
        ''' </summary>
        Public Sub RemoveTraspasoAlmacenes_Sublineas_TyCRow(ByVal row As TraspasoAlmacenes_Sublineas_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TraspasoAlmacenes_Sublineas_TyCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table reference cached by the constructor for all accessors.
        ''' </summary>
        Private tableTraspasoAlmacenes_Sublineas_TyC As TraspasoAlmacenes_Sublineas_TyCDataTable

        ''' <summary>
        ''' The builder comes from this table's NewRowFromBuilder, so the cast to the typed table
        ''' holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTraspasoAlmacenes_Sublineas_TyC = CType(Me.Table,TraspasoAlmacenes_Sublineas_TyCDataTable)
        End Sub

        ''' <summary>
        ''' Reads the cell as a Date and turns a DBNull cast failure into StrongTypingException; the
        ''' setter cannot store DBNull.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1, D2 and D3 share the same Decimal accessor pattern; each throws on DBNull and has its
        ''' own IsNull and SetNull pair below.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds here belongs to the _TyC row only; nothing links it to the Uds column of any Lineas
        ''' row.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.UdsColumn) = value
            End Set
        End Property

        Public Property Alma_Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Alma_EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alma_Entrada' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Alma_EntradaColumn) = value
            End Set
        End Property

        Public Property Alma_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Alma_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Alma_Salida' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Alma_SalidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean column: DBNull does not read as False but throws, so check
        ''' IsTrasp_ComunicacionesNull first.
        ''' </summary>
        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Trasp_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Comunicaciones' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Fecha_Trasp_Comunicaciones() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Fecha_Trasp_ComunicacionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Trasp_Comunicaciones' in table 'TraspasoAlmacenes_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Fecha_Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True for DBNull, the starting value of every column on a new row.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True when D1 holds DBNull; reading D1 is safe only when this returns False.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlma_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.Alma_EntradaColumn)
        End Function

        Public Sub SetAlma_EntradaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Alma_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlma_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.Alma_SalidaColumn)
        End Function

        Public Sub SetAlma_SalidaNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Alma_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetTrasp_ComunicacionesNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Trasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableTraspasoAlmacenes_Sublineas_TyC.Fecha_Trasp_ComunicacionesColumn)
        End Function

        ''' <summary>
        ''' Last Set...Null method of this row. It writes DBNull and raises the usual change events.
        ''' </summary>
        Public Sub SetFecha_Trasp_ComunicacionesNull()
            Me(Me.tableTraspasoAlmacenes_Sublineas_TyC.Fecha_Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the _TyC table: the typed row and its DataRowAction, read-only after
    ''' construction.
    ''' </summary>
    Public Class TraspasoAlmacenes_Sublineas_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TraspasoAlmacenes_Sublineas_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As TraspasoAlmacenes_Sublineas_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As TraspasoAlmacenes_Sublineas_TyCRow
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

    Partial Public Class TraspasoAlmacenes_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of TraspasoAlmacenes_CabeceraRow)

        ''' <summary>
        ''' The header table's only column, and also its primary key.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Unlike the other three tables, this one builds a key during InitClass, so its rows are
        ''' unique by Fecha from the moment it exists.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "TraspasoAlmacenes_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the key column, which InitVars rebinds by name after a clone.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' Counts rows in every state, as Rows.Count does, including Deleted rows not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional typed access; out-of-range indexes throw IndexOutOfRangeException.
        ''' FindByFecha looks a row up by key instead.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TraspasoAlmacenes_CabeceraRow
            Get
                Return CType(Me.Rows(index),TraspasoAlmacenes_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, each raised after its untyped counterpart by the overrides below.
        ''' </summary>
        Public Event TraspasoAlmacenes_CabeceraRowChanging As TraspasoAlmacenes_CabeceraRowChangeEventHandler

        Public Event TraspasoAlmacenes_CabeceraRowChanged As TraspasoAlmacenes_CabeceraRowChangeEventHandler

        Public Event TraspasoAlmacenes_CabeceraRowDeleting As TraspasoAlmacenes_CabeceraRowChangeEventHandler

        Public Event TraspasoAlmacenes_CabeceraRowDeleted As TraspasoAlmacenes_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Rows.Add checks the key while constraints are enforced. A row whose Fecha matches an
        ''' existing row throws ConstraintException, and one whose Fecha is DBNull throws
        ''' NoNullAllowedException.
        ''' </summary>
        Public Overloads Sub AddTraspasoAlmacenes_CabeceraRow(ByVal row As TraspasoAlmacenes_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Adds a header for one Fecha. Date values include the time, so 10:00 and 10:01 on the
        ''' same day are different keys, while a second call with the same date and time throws
        ''' ConstraintException.
        ''' </summary>
        Public Overloads Function AddTraspasoAlmacenes_CabeceraRow(ByVal Fecha As Date) As TraspasoAlmacenes_CabeceraRow
            Dim rowTraspasoAlmacenes_CabeceraRow As TraspasoAlmacenes_CabeceraRow = CType(Me.NewRow,TraspasoAlmacenes_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Fecha}
            rowTraspasoAlmacenes_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTraspasoAlmacenes_CabeceraRow)
            Return rowTraspasoAlmacenes_CabeceraRow
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key set up in InitClass and returns Nothing when no row
        ''' has exactly that Date, time included. For example, searching for midnight does not find
        ''' a row stored at 10:00 that day.
        ''' </summary>
        Public Function FindByFecha(ByVal Fecha As Date) As TraspasoAlmacenes_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Fecha}),TraspasoAlmacenes_CabeceraRow)
        End Function

        ''' <summary>
        ''' Makes a schema-only copy; the key constraint comes along with the schema, and InitVars
        ''' rebinds the Fecha field.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TraspasoAlmacenes_CabeceraDataTable = CType(MyBase.Clone,TraspasoAlmacenes_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone an instance of this typed class, which the CType in Clone needs.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TraspasoAlmacenes_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Only Fecha needs rebinding; a missing column would leave FechaColumn Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        ''' <summary>
        ''' Builds the single column and then its key. The constraint refers to columnFecha, so the
        ''' column must be added to Columns first.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            ' A UniqueConstraint built with isPrimaryKey True also becomes the table's PrimaryKey,
            ' which Rows.Find and FindByFecha need.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha}, true))
            ' Keeps Fecha non-null on the column itself. With EnforceConstraints on, Rows.Add
            ' rejects a header row whose Fecha is DBNull.
            Me.columnFecha.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The new row's Fecha is DBNull, so it must be set before Rows.Add will accept the row.
        ''' </summary>
        Public Function NewTraspasoAlmacenes_CabeceraRow() As TraspasoAlmacenes_CabeceraRow
            Return CType(Me.NewRow,TraspasoAlmacenes_CabeceraRow)
        End Function

        ''' <summary>
        ''' Makes every header row a TraspasoAlmacenes_CabeceraRow, which the casts in Item,
        ''' FindByFecha and the events rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TraspasoAlmacenes_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Row arrays created by the base class, such as those from Select, use this type.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TraspasoAlmacenes_CabeceraRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged handlers run first, then the typed ones, with the same row and
        ''' Action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TraspasoAlmacenes_CabeceraRowChanged(Me, New TraspasoAlmacenes_CabeceraRowChangeEvent(CType(e.Row,TraspasoAlmacenes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the change is applied, and before the key check that follows it; an
        ''' exception from a handler stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TraspasoAlmacenes_CabeceraRowChanging(Me, New TraspasoAlmacenes_CabeceraRowChangeEvent(CType(e.Row,TraspasoAlmacenes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' After Delete, a never-accepted header row has left Rows, while any other stays there
        ''' marked Deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TraspasoAlmacenes_CabeceraRowDeleted(Me, New TraspasoAlmacenes_CabeceraRowChangeEvent(CType(e.Row,TraspasoAlmacenes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before deletion, while the row's Fecha can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TraspasoAlmacenes_CabeceraRowDeleting(Me, New TraspasoAlmacenes_CabeceraRowChangeEvent(CType(e.Row,TraspasoAlmacenes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Drops the header row with no Deleted state left behind, so an update pass never learns
        ''' of the removal.
        ''' </summary>
        Public Sub RemoveTraspasoAlmacenes_CabeceraRow(ByVal row As TraspasoAlmacenes_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TraspasoAlmacenes_CabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table reference, cached by the constructor for the Fecha accessor.
        ''' </summary>
        Private tableTraspasoAlmacenes_Cabecera As TraspasoAlmacenes_CabeceraDataTable

        ''' <summary>
        ''' The builder comes from this table's NewRowFromBuilder, so the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTraspasoAlmacenes_Cabecera = CType(Me.Table,TraspasoAlmacenes_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Once the row is in the table, Fecha cannot be DBNull, so this getter throws only for a
        ''' detached row whose Fecha has not yet been set.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTraspasoAlmacenes_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'TraspasoAlmacenes_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                ' Changing Fecha changes the key. While constraints are enforced, a value already
                ' used by another row throws ConstraintException, and afterwards FindByFecha finds
                ' this row only by its new date.
                Me(Me.tableTraspasoAlmacenes_Cabecera.FechaColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Event data for the header table: the typed row and its DataRowAction, both fixed when the
    ''' table's On... overrides create it.
    ''' </summary>
    Public Class TraspasoAlmacenes_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TraspasoAlmacenes_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action once; the read-only properties below return them unchanged.
        ''' </summary>
        Public Sub New(ByVal row As TraspasoAlmacenes_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TraspasoAlmacenes_CabeceraRow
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
