Option Strict Off
Option Explicit On

'Members of the typed DataSet DsRegularizaciones that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsRegularizaciones
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed reference to the lines table. InitClass sets it when the DataSet is built, and
    ''' InitVars resets it by looking the table up by name, so the Regularizaciones_Lineas property
    ''' returns the table held in Tables under that name, or Nothing if there is none.
    ''' </summary>
    Private tableRegularizaciones_Lineas As Regularizaciones_LineasDataTable
    ''' <summary>
    ''' Typed reference to the sublines table. No DataRelation in this DataSet touches it, so its
    ''' rows are not linked to header or line rows here; any pairing on the Fecha and Linea columns
    ''' it shares with the lines table is left to the code that reads them.
    ''' </summary>
    Private tableRegularizaciones_Sublineas As Regularizaciones_SublineasDataTable
    ''' <summary>
    ''' Typed reference to the TyC sublines table, kept in step with Tables in the same way as the
    ''' other table fields; like the sublines table, it takes part in no relation.
    ''' </summary>
    Private tableRegularizaciones_Sublineas_TyC As Regularizaciones_Sublineas_TyCDataTable

    ''' <summary>
    ''' Typed reference to the header table. It is the parent side of the only relation, and its
    ''' Fecha column is its primary key, so each header date appears at most once while constraints
    ''' are enforced.
    ''' </summary>
    Private tableRegularizaciones_Cabecera As Regularizaciones_CabeceraDataTable

    ''' <summary>
    ''' The one relation in the DataSet, from Regularizaciones_Cabecera.Fecha as parent to
    ''' Regularizaciones_Lineas.Fecha as child. It is created without constraints, so it serves
    ''' GetChildRows and GetParentRow navigation and does not restrict which dates line rows may
    ''' carry.
    ''' </summary>
    Private relationFK_Regularizaciones_Lineas_Regularizaciones_Cabecera As Global.System.Data.DataRelation

    ''' <summary>
    ''' Builds the whole schema for a new, empty DataSet: four typed tables and the one relation
    ''' between the header and line tables. Once this returns, every table field and the relation
    ''' field refer to objects held in Tables and Relations.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the four tables and the relation are added as
        ' one initialization step of the DataSet rather than as separate edits made to a finished
        ' schema.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) keeps the table out of property grids, and
    ''' DesignerSerializationVisibility.Content makes designer serialization write the table's
    ''' contents rather than replace the reference. The getter returns the cached field, so it shows
    ''' whatever the last InitClass or InitVars run assigned.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Regularizaciones_Lineas() As Regularizaciones_LineasDataTable
        Get
            Return Me.tableRegularizaciones_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached sublines table field. It is Nothing only if InitVars ran on a DataSet
    ''' whose Tables held no table of that name.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Regularizaciones_Sublineas() As Regularizaciones_SublineasDataTable
        Get
            Return Me.tableRegularizaciones_Sublineas
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached TyC sublines table field, with the same attributes and the same Nothing
    ''' case as the other table properties.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Regularizaciones_Sublineas_TyC() As Regularizaciones_Sublineas_TyCDataTable
        Get
            Return Me.tableRegularizaciones_Sublineas_TyC
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached header table field; code that walks the relation from a header to its
    ''' lines starts from rows of this table.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Regularizaciones_Cabecera() As Regularizaciones_CabeceraDataTable
        Get
            Return Me.tableRegularizaciones_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Copies the schema but not the rows. MyBase.Clone creates the new DataSet and copies tables,
    ''' relations and constraints into it; the CType succeeds because the clone is created with this
    ''' DataSet's own runtime type.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsRegularizaciones = CType(MyBase.Clone,DsRegularizaciones)
        ' The clone's cached fields must be reset from its own Tables and Relations, found by
        ' name; without this its typed properties could refer to tables that are not the ones the
        ' clone actually holds.
        cln.InitVars
        ' Copied explicitly so the clone serializes its schema the same way as the source, whether
        ' that is the IncludeSchema set in InitClass or a mode a caller set afterwards.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Convenience overload that resets both the DataSet's table and relation fields and, through
    ''' InitVars(True), the column fields inside each typed table.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Resets every cached field from the collections by name. With initTable False only the
    ''' DataSet-level fields change and each table keeps its old column fields; True is needed
    ''' whenever the tables may hold new column objects, as after Clone. A missing table leaves its
    ''' field Nothing instead of throwing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup yields Nothing when no table has this name, and CType passes Nothing through;
        ' a table of this name that is not a Regularizaciones_LineasDataTable makes CType throw
        ' InvalidCastException instead.
        Me.tableRegularizaciones_Lineas = CType(MyBase.Tables("Regularizaciones_Lineas"),Regularizaciones_LineasDataTable)
        If (initTable = true) Then
            ' The Nothing check keeps a DataSet that lacks this table from failing with
            ' NullReferenceException; the field simply stays Nothing and the table-level reset is
            ' skipped.
            If (Not (Me.tableRegularizaciones_Lineas) Is Nothing) Then
                Me.tableRegularizaciones_Lineas.InitVars
            End If
        End If
        ' Same lookup for the sublines table; its name in Tables must match this literal and the
        ' one its parameterless constructor assigns.
        Me.tableRegularizaciones_Sublineas = CType(MyBase.Tables("Regularizaciones_Sublineas"),Regularizaciones_SublineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegularizaciones_Sublineas) Is Nothing) Then
                Me.tableRegularizaciones_Sublineas.InitVars
            End If
        End If
        ' Same lookup for the TyC sublines table; its column fields are reset only when initTable
        ' is True.
        Me.tableRegularizaciones_Sublineas_TyC = CType(MyBase.Tables("Regularizaciones_Sublineas_TyC"),Regularizaciones_Sublineas_TyCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegularizaciones_Sublineas_TyC) Is Nothing) Then
                Me.tableRegularizaciones_Sublineas_TyC.InitVars
            End If
        End If
        ' Same lookup for the header table, whose Fecha column is the parent column of the
        ' relation resolved below.
        Me.tableRegularizaciones_Cabecera = CType(MyBase.Tables("Regularizaciones_Cabecera"),Regularizaciones_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRegularizaciones_Cabecera) Is Nothing) Then
                Me.tableRegularizaciones_Cabecera.InitVars
            End If
        End If
        ' The relation is found by the name InitClass gives it, so the two literals must stay
        ' identical for this field to be set after a clone.
        Me.relationFK_Regularizaciones_Lineas_Regularizaciones_Cabecera = Me.Relations("FK_Regularizaciones_Lineas_Regularizaciones_Cabecera")
    End Sub

    ''' <summary>
    ''' Runs once, from the constructor. Order matters: each table constructor creates its own
    ''' columns, and all four tables must be in Tables before the relation is built, because the
    ''' relation reads the header and line FechaColumn objects and both tables must belong to this
    ''' DataSet when it is added.
    ''' </summary>
    Private Sub InitClass()
        ' DataSetName and Namespace name the root element and the XML namespace of output from
        ' WriteXml or GetXml; the empty Prefix writes those elements without a namespace prefix.
        Me.DataSetName = "DsRegularizaciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRegularizaciones.xsd"
        ' With EnforceConstraints True, constraints are checked on each add and change; for
        ' example, adding a second header row whose date is already present throws
        ' ConstraintException at once instead of leaving two headers with one date.
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of this DataSet carry the schema along with the data;
        ' Clone copies whatever mode is current at the time.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's constructor runs the table's own InitClass, so its columns already exist
        ' when it is added to Tables on the next line.
        Me.tableRegularizaciones_Lineas = New Regularizaciones_LineasDataTable()
        MyBase.Tables.Add(Me.tableRegularizaciones_Lineas)
        Me.tableRegularizaciones_Sublineas = New Regularizaciones_SublineasDataTable()
        MyBase.Tables.Add(Me.tableRegularizaciones_Sublineas)
        Me.tableRegularizaciones_Sublineas_TyC = New Regularizaciones_Sublineas_TyCDataTable()
        MyBase.Tables.Add(Me.tableRegularizaciones_Sublineas_TyC)
        ' The header table is created last of the four, but still before the relation, which is
        ' the only step that reads it.
        Me.tableRegularizaciones_Cabecera = New Regularizaciones_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableRegularizaciones_Cabecera)
        ' Parent columns come first and child columns second; the final False stops the relation
        ' from creating a UniqueConstraint on the parent or a ForeignKeyConstraint on the child.
        ' Example: with header rows for dates A and B, a line row dated C is still accepted and
        ' its GetParentRow returns Nothing, while GetChildRows on header A returns every line row
        ' dated A. Deleting a header does not cascade to its lines.
        Me.relationFK_Regularizaciones_Lineas_Regularizaciones_Cabecera = New Global.System.Data.DataRelation("FK_Regularizaciones_Lineas_Regularizaciones_Cabecera", New Global.System.Data.DataColumn() {Me.tableRegularizaciones_Cabecera.FechaColumn}, New Global.System.Data.DataColumn() {Me.tableRegularizaciones_Lineas.FechaColumn}, false)
        ' Adding the relation succeeds only because both of its tables were already added to this
        ' DataSet above; moving this before the table additions would make the add throw.
        Me.Relations.Add(Me.relationFK_Regularizaciones_Lineas_Regularizaciones_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler signature for the lines table's four typed row events; e.Row arrives already typed
    ''' as Regularizaciones_LineasRow, so handlers need no cast.
    ''' </summary>
    Public Delegate Sub Regularizaciones_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Regularizaciones_LineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the sublines table's typed row events, carrying a
    ''' Regularizaciones_SublineasRow.
    ''' </summary>
    Public Delegate Sub Regularizaciones_SublineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Regularizaciones_SublineasRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the TyC sublines table's typed row events, carrying a
    ''' Regularizaciones_Sublineas_TyCRow.
    ''' </summary>
    Public Delegate Sub Regularizaciones_Sublineas_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As Regularizaciones_Sublineas_TyCRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the header table's typed row events, carrying a
    ''' Regularizaciones_CabeceraRow.
    ''' </summary>
    Public Delegate Sub Regularizaciones_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Regularizaciones_CabeceraRowChangeEvent)

    Partial Public Class Regularizaciones_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Regularizaciones_LineasRow)
        ''' <summary>
        ''' Cached column objects for the lines table's twenty columns, set by InitClass and reset
        ''' by InitVars. Every typed row property indexes its row through one of these fields, so a
        ''' field left Nothing makes that property throw instead of reaching a column.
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
        Private columnLote As Global.System.Data.DataColumn
        Private columnArticulo_Trazabilidad As Global.System.Data.DataColumn
        Private columnUds_Lote_Trazabilidad As Global.System.Data.DataColumn
        Private columnDesglose As Global.System.Data.DataColumn
        Private columnArticulo_NSerie As Global.System.Data.DataColumn
        Private columnN_Serie As Global.System.Data.DataColumn
        Private columnArticulo_TyC As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the table with all twenty columns. TableName is set before anything else because
        ''' the DataSet's InitVars finds this table again by that exact name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Regularizaciones_Lineas"
            ' BeginInit and EndInit bracket column creation so the table's schema is built as one
            ' initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty typed table from the settings of an existing table without creating any
        ''' columns, so every column field stays Nothing until InitVars runs once columns exist. The
        ''' source table must belong to a DataSet, because its settings are compared with the
        ''' DataSet's.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's value, so a table that inherits them keeps inheriting rather
            ' than holding a fixed copy.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names through ToString, not by object
            ' identity, so two equal cultures count as the same.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their value; MinimumCapacity only
            ' presizes row storage and does not limit the row count.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the cached Fecha column. Besides the row properties, the DataSet reads it when
        ''' it builds the relation, where it is the child column matched against header dates.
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

        Public ReadOnly Property DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesglose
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
        ''' Articulo_TyC is the twentieth and last column, so it receives the last value passed to
        ''' the twenty-value AddRegularizaciones_LineasRow overload.
        ''' </summary>
        Public ReadOnly Property Articulo_TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo_TyC
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which still counts rows marked deleted until AcceptChanges removes
        ''' them; Browsable(false) hides the property from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Position-based access through the default property, so table(0) is the first row; an
        ''' index outside 0 to Count - 1 makes Rows(index) throw. The cast holds because
        ''' NewRowFromBuilder creates every row of this table.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Regularizaciones_LineasRow
            Get
                Return CType(Me.Rows(index),Regularizaciones_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging, after the untyped RowChanging event and before a change to a
        ''' row is committed.
        ''' </summary>
        Public Event Regularizaciones_LineasRowChanging As Regularizaciones_LineasRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowChanged, after the untyped RowChanged event, once a change has been
        ''' committed.
        ''' </summary>
        Public Event Regularizaciones_LineasRowChanged As Regularizaciones_LineasRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleting, before a row is marked deleted, while its current values can
        ''' still be read.
        ''' </summary>
        Public Event Regularizaciones_LineasRowDeleting As Regularizaciones_LineasRowChangeEventHandler

        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked deleted; reading its current
        ''' values there throws.
        ''' </summary>
        Public Event Regularizaciones_LineasRowDeleted As Regularizaciones_LineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewRegularizaciones_LineasRow; Rows.Add throws if the row already
        ''' belongs to this or another table, and raises the change events with Action Add when it
        ''' succeeds.
        ''' </summary>
        Public Overloads Sub AddRegularizaciones_LineasRow(ByVal row As Regularizaciones_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a row from twenty values in one call. Every parameter is a value type
        ''' or a String, so this overload cannot put DBNull into the Date, Decimal or Boolean
        ''' columns; for a row with empty columns, take a row from NewRegularizaciones_LineasRow,
        ''' set what is known and add it through the other overload.
        ''' </summary>
        Public Overloads Function AddRegularizaciones_LineasRow( _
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
                    ByVal Lote As String,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal,  _
                    ByVal Desglose As Boolean,  _
                    ByVal Articulo_NSerie As Boolean,  _
                    ByVal N_Serie As String,  _
                    ByVal Articulo_TyC As Boolean) As Regularizaciones_LineasRow
            ' NewRow goes through NewRowFromBuilder, so the new row is always a
            ' Regularizaciones_LineasRow and the cast cannot fail.
            Dim rowRegularizaciones_LineasRow As Regularizaciones_LineasRow = CType(Me.NewRow,Regularizaciones_LineasRow)
            ' ItemArray assigns by position, so this order must match the column order in
            ' InitClass. Example: if Uds and Almacen swapped places in InitClass alone, both being
            ' Decimal, each new row would store the Uds value in Almacen and the Almacen value in
            ' Uds without any error.
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Cod_Articulo, Uds, Almacen, Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Trazabilidad, Uds_Lote_Trazabilidad, Desglose, Articulo_NSerie, N_Serie, Articulo_TyC}
            ' Setting ItemArray writes all twenty values in one edit and converts each to its
            ' column's DataType; a value that cannot be converted makes this throw before the row
            ' reaches the table.
            rowRegularizaciones_LineasRow.ItemArray = columnValuesArray
            ' Rows.Add raises the Changing and Changed events with Action Add and leaves the row
            ' in state Added; if a constraint or a handler throws, the row is not added and the
            ' exception reaches the caller.
            Me.Rows.Add(rowRegularizaciones_LineasRow)
            Return rowRegularizaciones_LineasRow
        End Function

        ''' <summary>
        ''' MyBase.Clone builds a new instance through CreateInstance and copies columns and
        ''' constraints but no rows; InitVars then points the clone's column fields at the clone's
        ''' own columns, found by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Regularizaciones_LineasDataTable = CType(MyBase.Clone,Regularizaciones_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base table calls this when it needs a fresh instance, as in Clone, so clones stay
        ''' Regularizaciones_LineasDataTable and the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Regularizaciones_LineasDataTable()
        End Function

        ''' <summary>
        ''' Resets each column field by name from Columns. A name that is not found yields Nothing,
        ''' so a column renamed in InitClass must be renamed here as well, or its typed property
        ''' will fail.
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
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnArticulo_Trazabilidad = MyBase.Columns("Articulo_Trazabilidad")
            Me.columnUds_Lote_Trazabilidad = MyBase.Columns("Uds_Lote_Trazabilidad")
            Me.columnDesglose = MyBase.Columns("Desglose")
            Me.columnArticulo_NSerie = MyBase.Columns("Articulo_NSerie")
            Me.columnN_Serie = MyBase.Columns("N_Serie")
            Me.columnArticulo_TyC = MyBase.Columns("Articulo_TyC")
        End Sub

        ''' <summary>
        ''' Creates the twenty columns in the order the twenty-value add overload relies on. None
        ''' has an expression or a default value, every one allows DBNull, and the table gets no key
        ''' or unique constraint, so two identical line rows are both accepted. MappingType.Element
        ''' writes each value as a child element in XML.
        ''' </summary>
        Private Sub InitClass()
            ' Fecha comes first and is the child column of the DataSet's relation with the header
            ' table, matched by equal dates.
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
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnArticulo_Trazabilidad = New Global.System.Data.DataColumn("Articulo_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Trazabilidad)
            Me.columnUds_Lote_Trazabilidad = New Global.System.Data.DataColumn("Uds_Lote_Trazabilidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Lote_Trazabilidad)
            Me.columnDesglose = New Global.System.Data.DataColumn("Desglose", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesglose)
            Me.columnArticulo_NSerie = New Global.System.Data.DataColumn("Articulo_NSerie", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_NSerie)
            Me.columnN_Serie = New Global.System.Data.DataColumn("N_Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Serie)
            Me.columnArticulo_TyC = New Global.System.Data.DataColumn("Articulo_TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_TyC)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's columns, all DBNull because no column has a
        ''' default; it joins the table only when passed to AddRegularizaciones_LineasRow. Reading a
        ''' typed property before setting it throws StrongTypingException.
        ''' </summary>
        Public Function NewRegularizaciones_LineasRow() As Regularizaciones_LineasRow
            Return CType(Me.NewRow,Regularizaciones_LineasRow)
        End Function

        ''' <summary>
        ''' The base table calls this whenever it creates a row, so every row of this table, whether
        ''' from NewRow or from loading data, is a Regularizaciones_LineasRow; the casts in Item and
        ''' in the event overrides depend on this.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Regularizaciones_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row type it holds; it must name the same type that
        ''' NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Regularizaciones_LineasRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so untyped RowChanged handlers run before typed
        ''' Regularizaciones_LineasRowChanged handlers; both see the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Regularizaciones_LineasRowChanged(Me, New Regularizaciones_LineasRowChangeEvent(CType(e.Row,Regularizaciones_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before a change is committed; an exception thrown by a handler of either the
        ''' untyped or the typed event propagates to the code making the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Regularizaciones_LineasRowChanging(Me, New Regularizaciones_LineasRowChangeEvent(CType(e.Row,Regularizaciones_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' By now the row is marked deleted, so handlers that read its current values get an
        ''' exception.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Regularizaciones_LineasRowDeleted(Me, New Regularizaciones_LineasRowChangeEvent(CType(e.Row,Regularizaciones_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the row is marked deleted, so handlers can still read every typed property
        ''' of e.Row.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Regularizaciones_LineasRowDeleting(Me, New Regularizaciones_LineasRowChangeEvent(CType(e.Row,Regularizaciones_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it deleted, so no
        ''' deletion is recorded for a later update; calling the row's Delete method is what keeps a
        ''' pending deletion.
        ''' </summary>
        Public Sub RemoveRegularizaciones_LineasRow(ByVal row As Regularizaciones_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Regularizaciones_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached once from Me.Table, through which every property reaches its
        ''' column object without a cast on each access.
        ''' </summary>
        Private tableRegularizaciones_Lineas As Regularizaciones_LineasDataTable

        ''' <summary>
        ''' Rows are created only by the table, through NewRowFromBuilder, so Me.Table is always a
        ''' Regularizaciones_LineasDataTable here and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRegularizaciones_Lineas = CType(Me.Table,Regularizaciones_LineasDataTable)
        End Sub

        ''' <summary>
        ''' Reading a column that holds DBNull makes the Visual Basic conversion throw
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original kept
        ''' as inner exception, so call IsFechaNull first. Setting Fecha changes which header
        ''' GetParentRow returns, since the relation matches on this column.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea is a Decimal column; a row whose Linea was never set throws here rather than
        ''' reading as zero.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Cod_Articulo follows the same pattern: DBNull throws StrongTypingException, and the
        ''' setter stores the Decimal through the row indexer.
        ''' </summary>
        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter raises RowChanging and RowChanged with Action Change for a row already in the
        ''' table; inside BeginEdit those events wait until EndEdit.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.UdsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Almacen is a Decimal column that allows DBNull, so IsAlmacenNull is the only way to tell
        ''' an unset value apart before reading.
        ''' </summary>
        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Motivo reads and writes like the other Decimal columns; no range is checked, so any
        ''' Decimal value is stored as given.
        ''' </summary>
        Public Property Motivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.MotivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.MotivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A Boolean column that holds DBNull is not read as False; this getter throws, so the
        ''' column effectively has three states: True, False and unset, the last checked with
        ''' IsTrasp_ComunicacionesNull.
        ''' </summary>
        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.Trasp_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Comunicaciones' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Fecha_Trasp_Comunicaciones() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.Fecha_Trasp_ComunicacionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Trasp_Comunicaciones' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.Fecha_Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PMC is stored as Decimal; like every column here it starts as DBNull on a new row and
        ''' throws if read before being set.
        ''' </summary>
        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.PMCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UPC follows the same Decimal pattern as PMC, with its own null check in IsUPCNull.
        ''' </summary>
        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.UPCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UdsCoef is a separate stored Decimal; nothing in this table computes it from Uds or
        ''' Coeficiente, so each is set independently.
        ''' </summary>
        Public Property UdsCoef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.UdsCoefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCoef' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.UdsCoefColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Coeficiente is stored as given; the table holds no expression linking it to other
        ''' columns.
        ''' </summary>
        Public Property Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeficiente' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Indice_Coeficiente is a Decimal column read and written like the others, with DBNull
        ''' throwing on read.
        ''' </summary>
        Public Property Indice_Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.Indice_CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice_Coeficiente' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.Indice_CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Even for this String column, DBNull is not returned as Nothing: converting DBNull to
        ''' String throws InvalidCastException, which becomes StrongTypingException, so an unset
        ''' Lote is told apart only with IsLoteNull.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo_Trazabilidad is a Boolean that may also be unset; reading it unset throws
        ''' rather than giving False.
        ''' </summary>
        Public Property Articulo_Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.Articulo_TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Trazabilidad' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.Articulo_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds_Lote_Trazabilidad is a Decimal column independent of Uds; neither is derived from
        ''' the other in this table.
        ''' </summary>
        Public Property Uds_Lote_Trazabilidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.Uds_Lote_TrazabilidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Lote_Trazabilidad' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.Uds_Lote_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Desglose is a Boolean with the same three states as the other Boolean columns: True,
        ''' False or DBNull.
        ''' </summary>
        Public Property Desglose() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.DesgloseColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desglose' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.DesgloseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo_NSerie is a Boolean that throws when unset; check IsArticulo_NSerieNull before
        ''' reading.
        ''' </summary>
        Public Property Articulo_NSerie() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.Articulo_NSerieColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_NSerie' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.Articulo_NSerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' N_Serie is the table's second String column; like Lote, it throws on DBNull instead of
        ''' returning Nothing.
        ''' </summary>
        Public Property N_Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.N_SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N_Serie' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.N_SerieColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo_TyC is the last column and a Boolean; it has no link to the TyC sublines table
        ''' in this DataSet.
        ''' </summary>
        Public Property Articulo_TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Lineas.Articulo_TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_TyC' in table 'Regularizaciones_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Lineas.Articulo_TyCColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True while Fecha holds DBNull, as it does on every row fresh from
        ''' NewRegularizaciones_LineasRow; the check to make before reading the Fecha property.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.FechaColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull through the row indexer, raising the same change events as the setter;
        ''' afterwards the row matches no header, so GetParentRow returns Nothing.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableRegularizaciones_Lineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tells an unset Linea apart from a set one without triggering StrongTypingException.
        ''' </summary>
        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.LineaColumn)
        End Function

        ''' <summary>
        ''' Clears Linea to DBNull; nothing in the table requires a value, so the row stays valid.
        ''' </summary>
        Public Sub SetLineaNull()
            Me(Me.tableRegularizaciones_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableRegularizaciones_Lineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Example: a row added with Uds never set gives IsUdsNull True and Uds throws; after
        ''' assigning Uds = 5 it gives False and Uds returns 5.
        ''' </summary>
        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.UdsColumn)
        End Function

        ''' <summary>
        ''' Reverses an assignment: after this, IsUdsNull returns True again and reading Uds throws.
        ''' </summary>
        Public Sub SetUdsNull()
            Me(Me.tableRegularizaciones_Lineas.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableRegularizaciones_Lineas.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMotivoNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.MotivoColumn)
        End Function

        Public Sub SetMotivoNull()
            Me(Me.tableRegularizaciones_Lineas.MotivoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For this Boolean column, IsTrasp_ComunicacionesNull is the only way to see the unset
        ''' state, since the getter cannot return it.
        ''' </summary>
        Public Function IsTrasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetTrasp_ComunicacionesNull()
            Me(Me.tableRegularizaciones_Lineas.Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Trasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.Fecha_Trasp_ComunicacionesColumn)
        End Function

        ''' <summary>
        ''' Clears the date to DBNull; reading Fecha_Trasp_Comunicaciones afterwards throws until a
        ''' new date is assigned.
        ''' </summary>
        Public Sub SetFecha_Trasp_ComunicacionesNull()
            Me(Me.tableRegularizaciones_Lineas.Fecha_Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableRegularizaciones_Lineas.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableRegularizaciones_Lineas.UPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCoefNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.UdsCoefColumn)
        End Function

        Public Sub SetUdsCoefNull()
            Me(Me.tableRegularizaciones_Lineas.UdsCoefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.CoeficienteColumn)
        End Function

        Public Sub SetCoeficienteNull()
            Me(Me.tableRegularizaciones_Lineas.CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndice_CoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.Indice_CoeficienteColumn)
        End Function

        Public Sub SetIndice_CoeficienteNull()
            Me(Me.tableRegularizaciones_Lineas.Indice_CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes an unset Lote from a set one; the getter throws for the unset case even
        ''' though the column holds strings.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.LoteColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull in Lote, which is distinct from storing a String value in it.
        ''' </summary>
        Public Sub SetLoteNull()
            Me(Me.tableRegularizaciones_Lineas.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.Articulo_TrazabilidadColumn)
        End Function

        Public Sub SetArticulo_TrazabilidadNull()
            Me(Me.tableRegularizaciones_Lineas.Articulo_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUds_Lote_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.Uds_Lote_TrazabilidadColumn)
        End Function

        Public Sub SetUds_Lote_TrazabilidadNull()
            Me(Me.tableRegularizaciones_Lineas.Uds_Lote_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesgloseNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.DesgloseColumn)
        End Function

        Public Sub SetDesgloseNull()
            Me(Me.tableRegularizaciones_Lineas.DesgloseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_NSerieNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.Articulo_NSerieColumn)
        End Function

        Public Sub SetArticulo_NSerieNull()
            Me(Me.tableRegularizaciones_Lineas.Articulo_NSerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks N_Serie for DBNull, the one state in which its getter throws.
        ''' </summary>
        Public Function IsN_SerieNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.N_SerieColumn)
        End Function

        Public Sub SetN_SerieNull()
            Me(Me.tableRegularizaciones_Lineas.N_SerieColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the last column, Articulo_TyC, for DBNull before a read of its Boolean value.
        ''' </summary>
        Public Function IsArticulo_TyCNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Lineas.Articulo_TyCColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into Articulo_TyC, raising the usual change events for a row already in
        ''' the table.
        ''' </summary>
        Public Sub SetArticulo_TyCNull()
            Me(Me.tableRegularizaciones_Lineas.Articulo_TyCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the lines table's typed events, holding the row and action captured when
    ''' the event was raised; neither can be changed afterwards.
    ''' </summary>
    Public Class Regularizaciones_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The affected row, the same object that is in the table rather than a copy of its values.
        ''' </summary>
        Private eventRow As Regularizaciones_LineasRow
        
        ''' <summary>
        ''' What happened to the row, taken from the base event's DataRowAction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Called by the table's event overrides with the already cast row and the base event's
        ''' action.
        ''' </summary>
        Public Sub New(ByVal row As Regularizaciones_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the table's own row, so changes made through it by a handler change the table.
        ''' </summary>
        Public ReadOnly Property Row() As Regularizaciones_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' For the Deleting and Deleted events this is Delete; for an added row it is Add; for an
        ''' edited value it is Change.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Regularizaciones_SublineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Regularizaciones_SublineasRow)
        ''' <summary>
        ''' Cached column objects for the sublines table's seventeen columns; the layout matches the
        ''' lines table up to Uds_Lote_Trazabilidad, with Sublinea added as the third column.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnSublinea As Global.System.Data.DataColumn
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
        Private columnLote As Global.System.Data.DataColumn
        Private columnArticulo_Trazabilidad As Global.System.Data.DataColumn
        Private columnUds_Lote_Trazabilidad As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the sublines table with all seventeen columns; the TableName literal is the name
        ''' the DataSet's InitVars uses to find it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Regularizaciones_Sublineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty typed table from another table's settings without creating columns,
        ''' leaving every column field Nothing until InitVars runs; the source table must belong to
        ''' a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Only settings that differ from the source's DataSet are copied, so inherited case
            ' sensitivity, locale and namespace keep following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The Fecha column of this table is not part of any relation, so its values are not
        ''' matched against headers here.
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

        ''' <summary>
        ''' Sublinea exists only in this table among the four; it sits third, which shifts every
        ''' later column one place compared with the lines table.
        ''' </summary>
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

        ''' <summary>
        ''' Equals Rows.Count, including rows marked deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Position-based default property; an index outside 0 to Count - 1 throws from
        ''' Rows(index), and the cast holds because every row comes from NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Regularizaciones_SublineasRow
            Get
                Return CType(Me.Rows(index),Regularizaciones_SublineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the untyped RowChanging event, before a change to a sublines row is
        ''' committed; an exception from a handler stops the change.
        ''' </summary>
        Public Event Regularizaciones_SublineasRowChanging As Regularizaciones_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Raised after the untyped RowChanged event, once a sublines row change is committed.
        ''' </summary>
        Public Event Regularizaciones_SublineasRowChanged As Regularizaciones_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Raised before a sublines row is marked deleted.
        ''' </summary>
        Public Event Regularizaciones_SublineasRowDeleting As Regularizaciones_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Raised after a sublines row is marked deleted, when its current values can no longer be
        ''' read.
        ''' </summary>
        Public Event Regularizaciones_SublineasRowDeleted As Regularizaciones_SublineasRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewRegularizaciones_SublineasRow; Rows.Add throws if it already
        ''' belongs to a table.
        ''' </summary>
        Public Overloads Sub AddRegularizaciones_SublineasRow(ByVal row As Regularizaciones_SublineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a row from seventeen values; as with the lines table, the value-typed
        ''' parameters cannot carry DBNull, so a partly empty row must be built through
        ''' NewRegularizaciones_SublineasRow instead.
        ''' </summary>
        Public Overloads Function AddRegularizaciones_SublineasRow( _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Sublinea As Decimal,  _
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
                    ByVal Lote As String,  _
                    ByVal Articulo_Trazabilidad As Boolean,  _
                    ByVal Uds_Lote_Trazabilidad As Decimal) As Regularizaciones_SublineasRow
            Dim rowRegularizaciones_SublineasRow As Regularizaciones_SublineasRow = CType(Me.NewRow,Regularizaciones_SublineasRow)
            ' The order must match InitClass, with Sublinea third: a values array laid out like
            ' the lines table's, without Sublinea, would move Cod_Articulo into Sublinea and every
            ' later value one column early.
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Sublinea, Cod_Articulo, Uds, Almacen, Motivo, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones, PMC, UPC, UdsCoef, Coeficiente, Indice_Coeficiente, Lote, Articulo_Trazabilidad, Uds_Lote_Trazabilidad}
            ' Assigning ItemArray converts each value to its column's type and throws before the
            ' add if one cannot be converted.
            rowRegularizaciones_SublineasRow.ItemArray = columnValuesArray
            ' Raises the change events with Action Add and leaves the row in state Added.
            Me.Rows.Add(rowRegularizaciones_SublineasRow)
            Return rowRegularizaciones_SublineasRow
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the seventeen columns without rows through CreateInstance; InitVars
        ''' then rebinds the column fields to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Regularizaciones_SublineasDataTable = CType(MyBase.Clone,Regularizaciones_SublineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps clones of this table typed, so the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Regularizaciones_SublineasDataTable()
        End Function

        ''' <summary>
        ''' Resets the seventeen column fields by name; a name not found leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSublinea = MyBase.Columns("Sublinea")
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
            Me.columnLote = MyBase.Columns("Lote")
            Me.columnArticulo_Trazabilidad = MyBase.Columns("Articulo_Trazabilidad")
            Me.columnUds_Lote_Trazabilidad = MyBase.Columns("Uds_Lote_Trazabilidad")
        End Sub

        ''' <summary>
        ''' Creates the seventeen columns in the order the add overload relies on. All allow DBNull
        ''' and none has a default, and the table has no key, so rows repeating the same Fecha,
        ''' Linea and Sublinea are all accepted.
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
            Me.columnLote = New Global.System.Data.DataColumn("Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLote)
            Me.columnArticulo_Trazabilidad = New Global.System.Data.DataColumn("Articulo_Trazabilidad", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo_Trazabilidad)
            Me.columnUds_Lote_Trazabilidad = New Global.System.Data.DataColumn("Uds_Lote_Trazabilidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds_Lote_Trazabilidad)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull; it joins the table only when added.
        ''' </summary>
        Public Function NewRegularizaciones_SublineasRow() As Regularizaciones_SublineasRow
            Return CType(Me.NewRow,Regularizaciones_SublineasRow)
        End Function

        ''' <summary>
        ''' Makes every row this table creates a Regularizaciones_SublineasRow, which the casts in
        ''' Item and the event overrides rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Regularizaciones_SublineasRow(builder)
        End Function

        ''' <summary>
        ''' Names the row type the table holds, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Regularizaciones_SublineasRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged handlers run first, then the typed event with the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Regularizaciones_SublineasRowChanged(Me, New Regularizaciones_SublineasRowChangeEvent(CType(e.Row,Regularizaciones_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before a change is committed; a handler exception reaches the code making the
        ''' change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Regularizaciones_SublineasRowChanging(Me, New Regularizaciones_SublineasRowChangeEvent(CType(e.Row,Regularizaciones_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once the row is marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Regularizaciones_SublineasRowDeleted(Me, New Regularizaciones_SublineasRowChangeEvent(CType(e.Row,Regularizaciones_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row's values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Regularizaciones_SublineasRowDeleting(Me, New Regularizaciones_SublineasRowChangeEvent(CType(e.Row,Regularizaciones_SublineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row at once, so no deletion remains pending for a later update; the row's
        ''' Delete method keeps one.
        ''' </summary>
        Public Sub RemoveRegularizaciones_SublineasRow(ByVal row As Regularizaciones_SublineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Regularizaciones_SublineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached from Me.Table so each property can reach its column object
        ''' directly.
        ''' </summary>
        Private tableRegularizaciones_Sublineas As Regularizaciones_SublineasDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder creates these rows, so Me.Table is always a
        ''' Regularizaciones_SublineasDataTable and the cast holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRegularizaciones_Sublineas = CType(Me.Table,Regularizaciones_SublineasDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the conversion throw InvalidCastException, rethrown as
        ''' StrongTypingException with it as inner exception; check IsFechaNull first. Changing
        ''' Fecha here re-links nothing, because no relation uses this table.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea is a Decimal shared in name with the lines table; nothing in this DataSet checks
        ''' that a matching line row exists.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Sublinea is a Decimal column; an unset Sublinea throws here rather than reading as zero.
        ''' </summary>
        Public Property Sublinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.SublineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sublinea' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.SublineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Uds raises RowChanging and RowChanged with Action Change for a row already in
        ''' the table.
        ''' </summary>
        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.UdsColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.AlmacenColumn) = value
            End Set
        End Property

        Public Property Motivo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.MotivoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.MotivoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull Boolean is not read as False; use IsTrasp_ComunicacionesNull to see the unset
        ''' state.
        ''' </summary>
        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.Trasp_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Comunicaciones' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Fecha_Trasp_Comunicaciones() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.Fecha_Trasp_ComunicacionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Trasp_Comunicaciones' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.Fecha_Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.UPCColumn) = value
            End Set
        End Property

        Public Property UdsCoef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.UdsCoefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCoef' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.UdsCoefColumn) = value
            End Set
        End Property

        Public Property Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeficiente' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.CoeficienteColumn) = value
            End Set
        End Property

        Public Property Indice_Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.Indice_CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indice_Coeficiente' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.Indice_CoeficienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Lote is the only String column of this table; DBNull still throws here instead of giving
        ''' Nothing.
        ''' </summary>
        Public Property Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lote' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.LoteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo_Trazabilidad is a Boolean with three states: True, False or DBNull.
        ''' </summary>
        Public Property Articulo_Trazabilidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.Articulo_TrazabilidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo_Trazabilidad' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.Articulo_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Uds_Lote_Trazabilidad is the last column of this table and the last value of the
        ''' seventeen-value add overload.
        ''' </summary>
        Public Property Uds_Lote_Trazabilidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas.Uds_Lote_TrazabilidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds_Lote_Trazabilidad' in table 'Regularizaciones_Sublineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas.Uds_Lote_TrazabilidadColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True while Fecha holds DBNull, as on every row fresh from
        ''' NewRegularizaciones_SublineasRow.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.FechaColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull through the row indexer, raising the usual change events.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableRegularizaciones_Sublineas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableRegularizaciones_Sublineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Distinguishes an unset Sublinea from a set one without triggering StrongTypingException.
        ''' </summary>
        Public Function IsSublineaNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.SublineaColumn)
        End Function

        ''' <summary>
        ''' Clears Sublinea; since the table has no key, the row stays valid with it empty.
        ''' </summary>
        Public Sub SetSublineaNull()
            Me(Me.tableRegularizaciones_Sublineas.SublineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableRegularizaciones_Sublineas.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableRegularizaciones_Sublineas.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableRegularizaciones_Sublineas.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMotivoNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.MotivoColumn)
        End Function

        Public Sub SetMotivoNull()
            Me(Me.tableRegularizaciones_Sublineas.MotivoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetTrasp_ComunicacionesNull()
            Me(Me.tableRegularizaciones_Sublineas.Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Trasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.Fecha_Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetFecha_Trasp_ComunicacionesNull()
            Me(Me.tableRegularizaciones_Sublineas.Fecha_Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableRegularizaciones_Sublineas.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableRegularizaciones_Sublineas.UPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCoefNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.UdsCoefColumn)
        End Function

        Public Sub SetUdsCoefNull()
            Me(Me.tableRegularizaciones_Sublineas.UdsCoefColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.CoeficienteColumn)
        End Function

        Public Sub SetCoeficienteNull()
            Me(Me.tableRegularizaciones_Sublineas.CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndice_CoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.Indice_CoeficienteColumn)
        End Function

        Public Sub SetIndice_CoeficienteNull()
            Me(Me.tableRegularizaciones_Sublineas.Indice_CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the String column Lote for DBNull, the one state in which its getter throws.
        ''' </summary>
        Public Function IsLoteNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.LoteColumn)
        End Function

        Public Sub SetLoteNull()
            Me(Me.tableRegularizaciones_Sublineas.LoteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.Articulo_TrazabilidadColumn)
        End Function

        Public Sub SetArticulo_TrazabilidadNull()
            Me(Me.tableRegularizaciones_Sublineas.Articulo_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks the last column for DBNull before a read of its Decimal value.
        ''' </summary>
        Public Function IsUds_Lote_TrazabilidadNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas.Uds_Lote_TrazabilidadColumn)
        End Function

        Public Sub SetUds_Lote_TrazabilidadNull()
            Me(Me.tableRegularizaciones_Sublineas.Uds_Lote_TrazabilidadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the sublines table's typed events, fixed at construction with the
    ''' table's own row and the base event's action.
    ''' </summary>
    Public Class Regularizaciones_SublineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Regularizaciones_SublineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Regularizaciones_SublineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The table's own row, not a copy; edits made through it by a handler change the table.
        ''' </summary>
        Public ReadOnly Property Row() As Regularizaciones_SublineasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Delete for the Deleting and Deleted events, Add for a new row, Change for an edited
        ''' value.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Regularizaciones_Sublineas_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of Regularizaciones_Sublineas_TyCRow)
        ''' <summary>
        ''' Cached column objects for the TyC sublines table's ten columns, including the three
        ''' Decimal columns D1, D2 and D3.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnCod_Articulo As Global.System.Data.DataColumn
        Private columnD1 As Global.System.Data.DataColumn
        Private columnD2 As Global.System.Data.DataColumn
        Private columnD3 As Global.System.Data.DataColumn
        Private columnUds As Global.System.Data.DataColumn
        Private columnAlmacen As Global.System.Data.DataColumn
        Private columnTrasp_Comunicaciones As Global.System.Data.DataColumn
        Private columnFecha_Trasp_Comunicaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the TyC sublines table with its ten columns under the name the DataSet's InitVars
        ''' looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Regularizaciones_Sublineas_TyC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty typed table from another table's settings with no columns, so the column
        ''' fields stay Nothing until InitVars; the source must belong to a DataSet.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copies only the settings that override the DataSet's, keeping inherited ones
            ' inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their value.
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
        ''' D1, D2 and D3 come straight after Cod_Articulo, so they occupy positions four to six in
        ''' the add overload's values.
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

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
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
        ''' Equals Rows.Count, which counts rows marked deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Position-based default property; the cast holds because every row comes from
        ''' NewRowFromBuilder.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Regularizaciones_Sublineas_TyCRow
            Get
                Return CType(Me.Rows(index),Regularizaciones_Sublineas_TyCRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the untyped RowChanging event and before the change is committed; a handler
        ''' exception stops the change.
        ''' </summary>
        Public Event Regularizaciones_Sublineas_TyCRowChanging As Regularizaciones_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Raised after the untyped RowChanged event once the change is committed.
        ''' </summary>
        Public Event Regularizaciones_Sublineas_TyCRowChanged As Regularizaciones_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Raised before a row is marked deleted.
        ''' </summary>
        Public Event Regularizaciones_Sublineas_TyCRowDeleting As Regularizaciones_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Raised after a row is marked deleted.
        ''' </summary>
        Public Event Regularizaciones_Sublineas_TyCRowDeleted As Regularizaciones_Sublineas_TyCRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewRegularizaciones_Sublineas_TyCRow; Rows.Add throws if the row
        ''' already belongs to a table.
        ''' </summary>
        Public Overloads Sub AddRegularizaciones_Sublineas_TyCRow(ByVal row As Regularizaciones_Sublineas_TyCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a row from ten values; as with the other tables, none of the
        ''' value-typed parameters can carry DBNull.
        ''' </summary>
        Public Overloads Function AddRegularizaciones_Sublineas_TyCRow( _
                    ByVal Fecha As Date,  _
                    ByVal Linea As Decimal,  _
                    ByVal Cod_Articulo As Decimal,  _
                    ByVal D1 As Decimal,  _
                    ByVal D2 As Decimal,  _
                    ByVal D3 As Decimal,  _
                    ByVal Uds As Decimal,  _
                    ByVal Almacen As Decimal,  _
                    ByVal Trasp_Comunicaciones As Boolean,  _
                    ByVal Fecha_Trasp_Comunicaciones As Date) As Regularizaciones_Sublineas_TyCRow
            Dim rowRegularizaciones_Sublineas_TyCRow As Regularizaciones_Sublineas_TyCRow = CType(Me.NewRow,Regularizaciones_Sublineas_TyCRow)
            ' Must follow InitClass's order; because Linea, Cod_Articulo, D1, D2, D3, Uds and
            ' Almacen are all Decimal, a misordered value lands in the wrong column with no
            ' conversion error to reveal it.
            Dim columnValuesArray() As Object = New Object() {Fecha, Linea, Cod_Articulo, D1, D2, D3, Uds, Almacen, Trasp_Comunicaciones, Fecha_Trasp_Comunicaciones}
            rowRegularizaciones_Sublineas_TyCRow.ItemArray = columnValuesArray
            ' Raises the change events with Action Add and leaves the row in state Added.
            Me.Rows.Add(rowRegularizaciones_Sublineas_TyCRow)
            Return rowRegularizaciones_Sublineas_TyCRow
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the ten columns without rows; InitVars rebinds the clone's column
        ''' fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Regularizaciones_Sublineas_TyCDataTable = CType(MyBase.Clone,Regularizaciones_Sublineas_TyCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps clones typed so the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Regularizaciones_Sublineas_TyCDataTable()
        End Function

        ''' <summary>
        ''' Resets the ten column fields by name; a missing name leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCod_Articulo = MyBase.Columns("Cod_Articulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnTrasp_Comunicaciones = MyBase.Columns("Trasp_Comunicaciones")
            Me.columnFecha_Trasp_Comunicaciones = MyBase.Columns("Fecha_Trasp_Comunicaciones")
        End Sub

        ''' <summary>
        ''' Creates the ten columns in the order the add overload relies on; all allow DBNull, none
        ''' has a default, and with no key, duplicate rows are accepted.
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
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnTrasp_Comunicaciones = New Global.System.Data.DataColumn("Trasp_Comunicaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasp_Comunicaciones)
            Me.columnFecha_Trasp_Comunicaciones = New Global.System.Data.DataColumn("Fecha_Trasp_Comunicaciones", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Trasp_Comunicaciones)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull until set.
        ''' </summary>
        Public Function NewRegularizaciones_Sublineas_TyCRow() As Regularizaciones_Sublineas_TyCRow
            Return CType(Me.NewRow,Regularizaciones_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a Regularizaciones_Sublineas_TyCRow, as the casts
        ''' elsewhere require.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Regularizaciones_Sublineas_TyCRow(builder)
        End Function

        ''' <summary>
        ''' Names the row type, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Regularizaciones_Sublineas_TyCRow)
        End Function

        ''' <summary>
        ''' Untyped handlers run first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Regularizaciones_Sublineas_TyCRowChanged(Me, New Regularizaciones_Sublineas_TyCRowChangeEvent(CType(e.Row,Regularizaciones_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change is committed; a handler exception propagates to the code making
        ''' the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Regularizaciones_Sublineas_TyCRowChanging(Me, New Regularizaciones_Sublineas_TyCRowChangeEvent(CType(e.Row,Regularizaciones_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once the row is marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Regularizaciones_Sublineas_TyCRowDeleted(Me, New Regularizaciones_Sublineas_TyCRowChangeEvent(CType(e.Row,Regularizaciones_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the row can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Regularizaciones_Sublineas_TyCRowDeleting(Me, New Regularizaciones_Sublineas_TyCRowChangeEvent(CType(e.Row,Regularizaciones_Sublineas_TyCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row immediately instead of marking it deleted, so no deletion is left
        ''' pending.
        ''' </summary>
        Public Sub RemoveRegularizaciones_Sublineas_TyCRow(ByVal row As Regularizaciones_Sublineas_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Regularizaciones_Sublineas_TyCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' The owning table, cached once from Me.Table.
        ''' </summary>
        Private tableRegularizaciones_Sublineas_TyC As Regularizaciones_Sublineas_TyCDataTable

        ''' <summary>
        ''' Created only through the table's NewRowFromBuilder, so the cast of Me.Table holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRegularizaciones_Sublineas_TyC = CType(Me.Table,Regularizaciones_Sublineas_TyCDataTable)
        End Sub

        ''' <summary>
        ''' DBNull makes the conversion throw InvalidCastException, rethrown as
        ''' StrongTypingException; check IsFechaNull first. No relation uses this column.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.LineaColumn) = value
            End Set
        End Property

        Public Property Cod_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.Cod_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Articulo' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.Cod_ArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' D1 is a Decimal column that may hold DBNull; an unset D1 throws here rather than reading
        ''' as zero.
        ''' </summary>
        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.D1Column) = value
            End Set
        End Property

        ''' <summary>
        ''' D2 reads and writes the same way as D1, with IsD2Null for the unset case.
        ''' </summary>
        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.D2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' D3 reads and writes the same way as D1 and D2.
        ''' </summary>
        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.D3Column) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.UdsColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.AlmacenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An unset Boolean throws here instead of reading as False.
        ''' </summary>
        Public Property Trasp_Comunicaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.Trasp_ComunicacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trasp_Comunicaciones' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Fecha_Trasp_Comunicaciones() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Sublineas_TyC.Fecha_Trasp_ComunicacionesColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Trasp_Comunicaciones' in table 'Regularizaciones_Sublineas_TyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRegularizaciones_Sublineas_TyC.Fecha_Trasp_ComunicacionesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True while Fecha holds DBNull, as on every new row from
        ''' NewRegularizaciones_Sublineas_TyCRow.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.FechaColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull through the row indexer, raising the usual change events.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableRegularizaciones_Sublineas_TyC.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableRegularizaciones_Sublineas_TyC.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ArticuloNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.Cod_ArticuloColumn)
        End Function

        Public Sub SetCod_ArticuloNull()
            Me(Me.tableRegularizaciones_Sublineas_TyC.Cod_ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Checks D1 for DBNull so it can be read without a StrongTypingException.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.D1Column)
        End Function

        ''' <summary>
        ''' Clears D1 to DBNull; the column allows it, so the row stays valid.
        ''' </summary>
        Public Sub SetD1Null()
            Me(Me.tableRegularizaciones_Sublineas_TyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableRegularizaciones_Sublineas_TyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableRegularizaciones_Sublineas_TyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableRegularizaciones_Sublineas_TyC.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableRegularizaciones_Sublineas_TyC.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTrasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetTrasp_ComunicacionesNull()
            Me(Me.tableRegularizaciones_Sublineas_TyC.Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Trasp_ComunicacionesNull() As Boolean
            Return Me.IsNull(Me.tableRegularizaciones_Sublineas_TyC.Fecha_Trasp_ComunicacionesColumn)
        End Function

        Public Sub SetFecha_Trasp_ComunicacionesNull()
            Me(Me.tableRegularizaciones_Sublineas_TyC.Fecha_Trasp_ComunicacionesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event arguments for the TyC sublines table's typed events, fixed at construction with the
    ''' row and action.
    ''' </summary>
    Public Class Regularizaciones_Sublineas_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Regularizaciones_Sublineas_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As Regularizaciones_Sublineas_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The table's own row, so handler edits through it change the table.
        ''' </summary>
        Public ReadOnly Property Row() As Regularizaciones_Sublineas_TyCRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Delete for the deletion events, Add for a new row, Change for an edited value.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Regularizaciones_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Regularizaciones_CabeceraRow)

        ''' <summary>
        ''' The header table's only column, which is both its primary key and the parent column of
        ''' the DataSet's relation.
        ''' </summary>
        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the header table with its single Fecha column and its primary key, under the name
        ''' the DataSet's InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Regularizaciones_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' The DataSet reads this when it builds the relation, as the parent column whose dates
        ''' line rows are matched against.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, including rows marked deleted until AcceptChanges.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Position-based default property; to find a header by date, Rows.Find works because Fecha
        ''' is the primary key.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Regularizaciones_CabeceraRow
            Get
                Return CType(Me.Rows(index),Regularizaciones_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised before a header change is committed; duplicate-date checks also run on the
        ''' change, and a ConstraintException stops it.
        ''' </summary>
        Public Event Regularizaciones_CabeceraRowChanging As Regularizaciones_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Raised once a header change is committed.
        ''' </summary>
        Public Event Regularizaciones_CabeceraRowChanged As Regularizaciones_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Raised before a header row is marked deleted; its line rows are left untouched, since
        ''' the relation has no constraint.
        ''' </summary>
        Public Event Regularizaciones_CabeceraRowDeleting As Regularizaciones_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Raised after a header row is marked deleted.
        ''' </summary>
        Public Event Regularizaciones_CabeceraRowDeleted As Regularizaciones_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Adds a header made by NewRegularizaciones_CabeceraRow; it throws if Fecha is still
        ''' DBNull or repeats a date already in the table.
        ''' </summary>
        Public Overloads Sub AddRegularizaciones_CabeceraRow(ByVal row As Regularizaciones_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates and adds a header from its date. Example: calling it twice with the same date A
        ''' makes the second Rows.Add throw ConstraintException, leaving only the first row, which
        ''' Rows.Find(A) then returns.
        ''' </summary>
        Public Overloads Function AddRegularizaciones_CabeceraRow(ByVal Fecha As Date) As Regularizaciones_CabeceraRow
            Dim rowRegularizaciones_CabeceraRow As Regularizaciones_CabeceraRow = CType(Me.NewRow,Regularizaciones_CabeceraRow)
            ' A single-value array, matching the table's single column.
            Dim columnValuesArray() As Object = New Object() {Fecha}
            rowRegularizaciones_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRegularizaciones_CabeceraRow)
            Return rowRegularizaciones_CabeceraRow
        End Function

        ''' <summary>
        ''' MyBase.Clone copies the column and its primary key constraint without rows; InitVars
        ''' rebinds the column field.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Regularizaciones_CabeceraDataTable = CType(MyBase.Clone,Regularizaciones_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Keeps clones typed so the CType in Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Regularizaciones_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Resets the one column field by name; the DataSet's relation is resolved separately and
        ''' keeps the column objects of the table itself.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        ''' <summary>
        ''' Creates the Fecha column, makes it the primary key and refuses DBNull in it, so every
        ''' header in the table has a distinct, non-empty date.
        ''' </summary>
        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            ' The last argument True makes this constraint the table's PrimaryKey as well as a
            ' uniqueness rule; with EnforceConstraints True on the DataSet, a duplicate date
            ' throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha}, true))
            ' A header added before its Fecha is set throws NoNullAllowedException; the primary
            ' key already implies this, and setting it here keeps the column explicit about it.
            Me.columnFecha.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached header whose Fecha is DBNull; it must be given a date before it can
        ''' be added.
        ''' </summary>
        Public Function NewRegularizaciones_CabeceraRow() As Regularizaciones_CabeceraRow
            Return CType(Me.NewRow,Regularizaciones_CabeceraRow)
        End Function

        ''' <summary>
        ''' Makes every row of this table a Regularizaciones_CabeceraRow, which the casts in Item
        ''' and the event overrides rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Regularizaciones_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Names the row type, matching NewRowFromBuilder.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Regularizaciones_CabeceraRow)
        End Function

        ''' <summary>
        ''' Untyped handlers run first, then the typed Changed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Regularizaciones_CabeceraRowChanged(Me, New Regularizaciones_CabeceraRowChangeEvent(CType(e.Row,Regularizaciones_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change is committed; a handler exception reaches the code making the
        ''' change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Regularizaciones_CabeceraRowChanging(Me, New Regularizaciones_CabeceraRowChangeEvent(CType(e.Row,Regularizaciones_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the header is marked deleted.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Regularizaciones_CabeceraRowDeleted(Me, New Regularizaciones_CabeceraRowChangeEvent(CType(e.Row,Regularizaciones_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised while the header's Fecha can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Regularizaciones_CabeceraRowDeleting(Me, New Regularizaciones_CabeceraRowChangeEvent(CType(e.Row,Regularizaciones_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the header immediately; line rows with its date remain and simply find no
        ''' parent afterwards.
        ''' </summary>
        Public Sub RemoveRegularizaciones_CabeceraRow(ByVal row As Regularizaciones_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Regularizaciones_CabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached once from Me.Table.
        ''' </summary>
        Private tableRegularizaciones_Cabecera As Regularizaciones_CabeceraDataTable

        ''' <summary>
        ''' Created only through NewRowFromBuilder, so the cast of Me.Table holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRegularizaciones_Cabecera = CType(Me.Table,Regularizaciones_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Because the column refuses DBNull, a header already in the table normally has a date and
        ''' the catch is not reached; a detached row from NewRegularizaciones_CabeceraRow whose
        ''' Fecha was never set still throws StrongTypingException.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRegularizaciones_Cabecera.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Regularizaciones_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a date another header already has throws ConstraintException. Since
                ' the relation has no constraint, changing a header's date does not update line
                ' rows, so its former lines stop appearing in GetChildRows.
                Me(Me.tableRegularizaciones_Cabecera.FechaColumn) = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Event arguments for the header table's typed events, fixed at construction with the row and
    ''' action.
    ''' </summary>
    Public Class Regularizaciones_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Regularizaciones_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Regularizaciones_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The table's own header row, not a copy.
        ''' </summary>
        Public ReadOnly Property Row() As Regularizaciones_CabeceraRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' Delete for the deletion events, Add for a new header, Change for an edited date.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
