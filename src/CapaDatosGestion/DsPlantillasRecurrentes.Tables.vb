Option Strict Off
Option Explicit On

'Members of the typed DataSet DsPlantillasRecurrentes that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsPlantillasRecurrentes
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the lines table. InitClass sets it at construction, and InitVars reads it
    ''' again by name so that after Clone it points at the table actually held in Tables.
    ''' </summary>
    Private tablePlantillasRecurrentes_Lineas As PlantillasRecurrentes_LineasDataTable

    ''' <summary>
    ''' Typed handle on the header table. It is kept in step with Tables the same way as the lines
    ''' field: set by InitClass, re-read by name in InitVars.
    ''' </summary>
    Private tablePlantillasRecurrentes_Cabecera As PlantillasRecurrentes_CabeceraDataTable

    ''' <summary>
    ''' Relation from header Codigo to line Codigo, held so it can be re-bound by name in InitVars.
    ''' If no relation with that name exists, the Relations indexer returns Nothing and this field
    ''' ends up Nothing.
    ''' </summary>
    Private relationFK_PlantillasRecurrentes_Lineas_PlantillasRecurrentes_Cabecera As Global.System.Data.DataRelation

    ''' <summary>
    ''' Builds the complete schema in the constructor: both tables, their columns, the header's
    ''' unique key and the relation between them. BeginInit and EndInit bracket InitClass so the
    ''' DataSet treats the whole setup as one initialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached lines table rather than looking it up in Tables, so it is only current
    ''' after InitClass or InitVars has run. The attributes hide it from property grids and have the
    ''' designer serialize its contents instead of a reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillasRecurrentes_Lineas() As PlantillasRecurrentes_LineasDataTable
        Get
            Return Me.tablePlantillasRecurrentes_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached header table. It has the same caching rule and the same designer
    ''' attributes as the lines property above.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillasRecurrentes_Cabecera() As PlantillasRecurrentes_CabeceraDataTable
        Get
            Return Me.tablePlantillasRecurrentes_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies tables, relations and constraints, but no rows, into a fresh instance
    ''' of this type. The typed fields of that instance must then be rebound by InitVars, or they
    ''' would not refer to the tables held in cln.Tables. The serialization mode is copied
    ''' explicitly so the clone serializes the same way as this DataSet.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPlantillasRecurrentes = CType(MyBase.Clone,DsPlantillasRecurrentes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True): it rebinds the DataSet fields and also each table's column
    ''' fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Rebinds fields by name instead of creating anything. With initTable False only the
    ''' DataSet-level fields are refreshed and each table keeps its current column fields. A missing
    ''' table gives Nothing from the CType, and the null checks skip its InitVars instead of
    ''' throwing.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePlantillasRecurrentes_Lineas = CType(MyBase.Tables("PlantillasRecurrentes_Lineas"),PlantillasRecurrentes_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantillasRecurrentes_Lineas) Is Nothing) Then
                Me.tablePlantillasRecurrentes_Lineas.InitVars
            End If
        End If
        Me.tablePlantillasRecurrentes_Cabecera = CType(MyBase.Tables("PlantillasRecurrentes_Cabecera"),PlantillasRecurrentes_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantillasRecurrentes_Cabecera) Is Nothing) Then
                Me.tablePlantillasRecurrentes_Cabecera.InitVars
            End If
        End If
        ' Re-read by the same name InitClass uses. Renaming the relation there without renaming it
        ' here leaves this field Nothing after a Clone.
        Me.relationFK_PlantillasRecurrentes_Lineas_PlantillasRecurrentes_Cabecera = Me.Relations("FK_PlantillasRecurrentes_Lineas_PlantillasRecurrentes_Cabecera")
    End Sub

    ''' <summary>
    ''' Order matters here. Each table is built and added before the relation, because Relations.Add
    ''' requires both tables to belong to this DataSet. The relation also reads CodigoColumn, which
    ''' exists only after each table's own InitClass has run inside its constructor.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsPlantillasRecurrentes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPlantillasRecurrentes.xsd"
        ' With EnforceConstraints True, the header's unique key is checked on every Add and edit.
        ' Setting it to False suspends those checks until it is set back to True, at which point
        ' all rows are rechecked and a violation throws.
        Me.EnforceConstraints = true
        ' IncludeSchema makes the serialized form carry the full table and relation schema along
        ' with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePlantillasRecurrentes_Lineas = New PlantillasRecurrentes_LineasDataTable()
        MyBase.Tables.Add(Me.tablePlantillasRecurrentes_Lineas)
        Me.tablePlantillasRecurrentes_Cabecera = New PlantillasRecurrentes_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePlantillasRecurrentes_Cabecera)
        ' createConstraints False means the relation adds no ForeignKeyConstraint. A line whose
        ' Codigo matches no header is therefore accepted, and deleting a header or changing its
        ' Codigo does not cascade to its lines. Both columns are Decimal, and DataRelation
        ' requires the types to match. Example: a header with Codigo 12 and lines with Codigo 12
        ' and Linea 1 and 2: GetChildRows with this relation on the header returns both lines.
        Me.relationFK_PlantillasRecurrentes_Lineas_PlantillasRecurrentes_Cabecera = New Global.System.Data.DataRelation("FK_PlantillasRecurrentes_Lineas_PlantillasRecurrentes_Cabecera", New Global.System.Data.DataColumn() {Me.tablePlantillasRecurrentes_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePlantillasRecurrentes_Lineas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_PlantillasRecurrentes_Lineas_PlantillasRecurrentes_Cabecera)
    End Sub

    ''' <summary>
    ''' Handler signature for the typed line events. The sender is the lines table, and e carries
    ''' the typed row plus the DataRowAction reported by the base event.
    ''' </summary>
    Public Delegate Sub PlantillasRecurrentes_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillasRecurrentes_LineasRowChangeEvent)

    Partial Public Class PlantillasRecurrentes_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillasRecurrentes_LineasRow)
        ''' <summary>
        ''' Column handles are set by InitClass and re-read by InitVars. The column properties
        ''' return them, and every row accessor indexes through them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnBloquear As Global.System.Data.DataColumn
        Private columnFecha_Inicial As Global.System.Data.DataColumn
        Private columnFecha_Final As Global.System.Data.DataColumn
        Private columnReferencia As Global.System.Data.DataColumn
        Private columnArticulo1 As Global.System.Data.DataColumn
        Private columnArticulo2 As Global.System.Data.DataColumn
        Private columnArticulo3 As Global.System.Data.DataColumn
        Private columnTipoFacturacion As Global.System.Data.DataColumn
        Private columnPrecio As Global.System.Data.DataColumn
        Private columnDto As Global.System.Data.DataColumn
        Private columnTotal As Global.System.Data.DataColumn
        Private columnFechaUltimaFacturacion As Global.System.Data.DataColumn
        Private columnFechaVto As Global.System.Data.DataColumn
        Private columnDescripcion1 As Global.System.Data.DataColumn
        Private columnDescripcion2 As Global.System.Data.DataColumn
        Private columnDescripcion3 As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName must be set before InitClass and must stay "PlantillasRecurrentes_Lineas", the
        ''' name the DataSet's InitVars looks up in Tables.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillasRecurrentes_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an existing table and reads table.DataSet, so that
        ''' table must belong to a DataSet. No columns are added here, so the column fields stay
        ''' Nothing until InitVars runs on a table that already has its columns.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet. Where they match, this table keeps inheriting the value from whatever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Cultures are compared by their ToString name. For example, a table and DataSet both
            ' on "es-ES" count as equal, so Locale is left unset.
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

        ''' <summary>
        ''' Child column of the DataSet relation. Its values pick which header a line belongs to,
        ''' and nothing here stops them from repeating or matching no header.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property BloquearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloquear
            End Get
        End Property

        Public ReadOnly Property Fecha_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial
            End Get
        End Property

        Public ReadOnly Property Fecha_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final
            End Get
        End Property

        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        Public ReadOnly Property Articulo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo1
            End Get
        End Property

        Public ReadOnly Property Articulo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo2
            End Get
        End Property

        Public ReadOnly Property Articulo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo3
            End Get
        End Property

        Public ReadOnly Property TipoFacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoFacturacion
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property FechaUltimaFacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaUltimaFacturacion
            End Get
        End Property

        Public ReadOnly Property FechaVtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaVto
            End Get
        End Property

        Public ReadOnly Property Descripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion1
            End Get
        End Property

        Public ReadOnly Property Descripcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion2
            End Get
        End Property

        Public ReadOnly Property Descripcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion3
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted until AcceptChanges removes
        ''' them. For example, with three rows where one has had Delete called, Count is still 3.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast always holds because NewRowFromBuilder only builds
        ''' PlantillasRecurrentes_LineasRow. An index outside 0 to Count minus 1 throws
        ''' IndexOutOfRangeException from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillasRecurrentes_LineasRow
            Get
                Return CType(Me.Rows(index),PlantillasRecurrentes_LineasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the untyped RowChanging event, from OnRowChanging below.
        ''' </summary>
        Public Event PlantillasRecurrentes_LineasRowChanging As PlantillasRecurrentes_LineasRowChangeEventHandler

        Public Event PlantillasRecurrentes_LineasRowChanged As PlantillasRecurrentes_LineasRowChangeEventHandler

        ''' <summary>
        ''' Raised after the untyped RowDeleting event, while the row's values can still be read.
        ''' </summary>
        Public Event PlantillasRecurrentes_LineasRowDeleting As PlantillasRecurrentes_LineasRowChangeEventHandler

        Public Event PlantillasRecurrentes_LineasRowDeleted As PlantillasRecurrentes_LineasRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewPlantillasRecurrentes_LineasRow and must not
        ''' already be in a table. Adding a row that already belongs to a table throws
        ''' ArgumentException.
        ''' </summary>
        Public Overloads Sub AddPlantillasRecurrentes_LineasRow(ByVal row As PlantillasRecurrentes_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. Value-type parameters cannot be Nothing, so
        ''' every Decimal, Boolean and Date column receives a value.
        ''' </summary>
        Public Overloads Function AddPlantillasRecurrentes_LineasRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Linea As Decimal,  _
                    ByVal Bloquear As Boolean,  _
                    ByVal Fecha_Inicial As Date,  _
                    ByVal Fecha_Final As Date,  _
                    ByVal Referencia As String,  _
                    ByVal Articulo1 As Decimal,  _
                    ByVal Articulo2 As Decimal,  _
                    ByVal Articulo3 As Decimal,  _
                    ByVal TipoFacturacion As Decimal,  _
                    ByVal Precio As Decimal,  _
                    ByVal Dto As Decimal,  _
                    ByVal Total As Decimal,  _
                    ByVal FechaUltimaFacturacion As Date,  _
                    ByVal FechaVto As Date,  _
                    ByVal Descripcion1 As String,  _
                    ByVal Descripcion2 As String,  _
                    ByVal Descripcion3 As String) As PlantillasRecurrentes_LineasRow
            Dim rowPlantillasRecurrentes_LineasRow As PlantillasRecurrentes_LineasRow = CType(Me.NewRow,PlantillasRecurrentes_LineasRow)
            ' Positions in this array must follow the column order of InitClass: 0 Codigo, 1
            ' Linea, 2 Bloquear, up to 17 Descripcion3. If columns are reordered without
            ' reordering this array, values land in the wrong columns or fail conversion.
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Bloquear, Fecha_Inicial, Fecha_Final, Referencia, Articulo1, Articulo2, Articulo3, TipoFacturacion, Precio, Dto, Total, FechaUltimaFacturacion, FechaVto, Descripcion1, Descripcion2, Descripcion3}
            rowPlantillasRecurrentes_LineasRow.ItemArray = columnValuesArray
            ' ItemArray is filled before Rows.Add, so RowChanging and RowChanged for the Add
            ' action already see the final values.
            Me.Rows.Add(rowPlantillasRecurrentes_LineasRow)
            Return rowPlantillasRecurrentes_LineasRow
        End Function

        ''' <summary>
        ''' The base Clone creates the new table through CreateInstance and then copies the columns.
        ''' InitVars then rebinds the column fields to the clone's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillasRecurrentes_LineasDataTable = CType(MyBase.Clone,PlantillasRecurrentes_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Used by the base class whenever it needs a blank instance of this table, for example in
        ''' Clone. Returning the typed class keeps the typed members working on the copy.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillasRecurrentes_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks columns up by name. A missing column gives Nothing from the Columns indexer, and
        ''' any row accessor using that field then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnBloquear = MyBase.Columns("Bloquear")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnArticulo1 = MyBase.Columns("Articulo1")
            Me.columnArticulo2 = MyBase.Columns("Articulo2")
            Me.columnArticulo3 = MyBase.Columns("Articulo3")
            Me.columnTipoFacturacion = MyBase.Columns("TipoFacturacion")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnFechaUltimaFacturacion = MyBase.Columns("FechaUltimaFacturacion")
            Me.columnFechaVto = MyBase.Columns("FechaVto")
            Me.columnDescripcion1 = MyBase.Columns("Descripcion1")
            Me.columnDescripcion2 = MyBase.Columns("Descripcion2")
            Me.columnDescripcion3 = MyBase.Columns("Descripcion3")
        End Sub

        ''' <summary>
        ''' Adds 18 columns in a fixed order, with no defaults, no AllowDBNull False and no
        ''' constraint. Every column accepts DBNull, and a new row starts with all of them DBNull.
        ''' With no key, two lines with the same Codigo and Linea are both accepted.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnBloquear = New Global.System.Data.DataColumn("Bloquear", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloquear)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnArticulo1 = New Global.System.Data.DataColumn("Articulo1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo1)
            Me.columnArticulo2 = New Global.System.Data.DataColumn("Articulo2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo2)
            Me.columnArticulo3 = New Global.System.Data.DataColumn("Articulo3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo3)
            Me.columnTipoFacturacion = New Global.System.Data.DataColumn("TipoFacturacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFacturacion)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            ' Total is stored as given. Nothing here derives it from Precio and Dto, since no
            ' column has an Expression. For example, Precio 100 with Dto 10 keeps whatever Total
            ' was assigned.
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnFechaUltimaFacturacion = New Global.System.Data.DataColumn("FechaUltimaFacturacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaUltimaFacturacion)
            Me.columnFechaVto = New Global.System.Data.DataColumn("FechaVto", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaVto)
            Me.columnDescripcion1 = New Global.System.Data.DataColumn("Descripcion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion1)
            Me.columnDescripcion2 = New Global.System.Data.DataColumn("Descripcion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion2)
            Me.columnDescripcion3 = New Global.System.Data.DataColumn("Descripcion3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion3)
        End Sub

        ''' <summary>
        ''' The cast holds because NewRow goes through NewRowFromBuilder. The row is detached until
        ''' it is passed to AddPlantillasRecurrentes_LineasRow.
        ''' </summary>
        Public Function NewPlantillasRecurrentes_LineasRow() As PlantillasRecurrentes_LineasRow
            Return CType(Me.NewRow,PlantillasRecurrentes_LineasRow)
        End Function

        ''' <summary>
        ''' Every row this table creates, whether through NewRow, Add or loading, is built here.
        ''' This is what makes the casts in Item, the event overrides and
        ''' NewPlantillasRecurrentes_LineasRow safe to rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillasRecurrentes_LineasRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row class this table holds, for example when it creates row
        ''' arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillasRecurrentes_LineasRow)
        End Function

        ''' <summary>
        ''' The base call runs first and raises the untyped RowChanged event. Handlers attached
        ''' there therefore run before those on the typed event, and both see the same e.Action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillasRecurrentes_LineasRowChanged(Me, New PlantillasRecurrentes_LineasRowChangeEvent(CType(e.Row,PlantillasRecurrentes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' A handler that throws, on either the untyped or the typed event, propagates the
        ''' exception to the code making the change, and the change is not applied.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillasRecurrentes_LineasRowChanging(Me, New PlantillasRecurrentes_LineasRowChangeEvent(CType(e.Row,PlantillasRecurrentes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' By now the row is marked Deleted. Reading its current values throws
        ''' DeletedRowInaccessibleException, so handlers must read the Original version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillasRecurrentes_LineasRowDeleted(Me, New PlantillasRecurrentes_LineasRowChangeEvent(CType(e.Row,PlantillasRecurrentes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row changes state, so its current values are still readable here.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillasRecurrentes_LineasRowDeleting(Me, New PlantillasRecurrentes_LineasRowChangeEvent(CType(e.Row,PlantillasRecurrentes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row at once instead of marking it Deleted. No deleted row is
        ''' left for a later update to act on; Delete on the row is the call that leaves one.
        ''' </summary>
        Public Sub RemovePlantillasRecurrentes_LineasRow(ByVal row As PlantillasRecurrentes_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlantillasRecurrentes_LineasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cast once in the constructor so each accessor avoids a fresh cast of
        ''' Me.Table.
        ''' </summary>
        Private tablePlantillasRecurrentes_Lineas As PlantillasRecurrentes_LineasDataTable

        ''' <summary>
        ''' The base constructor binds the row to the table named in the builder. Because
        ''' NewRowFromBuilder is the only caller, that table is always a
        ''' PlantillasRecurrentes_LineasDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillasRecurrentes_Lineas = CType(Me.Table,PlantillasRecurrentes_LineasDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value fails the CType with InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as inner exception. For example, reading Codigo
        ''' on a fresh row from NewPlantillasRecurrentes_LineasRow throws, because every column
        ''' starts DBNull; call IsCodigoNull first.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the column and row change events for a row
                ' held in the table. Since the relation has no constraints, assigning another
                ' value just moves the line under another header, or under none.
                Me(Me.tablePlantillasRecurrentes_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull is a third state besides True and False, and the getter throws for it.
        ''' IsBloquearNull is the only way to tell an unset flag from False.
        ''' </summary>
        Public Property Bloquear() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.BloquearColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloquear' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.BloquearColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No check here keeps Fecha_Inicial on or before Fecha_Final. Both are stored as given and
        ''' may each be DBNull on their own.
        ''' </summary>
        Public Property Fecha_Inicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.Fecha_InicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.Fecha_InicialColumn) = value
            End Set
        End Property

        Public Property Fecha_Final() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.Fecha_FinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.Fecha_FinalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty string and DBNull are different values. Only DBNull makes this getter throw.
        ''' </summary>
        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.ReferenciaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Articulo1, Articulo2 and Articulo3 are independent Decimal columns. None of them is tied
        ''' to another table by any constraint or relation here.
        ''' </summary>
        Public Property Articulo1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.Articulo1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo1' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.Articulo1Column) = value
            End Set
        End Property

        Public Property Articulo2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.Articulo2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo2' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.Articulo2Column) = value
            End Set
        End Property

        Public Property Articulo3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.Articulo3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo3' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.Articulo3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored as a plain Decimal with no range or list check, so any value the caller assigns
        ''' is kept.
        ''' </summary>
        Public Property TipoFacturacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.TipoFacturacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoFacturacion' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.TipoFacturacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Price of the line. Like Dto and Total, it is a plain Decimal with no rounding or sign
        ''' check applied here.
        ''' </summary>
        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.DtoColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.TotalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Stored only as assigned. Nothing here updates it when any other column changes.
        ''' </summary>
        Public Property FechaUltimaFacturacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.FechaUltimaFacturacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaUltimaFacturacion' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.FechaUltimaFacturacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Independent of the other three date columns, and like them it throws on DBNull.
        ''' </summary>
        Public Property FechaVto() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.FechaVtoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaVto' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.FechaVtoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The three description columns are separate strings with no length limit set on the
        ''' column.
        ''' </summary>
        Public Property Descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion1' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion1Column) = value
            End Set
        End Property

        Public Property Descripcion2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion2' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion2Column) = value
            End Set
        End Property

        Public Property Descripcion3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion3' in table 'PlantillasRecurrentes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Check this before reading Codigo on any row that may not have been filled, such as a new
        ''' row or one loaded with a null value.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.CodigoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull. Afterwards the Codigo getter throws, and the line matches no header
        ''' through the relation, since null never equals a parent key.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True also for a new row whose Bloquear was never assigned, because the column has no
        ''' default.
        ''' </summary>
        Public Function IsBloquearNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.BloquearColumn)
        End Function

        Public Sub SetBloquearNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.BloquearColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_InicialNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.Fecha_InicialColumn)
        End Function

        ''' <summary>
        ''' Allowed at any time, since no column of this table has AllowDBNull False.
        ''' </summary>
        Public Sub SetFecha_InicialNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.Fecha_InicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FinalNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.Fecha_FinalColumn)
        End Function

        Public Sub SetFecha_FinalNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.Fecha_FinalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsReferenciaNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.ReferenciaColumn)
        End Function

        Public Sub SetReferenciaNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.ReferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo1Null() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.Articulo1Column)
        End Function

        Public Sub SetArticulo1Null()
            Me(Me.tablePlantillasRecurrentes_Lineas.Articulo1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo2Null() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.Articulo2Column)
        End Function

        Public Sub SetArticulo2Null()
            Me(Me.tablePlantillasRecurrentes_Lineas.Articulo2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticulo3Null() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.Articulo3Column)
        End Function

        Public Sub SetArticulo3Null()
            Me(Me.tablePlantillasRecurrentes_Lineas.Articulo3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoFacturacionNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.TipoFacturacionColumn)
        End Function

        Public Sub SetTipoFacturacionNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.TipoFacturacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.DtoColumn)
        End Function

        Public Sub SetDtoNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.TotalColumn)
        End Function

        ''' <summary>
        ''' Clearing Total does not touch Precio or Dto, since the three are stored separately.
        ''' </summary>
        Public Sub SetTotalNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaUltimaFacturacionNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.FechaUltimaFacturacionColumn)
        End Function

        Public Sub SetFechaUltimaFacturacionNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.FechaUltimaFacturacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaVtoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.FechaVtoColumn)
        End Function

        Public Sub SetFechaVtoNull()
            Me(Me.tablePlantillasRecurrentes_Lineas.FechaVtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion1Null() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.Descripcion1Column)
        End Function

        Public Sub SetDescripcion1Null()
            Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion2Null() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.Descripcion2Column)
        End Function

        Public Sub SetDescripcion2Null()
            Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion3Null() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Lineas.Descripcion3Column)
        End Function

        Public Sub SetDescripcion3Null()
            Me(Me.tablePlantillasRecurrentes_Lineas.Descripcion3Column) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Event data for the typed line events. Row and Action are fixed at construction and only
    ''' exposed for reading.
    ''' </summary>
    Public Class PlantillasRecurrentes_LineasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PlantillasRecurrentes_LineasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The row is held by reference, so handlers see and can change the live row, not a copy.
        ''' </summary>
        Public Sub New(ByVal row As PlantillasRecurrentes_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As PlantillasRecurrentes_LineasRow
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
    ''' Handler signature for the typed header events. It mirrors the line delegate but carries a
    ''' header row.
    ''' </summary>
    Public Delegate Sub PlantillasRecurrentes_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillasRecurrentes_CabeceraRowChangeEvent)

    Partial Public Class PlantillasRecurrentes_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillasRecurrentes_CabeceraRow)
        ''' <summary>
        ''' Set by InitClass and re-read by InitVars. The header has three columns: the key, the
        ''' client code and the notes.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnCodigoCliente As Global.System.Data.DataColumn
        Private columnObservaciones As Global.System.Data.DataColumn

        ''' <summary>
        ''' The TableName must stay "PlantillasRecurrentes_Cabecera" to match the lookup in the
        ''' DataSet's InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillasRecurrentes_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as the lines table. It needs table.DataSet to be non-Nothing and adds
        ''' no columns or constraint.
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
        ''' Key of the header and parent column of the relation. The unique constraint and
        ''' AllowDBNull False from InitClass apply to it.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property CodigoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoCliente
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        ''' <summary>
        ''' Includes header rows marked Deleted until AcceptChanges, just like the lines Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Positional access. Use Rows.Find with a Codigo value to look a header up by key instead.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillasRecurrentes_CabeceraRow
            Get
                Return CType(Me.Rows(index),PlantillasRecurrentes_CabeceraRow)
            End Get
        End Property

        Public Event PlantillasRecurrentes_CabeceraRowChanging As PlantillasRecurrentes_CabeceraRowChangeEventHandler

        Public Event PlantillasRecurrentes_CabeceraRowChanged As PlantillasRecurrentes_CabeceraRowChangeEventHandler

        Public Event PlantillasRecurrentes_CabeceraRowDeleting As PlantillasRecurrentes_CabeceraRowChangeEventHandler

        Public Event PlantillasRecurrentes_CabeceraRowDeleted As PlantillasRecurrentes_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Adding a row whose Codigo already exists in the table throws ConstraintException, and a
        ''' row with DBNull Codigo throws NoNullAllowedException. In both cases the row is not
        ''' added.
        ''' </summary>
        Public Overloads Sub AddPlantillasRecurrentes_CabeceraRow(ByVal row As PlantillasRecurrentes_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go in column order: Codigo, CodigoCliente, Observaciones. For example, adding
        ''' Codigo 7 twice makes the second call throw ConstraintException, leaving only the first
        ''' row.
        ''' </summary>
        Public Overloads Function AddPlantillasRecurrentes_CabeceraRow(ByVal Codigo As Decimal, ByVal CodigoCliente As Decimal, ByVal Observaciones As String) As PlantillasRecurrentes_CabeceraRow
            Dim rowPlantillasRecurrentes_CabeceraRow As PlantillasRecurrentes_CabeceraRow = CType(Me.NewRow,PlantillasRecurrentes_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, CodigoCliente, Observaciones}
            rowPlantillasRecurrentes_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantillasRecurrentes_CabeceraRow)
            Return rowPlantillasRecurrentes_CabeceraRow
        End Function

        ''' <summary>
        ''' The base Clone also copies the unique constraint, so the clone keeps Codigo as its key.
        ''' InitVars then rebinds the three column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillasRecurrentes_CabeceraDataTable = CType(MyBase.Clone,PlantillasRecurrentes_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base class a typed blank table, so copies keep the typed members.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillasRecurrentes_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Looks up the three columns by name. A missing one leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodigoCliente = MyBase.Columns("CodigoCliente")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub

        ''' <summary>
        ''' Creates the three columns, then the key. The unique constraint must be added after the
        ''' Codigo column is in Columns, because the constraint refers to it.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodigoCliente = New Global.System.Data.DataColumn("CodigoCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigoCliente)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            ' Passing True for isPrimaryKey also makes Codigo the table's PrimaryKey, which lets
            ' Rows.Find take a Decimal code. For example, Rows.Find(12D) returns the header with
            ' Codigo 12, or Nothing if there is none.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' From here on the table rejects DBNull in Codigo, so every header held in the table
            ' has a key the lines can refer to.
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached row whose three columns start as DBNull. Codigo must be set before
        ''' the row is added.
        ''' </summary>
        Public Function NewPlantillasRecurrentes_CabeceraRow() As PlantillasRecurrentes_CabeceraRow
            Return CType(Me.NewRow,PlantillasRecurrentes_CabeceraRow)
        End Function

        ''' <summary>
        ''' The only place header rows are built, which keeps the typed casts elsewhere valid.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillasRecurrentes_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillasRecurrentes_CabeceraRow)
        End Function

        ''' <summary>
        ''' Untyped RowChanged handlers run first, then the typed event with the same row and
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillasRecurrentes_CabeceraRowChanged(Me, New PlantillasRecurrentes_CabeceraRowChangeEvent(CType(e.Row,PlantillasRecurrentes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' An exception from a handler stops the change. For example, a handler throwing on a
        ''' Codigo change leaves the old key in place.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillasRecurrentes_CabeceraRowChanging(Me, New PlantillasRecurrentes_CabeceraRowChangeEvent(CType(e.Row,PlantillasRecurrentes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' The header is already Deleted here. Its lines remain, since the relation cascades
        ''' nothing.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillasRecurrentes_CabeceraRowDeleted(Me, New PlantillasRecurrentes_CabeceraRowChangeEvent(CType(e.Row,PlantillasRecurrentes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion, so the header's Codigo can still be read to find its lines.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillasRecurrentes_CabeceraRowDeleting(Me, New PlantillasRecurrentes_CabeceraRowChangeEvent(CType(e.Row,PlantillasRecurrentes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the header at once. Lines with the same Codigo stay in their table untouched.
        ''' </summary>
        Public Sub RemovePlantillasRecurrentes_CabeceraRow(ByVal row As PlantillasRecurrentes_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlantillasRecurrentes_CabeceraRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cast once when the row is built.
        ''' </summary>
        Private tablePlantillasRecurrentes_Cabecera As PlantillasRecurrentes_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillasRecurrentes_Cabecera = CType(Me.Table,PlantillasRecurrentes_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' For a row held in the table this cannot be DBNull, because of AllowDBNull False. The
        ''' getter can still throw on a row from NewPlantillasRecurrentes_CabeceraRow before Codigo
        ''' is assigned.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'PlantillasRecurrentes_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                ' On a row held in the table, assigning a Codigo another header already uses
                ' throws ConstraintException. A successful change leaves lines holding the old
                ' value, which no longer match this header.
                Me(Me.tablePlantillasRecurrentes_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Cabecera.CodigoColumn)
        End Function

        ''' <summary>
        ''' On a row held in the table, writing DBNull is rejected with NoNullAllowedException,
        ''' raised at EndEdit if inside an edit. It succeeds only on a detached row.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tablePlantillasRecurrentes_Cabecera.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' No constraint applies, so several headers may share one client code and the column may
        ''' be DBNull.
        ''' </summary>
        Public Property CodigoCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Cabecera.CodigoClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoCliente' in table 'PlantillasRecurrentes_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Cabecera.CodigoClienteColumn) = value
            End Set
        End Property

        Public Function IsCodigoClienteNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Cabecera.CodigoClienteColumn)
        End Function

        Public Sub SetCodigoClienteNull()
            Me(Me.tablePlantillasRecurrentes_Cabecera.CodigoClienteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Free text that may be DBNull. The getter throws only for DBNull, not for an empty
        ''' string.
        ''' </summary>
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillasRecurrentes_Cabecera.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'PlantillasRecurrentes_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillasRecurrentes_Cabecera.ObservacionesColumn) = value
            End Set
        End Property

        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tablePlantillasRecurrentes_Cabecera.ObservacionesColumn)
        End Function

        Public Sub SetObservacionesNull()
            Me(Me.tablePlantillasRecurrentes_Cabecera.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed header events. It holds the live header row and the base event's
    ''' action, both read-only.
    ''' </summary>
    Public Class PlantillasRecurrentes_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PlantillasRecurrentes_CabeceraRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlantillasRecurrentes_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlantillasRecurrentes_CabeceraRow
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
