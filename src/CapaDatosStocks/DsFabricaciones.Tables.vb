Option Strict Off
Option Explicit On

'Members of the typed DataSet DsFabricaciones that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsFabricaciones
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds a typed DataSet of three tables. Each table is a typed DataTable whose columns are
    ''' created in code, paired with a typed DataRow that exposes each column as a property and with
    ''' an EventArgs class and delegate for its row events. The DataSet constructor creates the
    ''' three tables, and each table's constructor creates its columns. Private fields in every
    ''' class cache the DataTable and DataColumn objects, so typed access skips name lookups. After
    ''' a Clone, InitVars must rebind those fields by name to the copy's own tables and columns. Of
    ''' the three InitClass methods, only the header table's sets a key: Fecha is unique and
    ''' primary, and FindByFecha relies on it.
    ''' </summary>
    Private tableFabricaciones_Lineas As Fabricaciones_LineasDataTable
    ''' <summary>
    ''' Holds the sublines table; it is Nothing until InitClass or InitVars assigns it, and it keeps
    ''' pointing at the same object even if Tables is later changed without calling InitVars.
    ''' </summary>
    Private tableFabricaciones_Sublineas As Fabricaciones_SublineasDataTable

    ''' <summary>
    ''' Holds the header table, the only one of the three whose own InitClass adds a constraint.
    ''' </summary>
    Private tableFabricaciones_Cabecera As Fabricaciones_CabeceraDataTable

    ''' <summary>
    ''' Builds the whole schema when the DataSet is created. InitClass makes the three typed tables
    ''' and adds them to Tables, wrapped in the ISupportInitialize pair BeginInit and EndInit so the
    ''' setup runs as one initialization pass. The new DataSet holds empty tables; rows come only
    ''' from later fills or Add calls.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached typed table rather than looking it up in Tables by name. Browsable(false)
    ''' hides it from design-time property grids, and DesignerSerializationVisibility.Content makes
    ''' designers serialize the table's contents instead of the reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fabricaciones_Lineas() As Fabricaciones_LineasDataTable
        Get
            Return Me.tableFabricaciones_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Same pattern as Fabricaciones_Lineas: the value is whatever InitClass or InitVars last
    ''' stored. If a table is swapped in Tables without a later InitVars, this still returns the old
    ''' object.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fabricaciones_Sublineas() As Fabricaciones_SublineasDataTable
        Get
            Return Me.tableFabricaciones_Sublineas
        End Get
    End Property

    ''' <summary>
    ''' Header table accessor. Code that calls FindByFecha reaches the table through here, and that
    ''' method depends on the key built in the table's InitClass.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fabricaciones_Cabecera() As Fabricaciones_CabeceraDataTable
        Get
            Return Me.tableFabricaciones_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' DataSet.Clone copies the structure (tables, columns and constraints) but no rows. InitVars
    ''' on the copy then looks each table up by name in the copy's own Tables, so the typed
    ''' properties of the clone return the clone's tables and not this instance's. The schema
    ''' serialization mode is copied explicitly afterwards so the clone serializes the same way as
    ''' the source.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsFabricaciones = CType(MyBase.Clone,DsFabricaciones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shortcut that rebinds both the table fields and each table's column fields. Clone uses this
    ''' form.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Rebinds each table field by exact name. A name with no table in Tables yields Nothing, and
    ''' the field becomes Nothing. A table with the right name that is a plain DataTable rather than
    ''' the typed class makes CType throw InvalidCastException. With initTable True, each table
    ''' found also rebinds its own column cache; with False, the column fields are left as they
    ''' were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' This name must match the TableName set in the table's constructor. If one is renamed
        ' without the other, the field ends up Nothing after any rebind.
        Me.tableFabricaciones_Lineas = CType(MyBase.Tables("Fabricaciones_Lineas"),Fabricaciones_LineasDataTable)
        If (initTable = true) Then
            ' Skips the column rebind when the table is absent, because calling InitVars on
            ' Nothing would throw NullReferenceException.
            If (Not (Me.tableFabricaciones_Lineas) Is Nothing) Then
                Me.tableFabricaciones_Lineas.InitVars
            End If
        End If
        ' Same lookup for the sublines table, using the name its constructor sets.
        Me.tableFabricaciones_Sublineas = CType(MyBase.Tables("Fabricaciones_Sublineas"),Fabricaciones_SublineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFabricaciones_Sublineas) Is Nothing) Then
                Me.tableFabricaciones_Sublineas.InitVars
            End If
        End If
        ' Same lookup for the header table; its InitVars has only the Fecha column to rebind.
        Me.tableFabricaciones_Cabecera = CType(MyBase.Tables("Fabricaciones_Cabecera"),Fabricaciones_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFabricaciones_Cabecera) Is Nothing) Then
                Me.tableFabricaciones_Cabecera.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet-level options, then creates each typed table and adds it to Tables.
    ''' EnforceConstraints True makes the header table's unique key active, so adding or editing a
    ''' header row to repeat an existing Fecha throws ConstraintException. IncludeSchema makes the
    ''' serialized form carry the schema along with the data.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsFabricaciones"
        Me.Prefix = ""
        ' XML namespace the DataSet writes and reads its XML with; the empty Prefix means no
        ' prefix is emitted for it.
        Me.Namespace = "http://tempuri.org/DsFabricaciones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The order of these Add calls fixes each table's position in Tables: Lineas at 0,
        ' Sublineas at 1, Cabecera at 2. Any code that indexes Tables by position depends on this
        ' order.
        Me.tableFabricaciones_Lineas = New Fabricaciones_LineasDataTable()
        MyBase.Tables.Add(Me.tableFabricaciones_Lineas)
        Me.tableFabricaciones_Sublineas = New Fabricaciones_SublineasDataTable()
        MyBase.Tables.Add(Me.tableFabricaciones_Sublineas)
        Me.tableFabricaciones_Cabecera = New Fabricaciones_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableFabricaciones_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler signature for the typed row events of the lines table. The argument carries the
    ''' typed row and the DataRowAction that triggered the event.
    ''' </summary>
    Public Delegate Sub Fabricaciones_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Fabricaciones_LineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the typed sublines row events, shaped like the lines one.
    ''' </summary>
    Public Delegate Sub Fabricaciones_SublineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Fabricaciones_SublineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the typed header row events.
    ''' </summary>
    Public Delegate Sub Fabricaciones_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Fabricaciones_CabeceraRowChangeEvent)

    Partial Public Class Fabricaciones_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fabricaciones_LineasRow)
        ''' <summary>
        ''' Cached DataColumn objects, one per column. InitClass assigns them when a table is built,
        ''' and InitVars reassigns them after a clone; every typed row property reads through them.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnMotivo As Global.System.Data.DataColumn
        Private columnTrasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnFecha_Trasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnPMC As Global.System.Data.DataColumn
        Private columnUPC As Global.System.Data.DataColumn
        Private columnUdsCoef As Global.System.Data.DataColumn
        Private columnCoeficiente As Global.System.Data.DataColumn
        Private columnIndice_Coeficiente As Global.System.Data.DataColumn
        Private columnCod_Fabricacion As Global.System.Data.DataColumn
        Private columnES As Global.System.Data.DataColumn
        Private columnLote As Global.System.Data.DataColumn
        Private columnTrazabilidad As Global.System.Data.DataColumn
        Private columnArticulo_NSerie As Global.System.Data.DataColumn
        Private columnN_Serie As Global.System.Data.DataColumn

        ''' <summary>
        ''' Constructor for a fresh table. It first sets the name under which
        ''' DsFabricaciones.InitVars looks the table up, then builds all 19 columns in InitClass
        ''' between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Fabricaciones_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table but creates no columns, so every column
        ''' field stays Nothing until InitVars runs on a table that has the columns. The source must
        ''' belong to a DataSet: each comparison reads table.DataSet and throws
        ''' NullReferenceException if it is Nothing.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' DataSet's value. For example, a source with CaseSensitive True inside a DataSet with
            ' False copies True. A source with False in that same DataSet copies nothing and
            ' leaves this table's default.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names, so two CultureInfo objects for the
            ' same culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix and MinimumCapacity are copied whatever
            ' their value.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Each Column property returns its cached field. On a table made by the copying
        ''' constructor the field is Nothing until InitVars runs, and any typed row property that
        ''' uses it fails until then.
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

        Public ReadOnly Property Cod_FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Fabricacion
            End Get
        End Property

        ''' <summary>
        ''' ES is the table's only Integer column; the other numeric columns are Decimal, and the
        ''' row property and Add parameter for ES use Integer to match.
        ''' </summary>
        Public ReadOnly Property ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnES
            End Get
        End Property

        ''' <summary>
        ''' Lote and N_Serie are the table's two String columns; the rest are Date, Decimal, Boolean
        ''' or the Integer ES.
        ''' </summary>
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

        Public ReadOnly Property Articulo_NSerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_NSerie
            End Get
        End Property

        Public ReadOnly Property N_SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Serie
            End Get
        End Property

        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that stay in the collection
        ''' until AcceptChanges. Browsable(false) keeps it out of design-time grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Indexes by position in Rows and casts to the typed row. The cast holds because
        ''' NewRowFromBuilder makes every row of this table the typed class. An index outside 0 to
        ''' Count - 1 throws from the Rows collection, and rows marked Deleted are still returned.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Fabricaciones_LineasRow
            Get
                Return CType(Me.Rows(index),Fabricaciones_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events. The On overrides below raise them, always after the base event has fired.
        ''' </summary>
        Public Event Fabricaciones_LineasRowChanging As Fabricaciones_LineasRowChangeEventHandler

        Public Event Fabricaciones_LineasRowChanged As Fabricaciones_LineasRowChangeEventHandler

        Public Event Fabricaciones_LineasRowDeleting As Fabricaciones_LineasRowChangeEventHandler

        Public Event Fabricaciones_LineasRowDeleted As Fabricaciones_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row already built, normally one from NewFabricaciones_LineasRow. A row that
        ''' already belongs to a table makes Rows.Add throw, and the add raises RowChanging and
        ''' RowChanged with action Add.
        ''' </summary>
        Public Overloads Sub AddFabricaciones_LineasRow(ByVal row As Fabricaciones_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. The values go into ItemArray by position, so
        ''' the parameter order must follow InitClass: Fecha lands at index 0, Linea at 1, and so on
        ''' up to N_Serie at 18. The Date, Decimal, Boolean and Integer parameters cannot carry
        ''' DBNull. To leave one of those columns null, build the row with
        ''' NewFabricaciones_LineasRow, call its Set...Null methods and add it with the other
        ''' overload.
        ''' </summary>
        Public Overloads Function AddFabricaciones_LineasRow( _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Motivo As Decimal,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunicaciones As Date,  _
                    ByVal PMC As Decimal,  _
                    ByVal UPC As Decimal,  _
                    ByVal UdsCoef As Decimal,  _
                    ByVal Coeficiente As Decimal,  _
                    ByVal Indice_Coeficiente As Decimal,  _
                    ByVal Cod_Fabricacion As Decimal,  _
                    ByVal ES As Integer,  _
                    ByVal Lote As String,  _
                    ByVal Trazabilidad As Boolean,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal N_Serie As String) As Fabricaciones_LineasRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always matches.
            Dim rowFabricaciones_LineasRow As Fabricaciones_LineasRow = CType(Me.NewRow,Fabricaciones_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Cod_Articulo, Uds, Almacen, Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, UdsCoef, Coeficiente, Indice_Coeficiente, Cod_Fabricacion, ES, Lote, Trazabilidad, Articulo_NSerie, N_Serie}
            ' Setting ItemArray converts each element to its column's type. A value that cannot be
            ' converted throws here, before the row reaches Rows.
            rowFabricaciones_LineasRow.ItemArray = columnValuesArray
            ' Only at this point do the table's constraints apply and the Add events fire, which
            ' the overrides below pass on as typed events.
            Me.Rows.Add(rowFabricaciones_LineasRow)
            Return rowFabricaciones_LineasRow
        End Function

        ''' <summary>
        ''' DataTable.Clone copies columns and constraints but no rows, and it creates the new
        ''' object through CreateInstance. InitVars then rebinds the copy's column fields to its own
        ''' columns by name, so the clone does not read through this table's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fabricaciones_LineasDataTable = CType(MyBase.Clone,Fabricaciones_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base methods such as Clone and Copy create this typed class instead of a plain
        ''' DataTable, which is why the cast in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fabricaciones_LineasDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each cached column by exact name. Looking up a name that is not in Columns
        ''' yields Nothing rather than an error, so a table missing a column only fails later, when
        ''' a row property touches that column.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnMotivo = MyBase.Columns("Motivo")
            Me.columnTrasp_Comunicaciones = MyBase.Columns("Trasp_Comunicaciones")
            Me.columnFecha_Trasp_Comunicaciones = MyBase.Columns("Fecha_Trasp_Comunicaciones")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnUdsCoef = MyBase.Columns("UdsCoef")
            Me.columnCoeficiente = MyBase.Columns("Coeficiente")
            Me.columnIndice_Coeficiente = MyBase.Columns("Indice_Coeficiente")
            Me.columnCod_Fabricacion = MyBase.Columns("Cod_Fabricacion")
            Me.columnES = MyBase.Columns("ES")
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnTrazabilidad = MyBase.Columns("Trazabilidad")
            Me.columnArticulo_NSerie = MyBase.Columns("Articulo_NSerie")
            Me.columnN_Serie = MyBase.Columns("N_Serie")
        End Sub

        ''' <summary>
        ''' Builds the schema of a new table. Each column is created with its name and type, mapped
        ''' as an XML element, and added in an order that fixes its ordinal. This method sets no
        ''' key, default value or AllowDBNull, so every column here starts nullable and duplicate
        ''' rows meet no constraint from it.
        ''' </summary>
        Private Sub InitClass()
            ' Fecha gets ordinal 0. Reordering these Add calls changes the ordinals and with them
            ' the meaning of the ItemArray positions in AddFabricaciones_LineasRow.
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
            Me.columnMotivo = New Global.System.Data.DataColumn("Motivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo)
            Me.columnTrasp_Comunicaciones = New Global.System.Data.DataColumn("Trasp_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Comunicaciones)
            Me.columnFecha_Trasp_Comunicaciones = New Global.System.Data.DataColumn("Fecha_Trasp_Comunicaciones", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Comunicaciones)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnUdsCoef = New Global.System.Data.DataColumn("UdsCoef", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsCoef)
            Me.columnCoeficiente = New Global.System.Data.DataColumn("Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeficiente)
            Me.columnIndice_Coeficiente = New Global.System.Data.DataColumn("Indice_Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndice_Coeficiente)
            Me.columnCod_Fabricacion = New Global.System.Data.DataColumn("Cod_Fabricacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Fabricacion)
            ' ES is created as Integer, ordinal 14. A Decimal value such as 1.5 written to it is
            ' converted to the column type, not kept as a fraction.
            Me.columnES = New Global.System.Data.DataColumn("ES", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnES)
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnTrazabilidad = New Global.System.Data.DataColumn("Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrazabilidad)
            Me.columnArticulo_NSerie = New Global.System.Data.DataColumn("Articulo_NSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_NSerie)
            Me.columnN_Serie = New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema and DBNull in every column. It is not in
        ''' Rows until it is passed to AddFabricaciones_LineasRow, so it can be filled, including
        ''' through the Set...Null methods, before constraints apply.
        ''' </summary>
        Public Function NewFabricaciones_LineasRow() As Fabricaciones_LineasRow
            Return CType(Me.NewRow,Fabricaciones_LineasRow)
        End Function

        ''' <summary>
        ''' Called by the base row-creation path. Returning the typed row here makes every row of
        ''' this table a Fabricaciones_LineasRow, which lets the casts in Item, the Add methods and
        ''' the event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fabricaciones_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type this table holds; the base uses it when it builds
        ''' arrays of rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fabricaciones_LineasRow)
        End Function

        ''' <summary>
        ''' Each override lets the base class raise its untyped event first, then raises the typed
        ''' event with the row cast to the typed class and the same DataRowAction. Handlers of the
        ''' typed event therefore always run after those of the base event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Fabricaciones_LineasRowChanged(Me, New Fabricaciones_LineasRowChangeEvent(CType(e.Row,Fabricaciones_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' RowChanging fires before the change is committed to the row, so an exception thrown by a
        ''' handler of either event stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Fabricaciones_LineasRowChanging(Me, New Fabricaciones_LineasRowChangeEvent(CType(e.Row,Fabricaciones_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after the row state becomes Deleted; reading the row's current values inside a
        ''' handler then throws DeletedRowInaccessibleException, while original values stay
        ''' readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Fabricaciones_LineasRowDeleted(Me, New Fabricaciones_LineasRowChangeEvent(CType(e.Row,Fabricaciones_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the row is marked Deleted, so handlers can still read its current values
        ''' here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Fabricaciones_LineasRowDeleting(Me, New Fabricaciones_LineasRowChangeEvent(CType(e.Row,Fabricaciones_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending delete
        ''' is left for a later update to send. Call the row's Delete method when the deletion has
        ''' to reach the database.
        ''' </summary>
        Public Sub RemoveFabricaciones_LineasRow(ByVal row As Fabricaciones_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Fabricaciones_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The table that created this row, captured once in the constructor so each property
        ''' reaches the column cache without casting Me.Table every time.
        ''' </summary>
        Private tableFabricaciones_Lineas As Fabricaciones_LineasDataTable

        ''' <summary>
        ''' Called only from the table's NewRowFromBuilder. The base constructor has already tied
        ''' the row to its table from the builder, so Me.Table is the owning typed table and the
        ''' cast succeeds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFabricaciones_Lineas = CType(Me.Table,Fabricaciones_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Every typed getter follows one pattern. It reads the column through the row indexer and
        ''' casts to the property type. A stored DBNull makes the cast throw InvalidCastException,
        ''' which is rethrown as StrongTypingException naming the column, so callers should test the
        ''' matching Is...Null method first. Every setter stores the value directly through the same
        ''' cached column.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    ' For example, a row from NewFabricaciones_LineasRow that was never given a
                    ' Fecha holds DBNull. This getter then throws StrongTypingException, while
                    ' IsFechaNull returns True.
                    Return CType(Me(Me.tableFabricaciones_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is written through the column cached on the owning table, so it lands
                ' at ordinal 0 regardless of how the row was created.
                Me(Me.tableFabricaciones_Lineas.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    ' Same pattern for Linea: the stored Decimal is returned, and DBNull throws
                    ' until a value is set.
                    Return CType(Me(Me.tableFabricaciones_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.UdsColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.AlmacenColumn) = value
            End Set
        End Property

        Public Property Motivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.MotivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.MotivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean columns get no default either: a new row holds DBNull here, and reading it
        ''' throws instead of returning False.
        ''' </summary>
        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.Trasp_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Comunicaciones' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Fecha_Trasp_Comunicaciones() As Date
            Get
                Try 
                    ' Being a Date, the copy date cannot be represented as Nothing through this
                    ' property; use IsFecha_Trasp_ComunicacionesNull and
                    ' SetFecha_Trasp_ComunicacionesNull for the no-date case.
                    Return CType(Me(Me.tableFabricaciones_Lineas.Fecha_Trasp_ComunicacionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Trasp_Comunicaciones' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.Fecha_Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.UPCColumn) = value
            End Set
        End Property

        Public Property UdsCoef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.UdsCoefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCoef' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.UdsCoefColumn) = value
            End Set
        End Property

        Public Property Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeficiente' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.CoeficienteColumn) = value
            End Set
        End Property

        Public Property Indice_Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.Indice_CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice_Coeficiente' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.Indice_CoeficienteColumn) = value
            End Set
        End Property

        Public Property Cod_Fabricacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.Cod_FabricacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Fabricacion' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.Cod_FabricacionColumn) = value
            End Set
        End Property

        Public Property ES() As Integer
            Get
                Try 
                    ' Integer cast of ES; as with the Decimal columns, DBNull throws, so IsESNull
                    ' is the check to run first.
                    Return CType(Me(Me.tableFabricaciones_Lineas.ESColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ES' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.ESColumn) = value
            End Set
        End Property

        Public Property Lote() As String
            Get
                Try 
                    ' String columns keep the same rule: a DBNull value is not turned into Nothing
                    ' or an empty string, and the VB conversion of DBNull to String throws, which
                    ' surfaces as StrongTypingException.
                    Return CType(Me(Me.tableFabricaciones_Lineas.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.LoteColumn) = value
            End Set
        End Property

        Public Property Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trazabilidad' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Articulo_NSerie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Lineas.Articulo_NSerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_NSerie' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.Articulo_NSerieColumn) = value
            End Set
        End Property

        Public Property N_Serie() As String
            Get
                Try 
                    ' N_Serie follows the Lote rule, so rows with no serial number must be
                    ' detected with IsN_SerieNull rather than by comparing to an empty string.
                    Return CType(Me(Me.tableFabricaciones_Lineas.N_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie' in table 'Fabricaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Lineas.N_SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The Is...Null and Set...Null pairs are the way to test for and store DBNull on this row,
        ''' because the typed getters throw on it rather than return it.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.FechaColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull.Value through Convert.DBNull. Afterwards IsFechaNull returns True and the
        ''' Fecha getter throws until a date is set again.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableFabricaciones_Lineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableFabricaciones_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks for DBNull rather than for zero, so a stored 0 counts as a value and returns
        ''' False here.
        ''' </summary>
        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableFabricaciones_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableFabricaciones_Lineas.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableFabricaciones_Lineas.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Each Is method asks the base IsNull about the cached column; on a row whose table column
        ''' field is Nothing it fails the same way the getters would.
        ''' </summary>
        Public Function IsMotivoNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.MotivoColumn)
        End Function

        Public Sub SetMotivoNull()
            Me(Me.tableFabricaciones_Lineas.MotivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetTrasp_ComunicacionesNull()
            Me(Me.tableFabricaciones_Lineas.Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Lets callers tell a row without a copy date from one with a date before reading
        ''' Fecha_Trasp_Comunicaciones.
        ''' </summary>
        Public Function IsFecha_Trasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.Fecha_Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetFecha_Trasp_ComunicacionesNull()
            Me(Me.tableFabricaciones_Lineas.Fecha_Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableFabricaciones_Lineas.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableFabricaciones_Lineas.UPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCoefNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.UdsCoefColumn)
        End Function

        Public Sub SetUdsCoefNull()
            Me(Me.tableFabricaciones_Lineas.UdsCoefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.CoeficienteColumn)
        End Function

        Public Sub SetCoeficienteNull()
            Me(Me.tableFabricaciones_Lineas.CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndice_CoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.Indice_CoeficienteColumn)
        End Function

        Public Sub SetIndice_CoeficienteNull()
            Me(Me.tableFabricaciones_Lineas.Indice_CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_FabricacionNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.Cod_FabricacionColumn)
        End Function

        Public Sub SetCod_FabricacionNull()
            Me(Me.tableFabricaciones_Lineas.Cod_FabricacionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before reading ES, whose Integer getter throws on DBNull.
        ''' </summary>
        Public Function IsESNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.ESColumn)
        End Function

        Public Sub SetESNull()
            Me(Me.tableFabricaciones_Lineas.ESColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True only for DBNull; an empty string stored in Lote counts as a value.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.LoteColumn)
        End Function

        ''' <summary>
        ''' Clears the lot to DBNull, which is distinct from storing an empty string and is what
        ''' IsLoteNull detects.
        ''' </summary>
        Public Sub SetLoteNull()
            Me(Me.tableFabricaciones_Lineas.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.TrazabilidadColumn)
        End Function

        Public Sub SetTrazabilidadNull()
            Me(Me.tableFabricaciones_Lineas.TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_NSerieNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.Articulo_NSerieColumn)
        End Function

        Public Sub SetArticulo_NSerieNull()
            Me(Me.tableFabricaciones_Lineas.Articulo_NSerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsN_SerieNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Lineas.N_SerieColumn)
        End Function

        Public Sub SetN_SerieNull()
            Me(Me.tableFabricaciones_Lineas.N_SerieColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event argument for the typed line events. The row and the DataRowAction are fixed at
    ''' construction and exposed read-only.
    ''' </summary>
    Public Class Fabricaciones_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row is held by reference, so handlers see its current state, not a snapshot taken
        ''' when the event fired.
        ''' </summary>
        Private eventRow As Fabricaciones_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On overrides with the base event's row, already cast to the typed
        ''' class, and its action.
        ''' </summary>
        Public Sub New(ByVal row As Fabricaciones_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Fabricaciones_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers which operation raised the event, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Fabricaciones_SublineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fabricaciones_SublineasRow)
        ''' <summary>
        ''' Column cache for the eight sublines columns, filled by InitClass for a new table and by
        ''' InitVars after a clone.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnSublinea As Global.System.Data.DataColumn
        Private columnCod_Articulo_Fabricado As Global.System.Data.DataColumn
        Private columnLote_Articulo_Fabricado As Global.System.Data.DataColumn
        Private columnOrden_Fabricacion As Global.System.Data.DataColumn
        Private columnCod_Articulo_Ingrediente As Global.System.Data.DataColumn
        Private columnLote_Ingrediente As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name DsFabricaciones.InitVars looks up, then builds the eight columns in
        ''' InitClass between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Fabricaciones_Sublineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table settings the same way as the lines table. It builds no columns, needs a
        ''' source that belongs to a DataSet, and copies CaseSensitive, Locale and Namespace only
        ''' where they differ from the source's DataSet.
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
        ''' Column accessors return the cached fields and are Nothing until InitClass or InitVars
        ''' has run on this table.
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

        Public ReadOnly Property Cod_Articulo_FabricadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo_Fabricado
            End Get
        End Property

        Public ReadOnly Property Lote_Articulo_FabricadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote_Articulo_Fabricado
            End Get
        End Property

        Public ReadOnly Property Orden_FabricacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrden_Fabricacion
            End Get
        End Property

        Public ReadOnly Property Cod_Articulo_IngredienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Articulo_Ingrediente
            End Get
        End Property

        Public ReadOnly Property Lote_IngredienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLote_Ingrediente
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted that remain in Rows until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access cast to the typed row; this works because NewRowFromBuilder always
        ''' builds that row type.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Fabricaciones_SublineasRow
            Get
                Return CType(Me.Rows(index),Fabricaciones_SublineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised from the On overrides after the matching base events.
        ''' </summary>
        Public Event Fabricaciones_SublineasRowChanging As Fabricaciones_SublineasRowChangeEventHandler

        Public Event Fabricaciones_SublineasRowChanged As Fabricaciones_SublineasRowChangeEventHandler

        Public Event Fabricaciones_SublineasRowDeleting As Fabricaciones_SublineasRowChangeEventHandler

        Public Event Fabricaciones_SublineasRowDeleted As Fabricaciones_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built by NewFabricaciones_SublineasRow; constraints and Add events apply at
        ''' this point.
        ''' </summary>
        Public Overloads Sub AddFabricaciones_SublineasRow(ByVal row As Fabricaciones_SublineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row from eight values placed into ItemArray by position: Fecha 0,
        ''' Linea 1, Sublinea 2, Cod_Articulo_Fabricado 3, Lote_Articulo_Fabricado 4,
        ''' Orden_Fabricacion 5, Cod_Articulo_Ingrediente 6, Lote_Ingrediente 7. This matches the
        ''' Add order in InitClass, so both must change together.
        ''' </summary>
        Public Overloads Function AddFabricaciones_SublineasRow( _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Sublinea As Decimal,  _
                    ByVal Cod_Articulo_Fabricado As Decimal,  _
                    ByVal Lote_Articulo_Fabricado As String,  _
                    ByVal Orden_Fabricacion As Decimal,  _
                    ByVal Cod_Articulo_Ingrediente As Decimal,  _
                    ByVal Lote_Ingrediente As String) As Fabricaciones_SublineasRow
            Dim rowFabricaciones_SublineasRow As Fabricaciones_SublineasRow = CType(Me.NewRow,Fabricaciones_SublineasRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Sublinea, Cod_Articulo_Fabricado, Lote_Articulo_Fabricado, Orden_Fabricacion, Cod_Articulo_Ingrediente, Lote_Ingrediente}
            ' Type conversion of each element happens here, so a bad value throws before Rows.Add
            ' and no row is added.
            rowFabricaciones_SublineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFabricaciones_SublineasRow)
            Return rowFabricaciones_SublineasRow
        End Function

        ''' <summary>
        ''' Copies structure without rows through CreateInstance, then rebinds the copy's column
        ''' fields by name with InitVars.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fabricaciones_SublineasDataTable = CType(MyBase.Clone,Fabricaciones_SublineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base Clone and Copy produce this typed class, which the cast in Clone expects.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fabricaciones_SublineasDataTable()
        End Function

        ''' <summary>
        ''' A column name missing from Columns leaves its field Nothing instead of throwing here.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
            Me.columnCod_Articulo_Fabricado = MyBase.Columns("Cod_Articulo_Fabricado")
            Me.columnLote_Articulo_Fabricado = MyBase.Columns("Lote_Articulo_Fabricado")
            Me.columnOrden_Fabricacion = MyBase.Columns("Orden_Fabricacion")
            Me.columnCod_Articulo_Ingrediente = MyBase.Columns("Cod_Articulo_Ingrediente")
            Me.columnLote_Ingrediente = MyBase.Columns("Lote_Ingrediente")
        End Sub

        ''' <summary>
        ''' Creates the columns in ordinal order. Fecha is Date, the two lot columns are String and
        ''' the rest are Decimal. No key or AllowDBNull rule is set in this method, so every column
        ''' starts nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSublinea = New Global.System.Data.DataColumn("Sublinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSublinea)
            Me.columnCod_Articulo_Fabricado = New Global.System.Data.DataColumn("Cod_Articulo_Fabricado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo_Fabricado)
            Me.columnLote_Articulo_Fabricado = New Global.System.Data.DataColumn("Lote_Articulo_Fabricado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote_Articulo_Fabricado)
            Me.columnOrden_Fabricacion = New Global.System.Data.DataColumn("Orden_Fabricacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrden_Fabricacion)
            Me.columnCod_Articulo_Ingrediente = New Global.System.Data.DataColumn("Cod_Articulo_Ingrediente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Articulo_Ingrediente)
            Me.columnLote_Ingrediente = New Global.System.Data.DataColumn("Lote_Ingrediente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote_Ingrediente)
        End Sub

        ''' <summary>
        ''' Returns a detached row with DBNull in every column, ready to be filled before it is
        ''' added.
        ''' </summary>
        Public Function NewFabricaciones_SublineasRow() As Fabricaciones_SublineasRow
            Return CType(Me.NewRow,Fabricaciones_SublineasRow)
        End Function

        ''' <summary>
        ''' Returning the typed row here is what lets every cast to Fabricaciones_SublineasRow in
        ''' this table succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fabricaciones_SublineasRow(builder)
        End Function

        ''' <summary>
        ''' Row type the base class uses when it builds arrays of rows for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fabricaciones_SublineasRow)
        End Function

        ''' <summary>
        ''' Each override raises the base event first, then the typed one with the cast row and the
        ''' same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Fabricaciones_SublineasRowChanged(Me, New Fabricaciones_SublineasRowChangeEvent(CType(e.Row,Fabricaciones_SublineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Fabricaciones_SublineasRowChanging(Me, New Fabricaciones_SublineasRowChangeEvent(CType(e.Row,Fabricaciones_SublineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Fabricaciones_SublineasRowDeleted(Me, New Fabricaciones_SublineasRowChangeEvent(CType(e.Row,Fabricaciones_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires while the row's current values are still readable; once Deleted has fired they no
        ''' longer are.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Fabricaciones_SublineasRowDeleting(Me, New Fabricaciones_SublineasRowChangeEvent(CType(e.Row,Fabricaciones_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row immediately instead of marking it Deleted, so no delete remains pending
        ''' for a later update.
        ''' </summary>
        Public Sub RemoveFabricaciones_SublineasRow(ByVal row As Fabricaciones_SublineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Fabricaciones_SublineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, captured in the constructor so each property uses its column cache
        ''' directly.
        ''' </summary>
        Private tableFabricaciones_Sublineas As Fabricaciones_SublineasDataTable

        ''' <summary>
        ''' Called only from the table's NewRowFromBuilder, when Me.Table is already the typed
        ''' owner.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFabricaciones_Sublineas = CType(Me.Table,Fabricaciones_SublineasDataTable)
        End Sub

        ''' <summary>
        ''' Getters cast the stored value and turn the InvalidCastException from DBNull into
        ''' StrongTypingException; check Is...Null first. Setters write straight to the cached
        ''' column.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Sublineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Fabricaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Sublineas.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Sublineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Fabricaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Sublineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Sublinea is read as Decimal like Linea; a row whose Sublinea was never set throws here.
        ''' </summary>
        Public Property Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Sublineas.SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sublinea' in table 'Fabricaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Sublineas.SublineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo_Fabricado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Sublineas.Cod_Articulo_FabricadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo_Fabricado' in table 'Fabricaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Sublineas.Cod_Articulo_FabricadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A String column, but DBNull still throws here rather than returning Nothing;
        ''' IsLote_Articulo_FabricadoNull is the test.
        ''' </summary>
        Public Property Lote_Articulo_Fabricado() As String
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Sublineas.Lote_Articulo_FabricadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote_Articulo_Fabricado' in table 'Fabricaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Sublineas.Lote_Articulo_FabricadoColumn) = value
            End Set
        End Property

        Public Property Orden_Fabricacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Sublineas.Orden_FabricacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orden_Fabricacion' in table 'Fabricaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Sublineas.Orden_FabricacionColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo_Ingrediente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Sublineas.Cod_Articulo_IngredienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo_Ingrediente' in table 'Fabricaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Sublineas.Cod_Articulo_IngredienteColumn) = value
            End Set
        End Property

        Public Property Lote_Ingrediente() As String
            Get
                Try 
                    ' Same rule for the ingredient lot: test IsLote_IngredienteNull before reading
                    ' it.
                    Return CType(Me(Me.tableFabricaciones_Sublineas.Lote_IngredienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote_Ingrediente' in table 'Fabricaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Sublineas.Lote_IngredienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Is...Null and Set...Null give the DBNull test and store for each column, as the typed
        ''' properties cannot return DBNull.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Sublineas.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableFabricaciones_Sublineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Sublineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableFabricaciones_Sublineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A stored zero counts as a value here; only DBNull returns True.
        ''' </summary>
        Public Function IsSublineaNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Sublineas.SublineaColumn)
        End Function

        Public Sub SetSublineaNull()
            Me(Me.tableFabricaciones_Sublineas.SublineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_Articulo_FabricadoNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Sublineas.Cod_Articulo_FabricadoColumn)
        End Function

        Public Sub SetCod_Articulo_FabricadoNull()
            Me(Me.tableFabricaciones_Sublineas.Cod_Articulo_FabricadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLote_Articulo_FabricadoNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Sublineas.Lote_Articulo_FabricadoColumn)
        End Function

        Public Sub SetLote_Articulo_FabricadoNull()
            Me(Me.tableFabricaciones_Sublineas.Lote_Articulo_FabricadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsOrden_FabricacionNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Sublineas.Orden_FabricacionColumn)
        End Function

        Public Sub SetOrden_FabricacionNull()
            Me(Me.tableFabricaciones_Sublineas.Orden_FabricacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_Articulo_IngredienteNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Sublineas.Cod_Articulo_IngredienteColumn)
        End Function

        Public Sub SetCod_Articulo_IngredienteNull()
            Me(Me.tableFabricaciones_Sublineas.Cod_Articulo_IngredienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLote_IngredienteNull() As Boolean
            Return Me.IsNull(Me.tableFabricaciones_Sublineas.Lote_IngredienteColumn)
        End Function

        ''' <summary>
        ''' Setting DBNull makes the Lote_Ingrediente getter throw until a lot is set again.
        ''' </summary>
        Public Sub SetLote_IngredienteNull()
            Me(Me.tableFabricaciones_Sublineas.Lote_IngredienteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Read-only event argument for the typed sublines events, carrying the typed row and its
    ''' DataRowAction.
    ''' </summary>
    Public Class Fabricaciones_SublineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Held by reference, so handlers see the row as it is when they read it.
        ''' </summary>
        Private eventRow As Fabricaciones_SublineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's On overrides from the base event's row and action.
        ''' </summary>
        Public Sub New(ByVal row As Fabricaciones_SublineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As Fabricaciones_SublineasRow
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

    Partial Public Class Fabricaciones_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Fabricaciones_CabeceraRow)

        ''' <summary>
        ''' The header table's only column, which InitClass also makes its unique primary key.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the name DsFabricaciones.InitVars looks up, then builds the Fecha column and its
        ''' key in InitClass.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Fabricaciones_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the cached key column; it is Nothing until InitClass or InitVars has run.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' Counts all rows still in Rows, deleted ones included until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access to the typed header rows; an index outside 0 to Count - 1 throws from
        ''' Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Fabricaciones_CabeceraRow
            Get
                Return CType(Me.Rows(index),Fabricaciones_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed header events, raised from the On overrides after the base events.
        ''' </summary>
        Public Event Fabricaciones_CabeceraRowChanging As Fabricaciones_CabeceraRowChangeEventHandler

        Public Event Fabricaciones_CabeceraRowChanged As Fabricaciones_CabeceraRowChangeEventHandler

        Public Event Fabricaciones_CabeceraRowDeleting As Fabricaciones_CabeceraRowChangeEventHandler

        Public Event Fabricaciones_CabeceraRowDeleted As Fabricaciones_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Adding a row whose Fecha repeats an existing row's throws ConstraintException from the
        ''' unique key, and a row still holding DBNull in Fecha is rejected because the column
        ''' disallows null.
        ''' </summary>
        Public Overloads Sub AddFabricaciones_CabeceraRow(ByVal row As Fabricaciones_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' One-element ItemArray, since Fecha is the only column. A date already present makes
        ''' Rows.Add throw and nothing is added.
        ''' </summary>
        Public Overloads Function AddFabricaciones_CabeceraRow(ByVal Fecha As Date) As Fabricaciones_CabeceraRow
            Dim rowFabricaciones_CabeceraRow As Fabricaciones_CabeceraRow = CType(Me.NewRow,Fabricaciones_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Fecha}
            rowFabricaciones_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFabricaciones_CabeceraRow)
            Return rowFabricaciones_CabeceraRow
        End Function

        ''' <summary>
        ''' Uses the primary key set in InitClass. Rows.Find compares the full Date value, time of
        ''' day included, and returns Nothing when no row matches. For example, a header stored at
        ''' midnight is not found by the same day with a nonzero time.
        ''' </summary>
        Public Function FindByFecha(ByVal Fecha As Date) As Fabricaciones_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Fecha}),Fabricaciones_CabeceraRow)
        End Function

        ''' <summary>
        ''' Clone copies the structure, including the unique key, but no rows; InitVars then points
        ''' the copy's column field at its own Fecha column.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Fabricaciones_CabeceraDataTable = CType(MyBase.Clone,Fabricaciones_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes base Clone and Copy produce this typed class, which the cast in Clone expects.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Fabricaciones_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Only Fecha to rebind; a missing column leaves the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        ''' <summary>
        ''' Builds Fecha and then its key. The UniqueConstraint created with isPrimaryKey True
        ''' forbids duplicate dates and makes Fecha the table's PrimaryKey, which Rows.Find in
        ''' FindByFecha requires. AllowDBNull False makes the table refuse a row without a date once
        ''' it is added.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha}, true))
            Me.columnFecha.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row holding DBNull in Fecha; a date must be set before the row can be
        ''' added.
        ''' </summary>
        Public Function NewFabricaciones_CabeceraRow() As Fabricaciones_CabeceraRow
            Return CType(Me.NewRow,Fabricaciones_CabeceraRow)
        End Function

        ''' <summary>
        ''' Returning the typed row here makes FindByFecha and Item casts to
        ''' Fabricaciones_CabeceraRow hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Fabricaciones_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Row type the base class uses when it builds arrays of header rows.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Fabricaciones_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base event fires first, then the typed event with the cast row and the same action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Fabricaciones_CabeceraRowChanged(Me, New Fabricaciones_CabeceraRowChangeEvent(CType(e.Row,Fabricaciones_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Fabricaciones_CabeceraRowChanging(Me, New Fabricaciones_CabeceraRowChangeEvent(CType(e.Row,Fabricaciones_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Fabricaciones_CabeceraRowDeleted(Me, New Fabricaciones_CabeceraRowChangeEvent(CType(e.Row,Fabricaciones_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Fabricaciones_CabeceraRowDeleting(Me, New Fabricaciones_CabeceraRowChangeEvent(CType(e.Row,Fabricaciones_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the header row at once; unlike Delete, it leaves no pending delete for a later
        ''' update.
        ''' </summary>
        Public Sub RemoveFabricaciones_CabeceraRow(ByVal row As Fabricaciones_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Fabricaciones_CabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning header table, captured in the constructor for direct access to its Fecha column.
        ''' </summary>
        Private tableFabricaciones_Cabecera As Fabricaciones_CabeceraDataTable

        ''' <summary>
        ''' Called only from the header table's NewRowFromBuilder, where Me.Table is already the
        ''' typed owner.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFabricaciones_Cabecera = CType(Me.Table,Fabricaciones_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' The getter keeps the DBNull guard of the other rows, because a detached row from
        ''' NewFabricaciones_CabeceraRow holds DBNull until its date is set. On a row already in the
        ''' table, setting a Fecha that another row has throws ConstraintException while
        ''' EnforceConstraints is True.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFabricaciones_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Fabricaciones_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFabricaciones_Cabecera.FechaColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Read-only event argument for the typed header events, holding the row and its DataRowAction.
    ''' </summary>
    Public Class Fabricaciones_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Held by reference; handlers see the row's state at the time they read it.
        ''' </summary>
        Private eventRow As Fabricaciones_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Built by the header table's On overrides from the base event's row and action.
        ''' </summary>
        Public Sub New(ByVal row As Fabricaciones_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Fabricaciones_CabeceraRow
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
