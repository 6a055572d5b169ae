Option Strict Off
Option Explicit On

' Typed DataSet DsPlanning: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPlanning

    Private tablePlanning_Servicios_Empleados As Planning_Servicios_EmpleadosDataTable

    Private tablePlanning_Cita As Planning_CitaDataTable

    Private tablePlanning As PlanningDataTable

    Private tablePlanning_Cita_Anulacion As Planning_Cita_AnulacionDataTable

    Private tablePlanning_Cita_Articulo As Planning_Cita_ArticuloDataTable

    Private tablePlanning_Servicios_Empleados_CalendarioBloqueos As Planning_Servicios_Empleados_CalendarioBloqueosDataTable
    Private tablePlanning_Horario As Planning_HorarioDataTable
    Private tablePlanningCitas As PlanningCitasDataTable

    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts at IncludeSchema, so a
    ''' freshly built instance writes its schema together with its data until a caller sets another
    ''' mode.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the whole typed schema. InitClass creates the eight tables and four relations between
    ''' BeginInit and EndInit. Then, still inside that bracket, one handler is hooked to both the
    ''' table and the relation collections, so that later removals refresh the cached table fields.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Opens the ISupportInitialize bracket that EndInit closes; InitClass builds the schema
        ' between the two calls.
        Me.BeginInit
        Me.InitClass
        ' One delegate serves both collections. SchemaChanged acts only on a Remove action, so
        ' tables or relations added here or later leave the cached fields as they are.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Typed access to Planning_Servicios_Empleados. It returns the cached field rather than
    ''' looking the table up, so it reflects the last InitClass or InitVars run. Browsable false
    ''' hides it from property grids, and Content tells the designer to serialize the table's
    ''' contents rather than a reference to it.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Planning_Servicios_Empleados() As Planning_Servicios_EmpleadosDataTable
        Get
            Return Me.tablePlanning_Servicios_Empleados
        End Get
    End Property

    ''' <summary>
    ''' Typed access to Planning_Cita, read from the cached field. It is Nothing once that table has
    ''' been removed from Tables and SchemaChanged has re-read the fields.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Planning_Cita() As Planning_CitaDataTable
        Get
            Return Me.tablePlanning_Cita
        End Get
    End Property

    ''' <summary>
    ''' Typed access to Planning. Its rows are the parents, through Codigo, of both Planning_Horario
    ''' rows and Planning_Servicios_Empleados rows.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Planning() As PlanningDataTable
        Get
            Return Me.tablePlanning
        End Get
    End Property

    ''' <summary>
    ''' Typed access to Planning_Cita_Anulacion, read from the cached field that InitVars keeps in
    ''' step with Tables.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Planning_Cita_Anulacion() As Planning_Cita_AnulacionDataTable
        Get
            Return Me.tablePlanning_Cita_Anulacion
        End Get
    End Property

    ''' <summary>
    ''' Typed access to Planning_Cita_Articulo, whose rows are the children of PlanningCitas rows in
    ''' the four-column relation built by InitClass.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Planning_Cita_Articulo() As Planning_Cita_ArticuloDataTable
        Get
            Return Me.tablePlanning_Cita_Articulo
        End Get
    End Property

    ''' <summary>
    ''' Typed access to the calendar block table, whose rows hang under Planning_Servicios_Empleados
    ''' rows through the Codigo and Linea pair.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Planning_Servicios_Empleados_CalendarioBloqueos() As Planning_Servicios_Empleados_CalendarioBloqueosDataTable
        Get
            Return Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos
        End Get
    End Property

    ''' <summary>
    ''' Typed access to Planning_Horario, keyed by Codigo and Linea and linked to Planning by Codigo
    ''' alone.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Planning_Horario() As Planning_HorarioDataTable
        Get
            Return Me.tablePlanning_Horario
        End Get
    End Property

    ''' <summary>
    ''' The appointments of a query with their client, times, service and planning described.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlanningCitas() As PlanningCitasDataTable
        Get
            ' Returns the cached field. Once this table has been removed from Tables, a caller
            ' gets Nothing here rather than an exception.
            Return Me.tablePlanningCitas
        End Get
    End Property

    ''' <summary>
    ''' Overrides the base property with a plain field. The mode stored here is the one Clone copies
    ''' to the new instance, and InitClass writes IncludeSchema into it again.
    ''' </summary>
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            ' No validation is done; whatever enum value the caller passes is stored unchanged.
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Shadows the base Tables with a property that returns the very same collection, so it adds no
    ''' typed view; typed access goes through the table properties above.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Shadows the base Relations and returns the same collection. It holds the four relations
    ''' InitClass adds, unless callers add or remove relations later.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this when it has to rebuild the typed schema itself, as when it
    ''' deserializes data that was saved without its schema. It repeats the constructor's InitClass
    ''' inside its own init bracket, but it does not hook SchemaChanged to the collections.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Clones the schema without the data. The base creates a new DsPlanning and copies the schema
    ''' into it, so the clone's cached table and column fields must be re-read by name before its
    ''' typed properties point at the right objects. The serialization mode is copied by hand
    ''' because it lives in a private field.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsPlanning = CType(MyBase.Clone,DsPlanning)
        ' InitVars with no argument passes True, so each table's own column fields are re-read
        ' along with the table fields.
        cln.InitVars
        ' Carries the mode over; without this line the clone keeps the IncludeSchema its own
        ' construction set.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True), which refreshes both the table fields and each table's column
    ''' fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Re-points each cached table field at whatever the base Tables collection holds under that
    ''' table's name. A missing table gives Nothing for its field and skips the inner refresh. A
    ''' table of that name that is not the typed class makes CType throw InvalidCastException. With
    ''' initTable False only the table fields change, and the column fields inside each table keep
    ''' their old references.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by name, so a table whose TableName has been changed is no longer found
        ' and its field becomes Nothing.
        Me.tablePlanning_Servicios_Empleados = CType(MyBase.Tables("Planning_Servicios_Empleados"),Planning_Servicios_EmpleadosDataTable)
        ' The same guard repeats for each table below: column fields are refreshed only when the
        ' caller asks for it and the table exists.
        If (initTable = true) Then
            If (Not (Me.tablePlanning_Servicios_Empleados) Is Nothing) Then
                Me.tablePlanning_Servicios_Empleados.InitVars
            End If
        End If
        Me.tablePlanning_Cita = CType(MyBase.Tables("Planning_Cita"),Planning_CitaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanning_Cita) Is Nothing) Then
                Me.tablePlanning_Cita.InitVars
            End If
        End If
        Me.tablePlanning = CType(MyBase.Tables("Planning"),PlanningDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanning) Is Nothing) Then
                Me.tablePlanning.InitVars
            End If
        End If
        Me.tablePlanning_Cita_Anulacion = CType(MyBase.Tables("Planning_Cita_Anulacion"),Planning_Cita_AnulacionDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanning_Cita_Anulacion) Is Nothing) Then
                Me.tablePlanning_Cita_Anulacion.InitVars
            End If
        End If
        Me.tablePlanning_Cita_Articulo = CType(MyBase.Tables("Planning_Cita_Articulo"),Planning_Cita_ArticuloDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanning_Cita_Articulo) Is Nothing) Then
                Me.tablePlanning_Cita_Articulo.InitVars
            End If
        End If
        Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos = CType(MyBase.Tables("Planning_Servicios_Empleados_CalendarioBloqueos"),Planning_Servicios_Empleados_CalendarioBloqueosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos) Is Nothing) Then
                Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.InitVars
            End If
        End If
        Me.tablePlanning_Horario = CType(MyBase.Tables("Planning_Horario"),Planning_HorarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanning_Horario) Is Nothing) Then
                Me.tablePlanning_Horario.InitVars
            End If
        End If
        ' Each step reads only its own table, so the order of the eight lookups has no effect on
        ' the result.
        Me.tablePlanningCitas = CType(MyBase.Tables("PlanningCitas"),PlanningCitasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlanningCitas) Is Nothing) Then
                Me.tablePlanningCitas.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Creates the schema from nothing. It sets the DataSet name and XML settings, adds the eight
    ''' typed tables, and then adds the four relations. The tables must already be in the collection
    ''' when the relations are added, because a relation added to Relations has to join columns of
    ''' tables that belong to this DataSet.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsPlanning"
        Me.Prefix = ""
        ' The XML namespace used when the DataSet is written or read as XML; the empty Prefix
        ' gives its elements no prefix.
        Me.Namespace = "http://tempuri.org/DsPlanning.xsd"
        ' With constraints enforced, each table's primary key is checked as rows are added or
        ' changed. The relations below add no foreign-key checks, so these keys are the only
        ' constraints declared here.
        Me.EnforceConstraints = true
        ' Writes the same mode the field initializer already holds, so a rebuild through
        ' InitializeDerivedDataSet also resets it.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each typed table's constructor builds its own columns and key before the table is added
        ' to the collection.
        Me.tablePlanning_Servicios_Empleados = New Planning_Servicios_EmpleadosDataTable()
        MyBase.Tables.Add(Me.tablePlanning_Servicios_Empleados)
        Me.tablePlanning_Cita = New Planning_CitaDataTable()
        MyBase.Tables.Add(Me.tablePlanning_Cita)
        Me.tablePlanning = New PlanningDataTable()
        MyBase.Tables.Add(Me.tablePlanning)
        Me.tablePlanning_Cita_Anulacion = New Planning_Cita_AnulacionDataTable()
        MyBase.Tables.Add(Me.tablePlanning_Cita_Anulacion)
        Me.tablePlanning_Cita_Articulo = New Planning_Cita_ArticuloDataTable()
        MyBase.Tables.Add(Me.tablePlanning_Cita_Articulo)
        Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos = New Planning_Servicios_Empleados_CalendarioBloqueosDataTable()
        MyBase.Tables.Add(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos)
        Me.tablePlanning_Horario = New Planning_HorarioDataTable()
        MyBase.Tables.Add(Me.tablePlanning_Horario)
        Me.tablePlanningCitas = New PlanningCitasDataTable()
        MyBase.Tables.Add(Me.tablePlanningCitas)
        ' Links a PlanningCitas row to its article lines. Parent and child columns pair by
        ' position: CodPlanning with CodPlanning, HoraInicialLinea with LinHorario,
        ' ServicioEmpleadoLinea with LinServicioEmpleado, and Fecha with Fecha, so each pair must
        ' keep the same data type. For a parent with CodPlanning 1, HoraInicialLinea 9,
        ' ServicioEmpleadoLinea 4 and date d, GetChildRows returns the article rows holding those
        ' four values, one per Linea. The final False creates no constraint, so article rows with
        ' no matching parent are accepted.
        MyBase.Relations.Add(New Global.System.Data.DataRelation("PlanningCitas_Planning_Cita_Articulo", New Global.System.Data.DataColumn() {Me.tablePlanningCitas.CodPlanningColumn, Me.tablePlanningCitas.HoraInicialLineaColumn, Me.tablePlanningCitas.ServicioEmpleadoLineaColumn, Me.tablePlanningCitas.FechaColumn}, New Global.System.Data.DataColumn() {Me.tablePlanning_Cita_Articulo.CodPlanningColumn, Me.tablePlanning_Cita_Articulo.LinHorarioColumn, Me.tablePlanning_Cita_Articulo.LinServicioEmpleadoColumn, Me.tablePlanning_Cita_Articulo.FechaColumn}, false))
        ' Links Planning.Codigo to Planning_Horario.Codigo. No constraint is created, so schedule
        ' rows whose Codigo matches no Planning row stay valid, and deleting a Planning row does
        ' not cascade to them.
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_Planning_Horario_Planning", New Global.System.Data.DataColumn() {Me.tablePlanning.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePlanning_Horario.CodigoColumn}, false))
        ' Links Planning.Codigo to Planning_Servicios_Empleados.Codigo under the same
        ' no-constraint rule, so the relation serves only navigation such as GetChildRows and
        ' GetParentRow.
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_Planning_Servicios_Empleados_Planning", New Global.System.Data.DataColumn() {Me.tablePlanning.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePlanning_Servicios_Empleados.CodigoColumn}, false))
        ' A two-column link. A Planning_Servicios_Empleados row with Codigo 2 and Linea 5 owns the
        ' block rows with Codigo 2 and Linea 5, whatever their SubLinea. As with the other
        ' relations, no foreign key is enforced.
        MyBase.Relations.Add(New Global.System.Data.DataRelation("FK_Planning_Servicios_Empleados_CalendarioBloqueos_Planning_Servicios_Empleados", New Global.System.Data.DataColumn() {Me.tablePlanning_Servicios_Empleados.CodigoColumn, Me.tablePlanning_Servicios_Empleados.LineaColumn}, New Global.System.Data.DataColumn() {Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.CodigoColumn, Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.LineaColumn}, false))
    End Sub

    ''' <summary>
    ''' Keeps the cached fields in step with the collections. When a table or relation is removed,
    ''' InitVars re-reads each table by name and leaves Nothing for a table that is gone.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Add and Refresh actions are ignored; only a Remove triggers the re-read.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Handler signature for the typed row events of Planning_Servicios_EmpleadosDataTable. The
    ''' argument carries the typed row and the DataRowAction.
    ''' </summary>
    Public Delegate Sub Planning_Servicios_EmpleadosRowChangeEventHandler(ByVal sender As Object, ByVal e As Planning_Servicios_EmpleadosRowChangeEvent)

    ''' <summary>
    ''' Handler signature used by the typed row events of Planning_CitaDataTable.
    ''' </summary>
    Public Delegate Sub Planning_CitaRowChangeEventHandler(ByVal sender As Object, ByVal e As Planning_CitaRowChangeEvent)

    ''' <summary>
    ''' Handler signature for PlanningDataTable's events, receiving a PlanningRowChangeEvent.
    ''' </summary>
    Public Delegate Sub PlanningRowChangeEventHandler(ByVal sender As Object, ByVal e As PlanningRowChangeEvent)

    ''' <summary>
    ''' Handler signature for Planning_Cita_AnulacionDataTable's typed events.
    ''' </summary>
    Public Delegate Sub Planning_Cita_AnulacionRowChangeEventHandler(ByVal sender As Object, ByVal e As Planning_Cita_AnulacionRowChangeEvent)

    ''' <summary>
    ''' Handler signature for Planning_Cita_ArticuloDataTable's typed events.
    ''' </summary>
    Public Delegate Sub Planning_Cita_ArticuloRowChangeEventHandler(ByVal sender As Object, ByVal e As Planning_Cita_ArticuloRowChangeEvent)

    ''' <summary>
    ''' Handler signature for the calendar block table's typed events.
    ''' </summary>
    Public Delegate Sub Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEventHandler(ByVal sender As Object, ByVal e As Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEvent)

    ''' <summary>
    ''' Handler signature for PlanningCitasDataTable's typed events.
    ''' </summary>
    Public Delegate Sub PlanningCitasRowChangeEventHandler(ByVal sender As Object, ByVal e As PlanningCitasRowChangeEvent)

    Partial Public Class Planning_Servicios_EmpleadosDataTable

        ''' <summary>
        ''' Builds a standalone typed table. It names itself and then builds its schema inside an
        ''' init bracket, so it can be used alone or be added to a DataSet, as DsPlanning's
        ''' InitClass does.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Planning_Servicios_Empleados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Builds an empty typed table shaped after another table's settings. It always takes the
        ''' name, prefix and minimum capacity. It takes case sensitivity, locale and namespace only
        ''' where the source overrides its DataSet's setting, so values that are merely inherited
        ''' stay inherited. The source must belong to a DataSet, since its DataSet properties are
        ''' read. No columns are created here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two culture objects with the same
            ' name count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whether or not they differ from the DataSet's.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The Codigo column. Together with Linea it is the parent key of the calendar block
        ''' relation, and on its own it is the child key under Planning.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' The Linea column, the second half of the parent key that the calendar block relation
        ''' matches on.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' The Codigo_Servicio_Empleado column, returned from its cached field.
        ''' </summary>
        Public ReadOnly Property Codigo_Servicio_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Servicio_Empleado
            End Get
        End Property

        ''' <summary>
        ''' The Descripcion column, which the row's Descripcion property reads and writes.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' The first of twenty Bloqueo columns numbered 1 to 20. Each one is returned from its own
        ''' cached field in the same way.
        ''' </summary>
        Public ReadOnly Property Bloqueo_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_1
            End Get
        End Property

        Public ReadOnly Property Bloqueo_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_2
            End Get
        End Property

        Public ReadOnly Property Bloqueo_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_3
            End Get
        End Property

        Public ReadOnly Property Bloqueo_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_4
            End Get
        End Property

        Public ReadOnly Property Bloqueo_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_5
            End Get
        End Property

        Public ReadOnly Property Bloqueo_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_6
            End Get
        End Property

        Public ReadOnly Property Bloqueo_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_7
            End Get
        End Property

        Public ReadOnly Property Bloqueo_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_8
            End Get
        End Property

        Public ReadOnly Property Bloqueo_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_9
            End Get
        End Property

        Public ReadOnly Property Bloqueo_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_10
            End Get
        End Property

        Public ReadOnly Property Bloqueo_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_11
            End Get
        End Property

        Public ReadOnly Property Bloqueo_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_12
            End Get
        End Property

        Public ReadOnly Property Bloqueo_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_13
            End Get
        End Property

        Public ReadOnly Property Bloqueo_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_14
            End Get
        End Property

        Public ReadOnly Property Bloqueo_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_15
            End Get
        End Property

        Public ReadOnly Property Bloqueo_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_16
            End Get
        End Property

        Public ReadOnly Property Bloqueo_17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_17
            End Get
        End Property

        Public ReadOnly Property Bloqueo_18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_18
            End Get
        End Property

        Public ReadOnly Property Bloqueo_19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_19
            End Get
        End Property

        Public ReadOnly Property Bloqueo_20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloqueo_20
            End Get
        End Property

        ''' <summary>
        ''' Row count, hidden from property grids; it is the same value as Rows.Count.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer. Rows(index) throws IndexOutOfRangeException for an index outside 0 to
        ''' Count minus 1, and the cast relies on the row having been built by this table.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Planning_Servicios_EmpleadosRow
            Get
                Return CType(Me.Rows(index),Planning_Servicios_EmpleadosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events. Subscribers receive the typed row without
        ''' casting it.
        ''' </summary>
        Public Event Planning_Servicios_EmpleadosRowChanging As Planning_Servicios_EmpleadosRowChangeEventHandler

        Public Event Planning_Servicios_EmpleadosRowChanged As Planning_Servicios_EmpleadosRowChangeEventHandler

        Public Event Planning_Servicios_EmpleadosRowDeleting As Planning_Servicios_EmpleadosRowChangeEventHandler

        Public Event Planning_Servicios_EmpleadosRowDeleted As Planning_Servicios_EmpleadosRowChangeEventHandler
    End Class

    Partial Public Class Planning_Servicios_EmpleadosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, typed and cached once in the constructor, so each property can index
        ''' by its column fields without recasting Me.Table.
        ''' </summary>
        Private tablePlanning_Servicios_Empleados As Planning_Servicios_EmpleadosDataTable

        ''' <summary>
        ''' Rows are built through a DataRowBuilder that the table supplies from NewRow. The builder
        ''' ties the row to its table, so Me.Table is already set when the cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanning_Servicios_Empleados = CType(Me.Table,Planning_Servicios_EmpleadosDataTable)
        End Sub

        ''' <summary>
        ''' Codigo as Decimal. A DBNull value fails the cast with InvalidCastException, which the
        ''' getter rethrows as StrongTypingException with the original as inner exception. The
        ''' setter stores the value through the row indexer, which raises the table's change events
        ''' when the row belongs to it.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Planning_Servicios_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea as Decimal. Changing it changes which calendar block rows the relation returns as
        ''' this row's children, since they match on Codigo and Linea.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Planning_Servicios_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion as String. A DBNull value throws StrongTypingException rather than returning
        ''' Nothing, so read it only when it is known to be set.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Planning_Servicios_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados.DescripcionColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the typed events: the row and the action, both fixed at construction.
    ''' </summary>
    Public Class Planning_Servicios_EmpleadosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Planning_Servicios_EmpleadosRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both values; the table builds one of these for each typed event it raises.
        ''' </summary>
        Public Sub New(ByVal row As Planning_Servicios_EmpleadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        ''' <summary>
        ''' The row the change applies to. During a deletion event it is the row being deleted or
        ''' already deleted.
        ''' </summary>
        Public ReadOnly Property Row() As Planning_Servicios_EmpleadosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        ''' <summary>
        ''' The DataRowAction the base event reported, such as Add, Change or Delete.
        ''' </summary>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Partial Public Class Planning_CitaDataTable

        ''' <summary>
        ''' Typed events raised after the matching base row events; the overrides below show the
        ''' order.
        ''' </summary>
        Public Event Planning_CitaRowChanged As Planning_CitaRowChangeEventHandler

        Public Event Planning_CitaRowDeleting As Planning_CitaRowChangeEventHandler

        Public Event Planning_CitaRowDeleted As Planning_CitaRowChangeEventHandler

        ''' <summary>
        ''' Adds a row already built by NewPlanning_CitaRow. Rows.Add checks the primary key, so a
        ''' second row with the same CodPlanning, Fecha, LinHorario and LinServicioEmpleado raises
        ''' ConstraintException while constraints are enforced. A row that belongs to another table
        ''' is refused.
        ''' </summary>
        Public Overloads Sub AddPlanning_CitaRow(ByVal row As Planning_CitaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds, fills and adds a row in one call. The arguments map by position onto ItemArray,
        ''' so their order must follow the column order InitClass creates, not the key order of the
        ''' Find method.
        ''' </summary>
        Public Overloads Function AddPlanning_CitaRow(ByVal CodPlanning As Decimal, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Fecha As Date, ByVal CodEmpleado As Decimal, ByVal CodCliente As Decimal, ByVal NombreCliente As String, ByVal LinHorarioFin As Decimal, ByVal Bloqueado As Boolean, ByVal LinServicioEmpleadoFin As Decimal, ByVal Descripcion As String, ByVal Traspasada_A_Comanda As Boolean, ByVal Es_Bloqueo_Empleado As Boolean) As Planning_CitaRow
            ' NewRow goes through NewRowFromBuilder, which returns a Planning_CitaRow, so this
            ' cast succeeds.
            Dim rowPlanning_CitaRow As Planning_CitaRow = CType(Me.NewRow,Planning_CitaRow)
            Dim columnValuesArray() As Object = New Object() {CodPlanning, LinHorario, LinServicioEmpleado, Fecha, CodEmpleado, CodCliente, NombreCliente, LinHorarioFin, Bloqueado, LinServicioEmpleadoFin, Descripcion, Traspasada_A_Comanda, Es_Bloqueo_Empleado}
            ' The values are stored on the detached row; the key check happens when Rows.Add
            ' attaches it.
            rowPlanning_CitaRow.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with action Add, and through the overrides
            ' below, the typed events.
            Me.Rows.Add(rowPlanning_CitaRow)
            Return rowPlanning_CitaRow
        End Function

        ''' <summary>
        ''' Primary-key lookup. The values go in the key order set in InitClass, which is
        ''' CodPlanning, Fecha, LinHorario, LinServicioEmpleado and differs from the column order.
        ''' For a cita added as (3, 10, 2, d, …), the matching call passes (3, d, 10, 2). It returns
        ''' Nothing when no row matches.
        ''' </summary>
        Public Function FindByCodPlanningFechaLinHorarioLinServicioEmpleado(ByVal CodPlanning As Decimal, ByVal Fecha As Date, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal) As Planning_CitaRow
            Return CType(Me.Rows.Find(New Object() {CodPlanning, Fecha, LinHorario, LinServicioEmpleado}),Planning_CitaRow)
        End Function

        ''' <summary>
        ''' Clones the table's schema. The base builds the copy through CreateInstance and copies
        ''' the columns into it, so InitVars has to re-read the clone's column fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Planning_CitaDataTable = CType(MyBase.Clone,Planning_CitaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create a Planning_CitaDataTable instead of a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Planning_CitaDataTable()
        End Function

        ''' <summary>
        ''' Re-reads each column field by name from the table's own Columns. A name that is missing
        ''' gives Nothing, so a renamed column is lost to the typed properties.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodPlanning = MyBase.Columns("CodPlanning")
            Me.columnLinHorario = MyBase.Columns("LinHorario")
            Me.columnLinServicioEmpleado = MyBase.Columns("LinServicioEmpleado")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCodEmpleado = MyBase.Columns("CodEmpleado")
            Me.columnCodCliente = MyBase.Columns("CodCliente")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnLinHorarioFin = MyBase.Columns("LinHorarioFin")
            Me.columnBloqueado = MyBase.Columns("Bloqueado")
            Me.columnLinServicioEmpleadoFin = MyBase.Columns("LinServicioEmpleadoFin")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTraspasada_A_Comanda = MyBase.Columns("Traspasada_A_Comanda")
            Me.columnEs_Bloqueo_Empleado = MyBase.Columns("Es_Bloqueo_Empleado")
        End Sub

        ''' <summary>
        ''' Creates the thirteen columns in the same order the Add method's parameters follow, then
        ''' the primary key, then the not-null rules for the key columns.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodPlanning = New Global.System.Data.DataColumn("CodPlanning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPlanning)
            Me.columnLinHorario = New Global.System.Data.DataColumn("LinHorario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinHorario)
            Me.columnLinServicioEmpleado = New Global.System.Data.DataColumn("LinServicioEmpleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinServicioEmpleado)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCodEmpleado = New Global.System.Data.DataColumn("CodEmpleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEmpleado)
            Me.columnCodCliente = New Global.System.Data.DataColumn("CodCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliente)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnLinHorarioFin = New Global.System.Data.DataColumn("LinHorarioFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinHorarioFin)
            Me.columnBloqueado = New Global.System.Data.DataColumn("Bloqueado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloqueado)
            Me.columnLinServicioEmpleadoFin = New Global.System.Data.DataColumn("LinServicioEmpleadoFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinServicioEmpleadoFin)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTraspasada_A_Comanda = New Global.System.Data.DataColumn("Traspasada_A_Comanda", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasada_A_Comanda)
            Me.columnEs_Bloqueo_Empleado = New Global.System.Data.DataColumn("Es_Bloqueo_Empleado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Bloqueo_Empleado)
            ' The final True makes this unique constraint the primary key, which Rows.Find uses.
            ' Its column order fixes the argument order of the Find method above.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodPlanning, Me.columnFecha, Me.columnLinHorario, Me.columnLinServicioEmpleado}, true))
            ' Primary-key columns already refuse DBNull; these four lines state that rule
            ' explicitly for the key columns. The other nine columns accept DBNull.
            Me.columnCodPlanning.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnLinHorario.AllowDBNull = false
            Me.columnLinServicioEmpleado.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row holding default values. Fill it and pass it to
        ''' AddPlanning_CitaRow to store it.
        ''' </summary>
        Public Function NewPlanning_CitaRow() As Planning_CitaRow
            Return CType(Me.NewRow,Planning_CitaRow)
        End Function

        ''' <summary>
        ''' The base NewRow calls this, so rows created by this table are Planning_CitaRow
        ''' instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Planning_CitaRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type to use, for example for the typed arrays that Select
        ''' returns.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Planning_CitaRow)
        End Function

        ''' <summary>
        ''' The base call comes first, so handlers of the generic RowChanged event run before those
        ''' of the typed event. The row is cast back to the typed class for the argument.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Planning_CitaRowChanged(Me, New Planning_CitaRowChangeEvent(CType(e.Row,Planning_CitaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for RowChanging. If a generic handler throws, the exception propagates before
        ''' the typed event is raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Planning_CitaRowChanging(Me, New Planning_CitaRowChangeEvent(CType(e.Row,Planning_CitaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after a row is deleted. Reading its values through the typed properties then
        ''' fails, because a deleted row has no current version.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Planning_CitaRowDeleted(Me, New Planning_CitaRowChangeEvent(CType(e.Row,Planning_CitaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion takes effect, while the row's current values can still be
        ''' read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Planning_CitaRowDeleting(Me, New Planning_CitaRowChangeEvent(CType(e.Row,Planning_CitaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright rather than marking it Deleted, so no
        ''' pending deletion remains for it afterwards.
        ''' </summary>
        Public Sub RemovePlanning_CitaRow(ByVal row As Planning_CitaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Planning_CitaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table, cached from Me.Table in the constructor.
        ''' </summary>
        Private tablePlanning_Cita As Planning_CitaDataTable

        ''' <summary>
        ''' Constructor called from the table's NewRowFromBuilder with the builder the base
        ''' supplies.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanning_Cita = CType(Me.Table,Planning_CitaDataTable)
        End Sub

        ''' <summary>
        ''' CodPlanning, the first key column. A row held by the table cannot store DBNull here, so
        ''' the getter's DBNull branch is reached on a detached new row whose CodPlanning has not
        ''' been filled yet.
        ''' </summary>
        Public Property CodPlanning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.CodPlanningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPlanning' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.CodPlanningColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinHorario, a key column. Changing it on a row in the table re-checks uniqueness, so
        ''' moving a cita onto a taken combination of CodPlanning, Fecha, LinHorario and
        ''' LinServicioEmpleado raises ConstraintException.
        ''' </summary>
        Public Property LinHorario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.LinHorarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinHorario' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.LinHorarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinServicioEmpleado, the fourth key column, bound by the same uniqueness rule as
        ''' LinHorario.
        ''' </summary>
        Public Property LinServicioEmpleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.LinServicioEmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinServicioEmpleado' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.LinServicioEmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha as Date. The key compares the whole value, time included, so two citas that share
        ''' the other three key values but differ only in time of day do not collide.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodEmpleado lies outside the key and may be DBNull, in which case this getter throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property CodEmpleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.CodEmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEmpleado' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.CodEmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodCliente, a Decimal outside the key that accepts DBNull, just like CodEmpleado.
        ''' </summary>
        Public Property CodCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.CodClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCliente' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.CodClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NombreCliente as String. DBNull makes the getter throw rather than return Nothing.
        ''' </summary>
        Public Property NombreCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.NombreClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreCliente' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.NombreClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinHorarioFin, a Decimal outside the key; the table does not relate it to LinHorario in
        ''' any way.
        ''' </summary>
        Public Property LinHorarioFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.LinHorarioFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinHorarioFin' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.LinHorarioFinColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Bloqueado as Boolean. DBNull makes the getter throw rather than return False.
        ''' </summary>
        Public Property Bloqueado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.BloqueadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloqueado' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.BloqueadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinServicioEmpleadoFin, a Decimal outside the key that accepts DBNull.
        ''' </summary>
        Public Property LinServicioEmpleadoFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.LinServicioEmpleadoFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinServicioEmpleadoFin' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.LinServicioEmpleadoFinColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion as String; check IsDescripcionNull before reading it.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Planning_Cita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha is a key column, so on a row held by the table this returns False. It returns True
        ''' on a row straight from NewPlanning_CitaRow whose Fecha has not been set.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Cita.FechaColumn)
        End Function

        ''' <summary>
        ''' True when Descripcion holds DBNull, the case in which its getter throws.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Cita.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for Planning_CitaDataTable's typed events: the typed row and the action.
    ''' </summary>
    Public Class Planning_CitaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Planning_CitaRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and the action for the read-only properties below.
        ''' </summary>
        Public Sub New(ByVal row As Planning_CitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Planning_CitaRow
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

    Partial Public Class PlanningDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlanningRow)
        ''' <summary>
        ''' Four cached column fields, set by InitClass and re-read by InitVars; the row class
        ''' indexes through them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnHorariosVisibles As Global.System.Data.DataColumn
        Private columnServiciosVisibles As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the Planning table and its four columns. Unlike the tables that have a Find
        ''' method, it gets no unique constraint, so several rows may share one Codigo.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Planning"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies the name, prefix and capacity, plus any locale, case sensitivity or namespace
        ''' that differs from the source's DataSet. The source must be part of a DataSet.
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
        ''' Codigo, the parent column of the two relations to Planning_Horario and
        ''' Planning_Servicios_Empleados.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' The Descripcion column, a String.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' The HorariosVisibles column, a Decimal that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property HorariosVisiblesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHorariosVisibles
            End Get
        End Property

        ''' <summary>
        ''' The ServiciosVisibles column, a Decimal that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property ServiciosVisiblesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServiciosVisibles
            End Get
        End Property

        ''' <summary>
        ''' Row count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer. An index outside the collection throws from Rows(index).
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlanningRow
            Get
                Return CType(Me.Rows(index),PlanningRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the base events by the overrides below.
        ''' </summary>
        Public Event PlanningRowChanging As PlanningRowChangeEventHandler

        Public Event PlanningRowChanged As PlanningRowChangeEventHandler

        Public Event PlanningRowDeleting As PlanningRowChangeEventHandler

        Public Event PlanningRowDeleted As PlanningRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared PlanningRow. With no key declared there is no duplicate check, so the
        ''' only refusal here comes from a row owned by another table.
        ''' </summary>
        Public Overloads Sub AddPlanningRow(ByVal row As PlanningRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Clones the schema, then re-reads the four column fields of the copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlanningDataTable = CType(MyBase.Clone,PlanningDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory that the base Clone and Copy use to produce a PlanningDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlanningDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the four column fields by name; a missing column leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnHorariosVisibles = MyBase.Columns("HorariosVisibles")
            Me.columnServiciosVisibles = MyBase.Columns("ServiciosVisibles")
        End Sub

        ''' <summary>
        ''' Adds the four columns in the order Codigo, Descripcion, HorariosVisibles,
        ''' ServiciosVisibles. None is marked AllowDBNull False, and the row class has IsNull and
        ''' SetNull methods for each of them.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnHorariosVisibles = New Global.System.Data.DataColumn("HorariosVisibles", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHorariosVisibles)
            Me.columnServiciosVisibles = New Global.System.Data.DataColumn("ServiciosVisibles", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServiciosVisibles)
        End Sub

        ''' <summary>
        ''' Returns a new detached PlanningRow for the caller to fill and add.
        ''' </summary>
        Public Function NewPlanningRow() As PlanningRow
            Return CType(Me.NewRow,PlanningRow)
        End Function

        ''' <summary>
        ''' Row factory called by the base, so this table's rows are PlanningRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlanningRow(builder)
        End Function

        ''' <summary>
        ''' Row type used by the base for typed arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlanningRow)
        End Function

        ''' <summary>
        ''' Generic RowChanged handlers run first, then PlanningRowChanged with the typed row.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlanningRowChanged(Me, New PlanningRowChangeEvent(CType(e.Row,PlanningRow), e.Action))
        End Sub

        ''' <summary>
        ''' Generic RowChanging handlers run first; an exception there stops the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlanningRowChanging(Me, New PlanningRowChangeEvent(CType(e.Row,PlanningRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion, when the row's current values can no longer be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlanningRowDeleted(Me, New PlanningRowChangeEvent(CType(e.Row,PlanningRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row is still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlanningRowDeleting(Me, New PlanningRowChangeEvent(CType(e.Row,PlanningRow), e.Action))
        End Sub

        ''' <summary>
        ''' Takes the row out of the collection at once instead of leaving it marked Deleted.
        ''' </summary>
        Public Sub RemovePlanningRow(ByVal row As PlanningRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlanningRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table cached at construction.
        ''' </summary>
        Private tablePlanning As PlanningDataTable

        ''' <summary>
        ''' Constructor called from PlanningDataTable's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanning = CType(Me.Table,PlanningDataTable)
        End Sub
        ''' <summary>
        ''' Codigo as Decimal. The column accepts DBNull, and in that case this getter throws
        ''' StrongTypingException, so guard the read with IsCodigoNull.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Planning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Codigo holds DBNull, the one case in which the Codigo getter throws.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlanning.CodigoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into Codigo, which the column allows because it is not marked AllowDBNull
        ''' False.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tablePlanning.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Descripcion as String. DBNull throws StrongTypingException instead of returning Nothing.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Planning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Descripcion is DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanning.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into Descripcion.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tablePlanning.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' HorariosVisibles as Decimal. DBNull is allowed and makes this getter throw.
        ''' </summary>
        Public Property HorariosVisibles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning.HorariosVisiblesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HorariosVisibles' in table 'Planning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning.HorariosVisiblesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when HorariosVisibles is DBNull.
        ''' </summary>
        Public Function IsHorariosVisiblesNull() As Boolean
            Return Me.IsNull(Me.tablePlanning.HorariosVisiblesColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into HorariosVisibles.
        ''' </summary>
        Public Sub SetHorariosVisiblesNull()
            Me(Me.tablePlanning.HorariosVisiblesColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ServiciosVisibles as Decimal. DBNull is allowed and makes this getter throw.
        ''' </summary>
        Public Property ServiciosVisibles() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning.ServiciosVisiblesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiciosVisibles' in table 'Planning' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning.ServiciosVisiblesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when ServiciosVisibles is DBNull.
        ''' </summary>
        Public Function IsServiciosVisiblesNull() As Boolean
            Return Me.IsNull(Me.tablePlanning.ServiciosVisiblesColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into ServiciosVisibles.
        ''' </summary>
        Public Sub SetServiciosVisiblesNull()
            Me(Me.tablePlanning.ServiciosVisiblesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for PlanningDataTable's typed events.
    ''' </summary>
    Public Class PlanningRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlanningRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlanningRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlanningRow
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

    Partial Public Class Planning_Cita_AnulacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of Planning_Cita_AnulacionRow)

        ''' <summary>
        ''' Sixteen cached column fields follow, one for each column InitClass creates, in the same
        ''' order.
        ''' </summary>
        Private columnCodPlanning As Global.System.Data.DataColumn

        Private columnLinHorario As Global.System.Data.DataColumn

        Private columnLinServicioEmpleado As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinHorarioFin As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodEmpleado As Global.System.Data.DataColumn

        Private columnCodCliente As Global.System.Data.DataColumn

        Private columnNombreCliente As Global.System.Data.DataColumn

        ''' <summary>
        ''' AnulacionFechaYHora, the first column of this table's primary key.
        ''' </summary>
        Private columnAnulacionFechaYHora As Global.System.Data.DataColumn

        Private columnAnulacionCodEmpleado As Global.System.Data.DataColumn

        Private columnAnulacionCodMotivo As Global.System.Data.DataColumn

        Private columnAnulacionDescMotivo As Global.System.Data.DataColumn

        Private columnLinHorarioDescripcion As Global.System.Data.DataColumn

        Private columnLinServicioDescricpion As Global.System.Data.DataColumn

        Private columnAnulacionNombreEmpleado As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the Planning_Cita_Anulacion table and its sixteen columns inside an init bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Planning_Cita_Anulacion"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy-style constructor: it takes the name, prefix and capacity, takes only the settings
        ''' that differ from the source's DataSet, and creates no columns.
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
        ''' CodPlanning, the second column of the primary key after AnulacionFechaYHora.
        ''' </summary>
        Public ReadOnly Property CodPlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPlanning
            End Get
        End Property

        ''' <summary>
        ''' LinHorario. Here it lies outside the key and accepts DBNull, unlike in Planning_Cita.
        ''' </summary>
        Public ReadOnly Property LinHorarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinHorario
            End Get
        End Property

        Public ReadOnly Property LinServicioEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinServicioEmpleado
            End Get
        End Property

        ''' <summary>
        ''' Fecha. In this table it is not a key column and may be DBNull.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property LinHorarioFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinHorarioFin
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property CodEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEmpleado
            End Get
        End Property

        Public ReadOnly Property CodClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliente
            End Get
        End Property

        Public ReadOnly Property NombreClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreCliente
            End Get
        End Property

        ''' <summary>
        ''' AnulacionFechaYHora, a Date. Its full value, time included, takes part in the key.
        ''' </summary>
        Public ReadOnly Property AnulacionFechaYHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulacionFechaYHora
            End Get
        End Property

        Public ReadOnly Property AnulacionCodEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulacionCodEmpleado
            End Get
        End Property

        Public ReadOnly Property AnulacionCodMotivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulacionCodMotivo
            End Get
        End Property

        Public ReadOnly Property AnulacionDescMotivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulacionDescMotivo
            End Get
        End Property

        Public ReadOnly Property LinHorarioDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinHorarioDescripcion
            End Get
        End Property

        ''' <summary>
        ''' LinServicioDescricpion column, spelled as the schema names it. Lookups by name must use
        ''' that exact spelling.
        ''' </summary>
        Public ReadOnly Property LinServicioDescricpionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinServicioDescricpion
            End Get
        End Property

        Public ReadOnly Property AnulacionNombreEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulacionNombreEmpleado
            End Get
        End Property

        ''' <summary>
        ''' Row count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Planning_Cita_AnulacionRow
            Get
                Return CType(Me.Rows(index),Planning_Cita_AnulacionRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the base events.
        ''' </summary>
        Public Event Planning_Cita_AnulacionRowChanging As Planning_Cita_AnulacionRowChangeEventHandler

        Public Event Planning_Cita_AnulacionRowChanged As Planning_Cita_AnulacionRowChangeEventHandler

        Public Event Planning_Cita_AnulacionRowDeleting As Planning_Cita_AnulacionRowChangeEventHandler

        Public Event Planning_Cita_AnulacionRowDeleted As Planning_Cita_AnulacionRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row. A duplicate AnulacionFechaYHora and CodPlanning pair raises
        ''' ConstraintException while constraints are enforced.
        ''' </summary>
        Public Overloads Sub AddPlanning_Cita_AnulacionRow(ByVal row As Planning_Cita_AnulacionRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The sixteen arguments go into ItemArray by position and must follow the column order
        ''' InitClass creates. The result is then added and checked against the key.
        ''' </summary>
        Public Overloads Function AddPlanning_Cita_AnulacionRow(ByVal CodPlanning As Decimal, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Fecha As Date, ByVal LinHorarioFin As Decimal, ByVal Descripcion As String, ByVal CodEmpleado As Decimal, ByVal CodCliente As Decimal, ByVal NombreCliente As String, ByVal AnulacionFechaYHora As Date, ByVal AnulacionCodEmpleado As Decimal, ByVal AnulacionCodMotivo As Decimal, ByVal AnulacionDescMotivo As String, ByVal LinHorarioDescripcion As String, ByVal LinServicioDescricpion As String, ByVal AnulacionNombreEmpleado As String) As Planning_Cita_AnulacionRow
            Dim rowPlanning_Cita_AnulacionRow As Planning_Cita_AnulacionRow = CType(Me.NewRow,Planning_Cita_AnulacionRow)
            Dim columnValuesArray() As Object = New Object() {CodPlanning, LinHorario, LinServicioEmpleado, Fecha, LinHorarioFin, Descripcion, CodEmpleado, CodCliente, NombreCliente, AnulacionFechaYHora, AnulacionCodEmpleado, AnulacionCodMotivo, AnulacionDescMotivo, LinHorarioDescripcion, LinServicioDescricpion, AnulacionNombreEmpleado}
            rowPlanning_Cita_AnulacionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlanning_Cita_AnulacionRow)
            Return rowPlanning_Cita_AnulacionRow
        End Function

        ''' <summary>
        ''' Primary-key lookup, with AnulacionFechaYHora first and CodPlanning second. For a
        ''' cancellation stored for planning 3 at instant t, the call passes (t, 3). Date equality
        ''' is exact, so a t that differs by any fraction of a second finds Nothing.
        ''' </summary>
        Public Function FindByAnulacionFechaYHoraCodPlanning(ByVal AnulacionFechaYHora As Date, ByVal CodPlanning As Decimal) As Planning_Cita_AnulacionRow
            Return CType(Me.Rows.Find(New Object() {AnulacionFechaYHora, CodPlanning}),Planning_Cita_AnulacionRow)
        End Function

        ''' <summary>
        ''' Clones the schema, then re-reads the copy's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Planning_Cita_AnulacionDataTable = CType(MyBase.Clone,Planning_Cita_AnulacionDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory that the base Clone and Copy use.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Planning_Cita_AnulacionDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the sixteen column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodPlanning = MyBase.Columns("CodPlanning")
            Me.columnLinHorario = MyBase.Columns("LinHorario")
            Me.columnLinServicioEmpleado = MyBase.Columns("LinServicioEmpleado")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinHorarioFin = MyBase.Columns("LinHorarioFin")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodEmpleado = MyBase.Columns("CodEmpleado")
            Me.columnCodCliente = MyBase.Columns("CodCliente")
            Me.columnNombreCliente = MyBase.Columns("NombreCliente")
            Me.columnAnulacionFechaYHora = MyBase.Columns("AnulacionFechaYHora")
            Me.columnAnulacionCodEmpleado = MyBase.Columns("AnulacionCodEmpleado")
            Me.columnAnulacionCodMotivo = MyBase.Columns("AnulacionCodMotivo")
            Me.columnAnulacionDescMotivo = MyBase.Columns("AnulacionDescMotivo")
            Me.columnLinHorarioDescripcion = MyBase.Columns("LinHorarioDescripcion")
            Me.columnLinServicioDescricpion = MyBase.Columns("LinServicioDescricpion")
            Me.columnAnulacionNombreEmpleado = MyBase.Columns("AnulacionNombreEmpleado")
        End Sub

        ''' <summary>
        ''' Creates the sixteen columns, then the two-column primary key, then the not-null rules
        ''' for it.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodPlanning = New Global.System.Data.DataColumn("CodPlanning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPlanning)
            Me.columnLinHorario = New Global.System.Data.DataColumn("LinHorario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinHorario)
            Me.columnLinServicioEmpleado = New Global.System.Data.DataColumn("LinServicioEmpleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinServicioEmpleado)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinHorarioFin = New Global.System.Data.DataColumn("LinHorarioFin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinHorarioFin)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodEmpleado = New Global.System.Data.DataColumn("CodEmpleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEmpleado)
            Me.columnCodCliente = New Global.System.Data.DataColumn("CodCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliente)
            Me.columnNombreCliente = New Global.System.Data.DataColumn("NombreCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreCliente)
            Me.columnAnulacionFechaYHora = New Global.System.Data.DataColumn("AnulacionFechaYHora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulacionFechaYHora)
            Me.columnAnulacionCodEmpleado = New Global.System.Data.DataColumn("AnulacionCodEmpleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulacionCodEmpleado)
            Me.columnAnulacionCodMotivo = New Global.System.Data.DataColumn("AnulacionCodMotivo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulacionCodMotivo)
            Me.columnAnulacionDescMotivo = New Global.System.Data.DataColumn("AnulacionDescMotivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulacionDescMotivo)
            Me.columnLinHorarioDescripcion = New Global.System.Data.DataColumn("LinHorarioDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinHorarioDescripcion)
            Me.columnLinServicioDescricpion = New Global.System.Data.DataColumn("LinServicioDescricpion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinServicioDescricpion)
            Me.columnAnulacionNombreEmpleado = New Global.System.Data.DataColumn("AnulacionNombreEmpleado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulacionNombreEmpleado)
            ' The final True makes AnulacionFechaYHora and CodPlanning the primary key that Find
            ' relies on, in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnAnulacionFechaYHora, Me.columnCodPlanning}, true))
            ' Only the two key columns refuse DBNull; the other fourteen accept it.
            Me.columnAnulacionFechaYHora.AllowDBNull = false
            Me.columnCodPlanning.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a new detached typed row.
        ''' </summary>
        Public Function NewPlanning_Cita_AnulacionRow() As Planning_Cita_AnulacionRow
            Return CType(Me.NewRow,Planning_Cita_AnulacionRow)
        End Function

        ''' <summary>
        ''' Row factory, so this table's rows are Planning_Cita_AnulacionRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Planning_Cita_AnulacionRow(builder)
        End Function

        ''' <summary>
        ''' Row type used by the base for typed arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Planning_Cita_AnulacionRow)
        End Function

        ''' <summary>
        ''' Generic RowChanged handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Planning_Cita_AnulacionRowChanged(Me, New Planning_Cita_AnulacionRowChangeEvent(CType(e.Row,Planning_Cita_AnulacionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Generic RowChanging handlers run first; if one throws, the typed event is skipped.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Planning_Cita_AnulacionRowChanging(Me, New Planning_Cita_AnulacionRowChangeEvent(CType(e.Row,Planning_Cita_AnulacionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion; the row's current values are gone by then.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Planning_Cita_AnulacionRowDeleted(Me, New Planning_Cita_AnulacionRowChangeEvent(CType(e.Row,Planning_Cita_AnulacionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Planning_Cita_AnulacionRowDeleting(Me, New Planning_Cita_AnulacionRowChangeEvent(CType(e.Row,Planning_Cita_AnulacionRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemovePlanning_Cita_AnulacionRow(ByVal row As Planning_Cita_AnulacionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Planning_Cita_AnulacionRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table cached at construction.
        ''' </summary>
        Private tablePlanning_Cita_Anulacion As Planning_Cita_AnulacionDataTable

        ''' <summary>
        ''' Constructor called from the table's NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanning_Cita_Anulacion = CType(Me.Table,Planning_Cita_AnulacionDataTable)
        End Sub

        ''' <summary>
        ''' CodPlanning as Decimal. As a key column it holds DBNull only on a detached row that has
        ''' not been filled yet.
        ''' </summary>
        Public Property CodPlanning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.CodPlanningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPlanning' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.CodPlanningColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinHorario as Decimal. Outside this table's key it can be DBNull on a stored row, and
        ''' then the getter throws.
        ''' </summary>
        Public Property LinHorario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.LinHorarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinHorario' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.LinHorarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinServicioEmpleado as Decimal; it accepts DBNull here, so the getter can throw on a
        ''' stored row.
        ''' </summary>
        Public Property LinServicioEmpleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.LinServicioEmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinServicioEmpleado' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.LinServicioEmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha as Date; DBNull is allowed here and makes this getter throw.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinHorarioFin as Decimal, nullable.
        ''' </summary>
        Public Property LinHorarioFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.LinHorarioFinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinHorarioFin' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.LinHorarioFinColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion as String; guard the read with IsDescripcionNull.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodEmpleado as Decimal, nullable.
        ''' </summary>
        Public Property CodEmpleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.CodEmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEmpleado' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.CodEmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodCliente as Decimal, nullable.
        ''' </summary>
        Public Property CodCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.CodClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCliente' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.CodClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' NombreCliente as String; DBNull throws rather than returning Nothing.
        ''' </summary>
        Public Property NombreCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Anulacion.NombreClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreCliente' in table 'Planning_Cita_Anulacion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Anulacion.NombreClienteColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Because Fecha is outside this table's key, this can be True on a row already stored in
        ''' the table.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Cita_Anulacion.FechaColumn)
        End Function

        ''' <summary>
        ''' True when Descripcion is DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Cita_Anulacion.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for Planning_Cita_AnulacionDataTable's typed events.
    ''' </summary>
    Public Class Planning_Cita_AnulacionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Planning_Cita_AnulacionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Planning_Cita_AnulacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Planning_Cita_AnulacionRow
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

    Partial Public Class Planning_Cita_ArticuloDataTable
        Inherits Global.System.Data.TypedTableBase(Of Planning_Cita_ArticuloRow)

        ''' <summary>
        ''' Eight cached column fields, set by InitClass and re-read by InitVars.
        ''' </summary>
        Private columnCodPlanning As Global.System.Data.DataColumn

        Private columnLinHorario As Global.System.Data.DataColumn

        Private columnLinServicioEmpleado As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        ''' <summary>
        ''' Linea, the fifth key column. It lets one cita carry several article lines.
        ''' </summary>
        Private columnLinea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnCodArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the Planning_Cita_Articulo table and its eight columns inside an init bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Planning_Cita_Articulo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy-style constructor that creates no columns. Its source must be in a DataSet.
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
        ''' CodPlanning, the child of PlanningCitas.CodPlanning in the relation.
        ''' </summary>
        Public ReadOnly Property CodPlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPlanning
            End Get
        End Property

        ''' <summary>
        ''' LinHorario, the child of PlanningCitas.HoraInicialLinea in the relation.
        ''' </summary>
        Public ReadOnly Property LinHorarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinHorario
            End Get
        End Property

        ''' <summary>
        ''' LinServicioEmpleado, the child of PlanningCitas.ServicioEmpleadoLinea in the relation.
        ''' </summary>
        Public ReadOnly Property LinServicioEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinServicioEmpleado
            End Get
        End Property

        ''' <summary>
        ''' Fecha, the child of PlanningCitas.Fecha and a key column.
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
        ''' Unidades, a Decimal outside the key that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        ''' <summary>
        ''' CodArticulo, a Decimal outside the key that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Row count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Planning_Cita_ArticuloRow
            Get
                Return CType(Me.Rows(index),Planning_Cita_ArticuloRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the base events.
        ''' </summary>
        Public Event Planning_Cita_ArticuloRowChanging As Planning_Cita_ArticuloRowChangeEventHandler

        Public Event Planning_Cita_ArticuloRowChanged As Planning_Cita_ArticuloRowChangeEventHandler

        Public Event Planning_Cita_ArticuloRowDeleting As Planning_Cita_ArticuloRowChangeEventHandler

        Public Event Planning_Cita_ArticuloRowDeleted As Planning_Cita_ArticuloRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row, checked against the five-column key.
        ''' </summary>
        Public Overloads Sub AddPlanning_Cita_ArticuloRow(ByVal row As Planning_Cita_ArticuloRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills a new row by position and adds it. Calling it twice with the same first five
        ''' values raises ConstraintException, while the same call with Linea 2 instead of 1
        ''' succeeds.
        ''' </summary>
        Public Overloads Function AddPlanning_Cita_ArticuloRow(ByVal CodPlanning As Decimal, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Unidades As Decimal, ByVal CodArticulo As Decimal, ByVal Descripcion As String) As Planning_Cita_ArticuloRow
            Dim rowPlanning_Cita_ArticuloRow As Planning_Cita_ArticuloRow = CType(Me.NewRow,Planning_Cita_ArticuloRow)
            Dim columnValuesArray() As Object = New Object() {CodPlanning, LinHorario, LinServicioEmpleado, Fecha, Linea, Unidades, CodArticulo, Descripcion}
            rowPlanning_Cita_ArticuloRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlanning_Cita_ArticuloRow)
            Return rowPlanning_Cita_ArticuloRow
        End Function

        ''' <summary>
        ''' Primary-key lookup in the key order CodPlanning, Fecha, LinHorario, LinServicioEmpleado,
        ''' Linea, which differs from the column order. A row added as (5, 12, 3, d, 1, …) is found
        ''' with (5, d, 12, 3, 1).
        ''' </summary>
        Public Function FindByCodPlanningFechaLinHorarioLinServicioEmpleadoLinea(ByVal CodPlanning As Decimal, ByVal Fecha As Date, ByVal LinHorario As Decimal, ByVal LinServicioEmpleado As Decimal, ByVal Linea As Decimal) As Planning_Cita_ArticuloRow
            Return CType(Me.Rows.Find(New Object() {CodPlanning, Fecha, LinHorario, LinServicioEmpleado, Linea}),Planning_Cita_ArticuloRow)
        End Function

        ''' <summary>
        ''' Clones the schema and re-reads the copy's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Planning_Cita_ArticuloDataTable = CType(MyBase.Clone,Planning_Cita_ArticuloDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory that the base Clone and Copy use.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Planning_Cita_ArticuloDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the eight column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodPlanning = MyBase.Columns("CodPlanning")
            Me.columnLinHorario = MyBase.Columns("LinHorario")
            Me.columnLinServicioEmpleado = MyBase.Columns("LinServicioEmpleado")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Creates the eight columns, then the five-column primary key and its not-null rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodPlanning = New Global.System.Data.DataColumn("CodPlanning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPlanning)
            Me.columnLinHorario = New Global.System.Data.DataColumn("LinHorario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinHorario)
            Me.columnLinServicioEmpleado = New Global.System.Data.DataColumn("LinServicioEmpleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinServicioEmpleado)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' The final True makes these five columns the primary key, in the order Find expects.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodPlanning, Me.columnFecha, Me.columnLinHorario, Me.columnLinServicioEmpleado, Me.columnLinea}, true))
            Me.columnCodPlanning.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnLinHorario.AllowDBNull = false
            Me.columnLinServicioEmpleado.AllowDBNull = false
            ' Linea is the only key column that does not pair with a parent column in the
            ' relation.
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a new detached typed row.
        ''' </summary>
        Public Function NewPlanning_Cita_ArticuloRow() As Planning_Cita_ArticuloRow
            Return CType(Me.NewRow,Planning_Cita_ArticuloRow)
        End Function

        ''' <summary>
        ''' Row factory for Planning_Cita_ArticuloRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Planning_Cita_ArticuloRow(builder)
        End Function

        ''' <summary>
        ''' Row type used by the base for typed arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Planning_Cita_ArticuloRow)
        End Function

        ''' <summary>
        ''' Generic RowChanged handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Planning_Cita_ArticuloRowChanged(Me, New Planning_Cita_ArticuloRowChangeEvent(CType(e.Row,Planning_Cita_ArticuloRow), e.Action))
        End Sub

        ''' <summary>
        ''' Generic RowChanging handlers run first; an exception there stops the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Planning_Cita_ArticuloRowChanging(Me, New Planning_Cita_ArticuloRowChangeEvent(CType(e.Row,Planning_Cita_ArticuloRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Planning_Cita_ArticuloRowDeleted(Me, New Planning_Cita_ArticuloRowChangeEvent(CType(e.Row,Planning_Cita_ArticuloRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row is readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Planning_Cita_ArticuloRowDeleting(Me, New Planning_Cita_ArticuloRowChangeEvent(CType(e.Row,Planning_Cita_ArticuloRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted.
        ''' </summary>
        Public Sub RemovePlanning_Cita_ArticuloRow(ByVal row As Planning_Cita_ArticuloRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Planning_Cita_ArticuloRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table cached at construction.
        ''' </summary>
        Private tablePlanning_Cita_Articulo As Planning_Cita_ArticuloDataTable

        ''' <summary>
        ''' Constructor called from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanning_Cita_Articulo = CType(Me.Table,Planning_Cita_ArticuloDataTable)
        End Sub

        ''' <summary>
        ''' CodPlanning as Decimal. Setting it to a value that matches no PlanningCitas row is
        ''' allowed, because the relation enforces nothing; GetParentRow then returns Nothing.
        ''' </summary>
        Public Property CodPlanning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Articulo.CodPlanningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPlanning' in table 'Planning_Cita_Articulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Articulo.CodPlanningColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinHorario as Decimal. It matches HoraInicialLinea on the parent side, so changing it
        ''' moves the line to another parent.
        ''' </summary>
        Public Property LinHorario() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Articulo.LinHorarioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinHorario' in table 'Planning_Cita_Articulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Articulo.LinHorarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' LinServicioEmpleado as Decimal, matched to the parent's ServicioEmpleadoLinea.
        ''' </summary>
        Public Property LinServicioEmpleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Articulo.LinServicioEmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LinServicioEmpleado' in table 'Planning_Cita_Articulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Articulo.LinServicioEmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha as Date. The relation compares it exactly with the parent's Fecha, time included.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Articulo.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Planning_Cita_Articulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Articulo.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea as Decimal, the line number within one cita's key.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Articulo.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Planning_Cita_Articulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Articulo.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unidades as Decimal. DBNull is allowed and makes this getter throw.
        ''' </summary>
        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Articulo.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Planning_Cita_Articulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Articulo.UnidadesColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodArticulo as Decimal; nullable, with the same throwing getter.
        ''' </summary>
        Public Property CodArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Articulo.CodArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArticulo' in table 'Planning_Cita_Articulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Articulo.CodArticuloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion as String; check IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Cita_Articulo.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Planning_Cita_Articulo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Cita_Articulo.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha is a key column, so this is True only before a new detached row gets its date.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Cita_Articulo.FechaColumn)
        End Function

        ''' <summary>
        ''' True when Descripcion is DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Cita_Articulo.DescripcionColumn)
        End Function
    End Class

    ''' <summary>
    ''' Event argument for Planning_Cita_ArticuloDataTable's typed events.
    ''' </summary>
    Public Class Planning_Cita_ArticuloRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Planning_Cita_ArticuloRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Planning_Cita_ArticuloRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Planning_Cita_ArticuloRow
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

    Partial Public Class Planning_Servicios_Empleados_CalendarioBloqueosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Planning_Servicios_Empleados_CalendarioBloqueosRow)

        ''' <summary>
        ''' Six cached column fields, set by InitClass and re-read by InitVars.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        ''' <summary>
        ''' SubLinea, the third key column. It lets one Codigo and Linea pair hold several blocks.
        ''' </summary>
        Private columnSubLinea As Global.System.Data.DataColumn

        Private columnFecha_Inicial As Global.System.Data.DataColumn

        Private columnFecha_Final As Global.System.Data.DataColumn

        Private columnMotivo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the calendar block table and its six columns inside an init bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Planning_Servicios_Empleados_CalendarioBloqueos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy-style constructor that creates no columns. Its source must be in a DataSet.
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
        ''' Codigo, paired with Planning_Servicios_Empleados.Codigo in the relation.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' Linea, paired with Planning_Servicios_Empleados.Linea in the relation.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property SubLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLinea
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Inicial, a Date that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property Fecha_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial
            End Get
        End Property

        ''' <summary>
        ''' Fecha_Final, a Date that accepts DBNull. The table enforces no order between the two
        ''' dates.
        ''' </summary>
        Public ReadOnly Property Fecha_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final
            End Get
        End Property

        ''' <summary>
        ''' Motivo, a String that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property MotivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo
            End Get
        End Property

        ''' <summary>
        ''' Row count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Planning_Servicios_Empleados_CalendarioBloqueosRow
            Get
                Return CType(Me.Rows(index),Planning_Servicios_Empleados_CalendarioBloqueosRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the base events.
        ''' </summary>
        Public Event Planning_Servicios_Empleados_CalendarioBloqueosRowChanging As Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEventHandler

        Public Event Planning_Servicios_Empleados_CalendarioBloqueosRowChanged As Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEventHandler

        Public Event Planning_Servicios_Empleados_CalendarioBloqueosRowDeleting As Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEventHandler

        Public Event Planning_Servicios_Empleados_CalendarioBloqueosRowDeleted As Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row, checked against the Codigo, Linea and SubLinea key.
        ''' </summary>
        Public Overloads Sub AddPlanning_Servicios_Empleados_CalendarioBloqueosRow(ByVal row As Planning_Servicios_Empleados_CalendarioBloqueosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The six arguments go into ItemArray in column order. Repeating a Codigo, Linea and
        ''' SubLinea triple raises ConstraintException.
        ''' </summary>
        Public Overloads Function AddPlanning_Servicios_Empleados_CalendarioBloqueosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal SubLinea As Decimal, ByVal Fecha_Inicial As Date, ByVal Fecha_Final As Date, ByVal Motivo As String) As Planning_Servicios_Empleados_CalendarioBloqueosRow
            Dim rowPlanning_Servicios_Empleados_CalendarioBloqueosRow As Planning_Servicios_Empleados_CalendarioBloqueosRow = CType(Me.NewRow,Planning_Servicios_Empleados_CalendarioBloqueosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, SubLinea, Fecha_Inicial, Fecha_Final, Motivo}
            rowPlanning_Servicios_Empleados_CalendarioBloqueosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlanning_Servicios_Empleados_CalendarioBloqueosRow)
            Return rowPlanning_Servicios_Empleados_CalendarioBloqueosRow
        End Function

        ''' <summary>
        ''' Primary-key lookup. Here the argument order matches both the key and the column order.
        ''' It returns Nothing when no block has that triple.
        ''' </summary>
        Public Function FindByCodigoLineaSubLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal SubLinea As Decimal) As Planning_Servicios_Empleados_CalendarioBloqueosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea, SubLinea}),Planning_Servicios_Empleados_CalendarioBloqueosRow)
        End Function

        ''' <summary>
        ''' Clones the schema and re-reads the copy's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Planning_Servicios_Empleados_CalendarioBloqueosDataTable = CType(MyBase.Clone,Planning_Servicios_Empleados_CalendarioBloqueosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory that the base Clone and Copy use.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Planning_Servicios_Empleados_CalendarioBloqueosDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the six column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnSubLinea = MyBase.Columns("SubLinea")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnMotivo = MyBase.Columns("Motivo")
        End Sub

        ''' <summary>
        ''' Creates the six columns, then the three-column primary key and its not-null rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnSubLinea = New Global.System.Data.DataColumn("SubLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLinea)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnMotivo = New Global.System.Data.DataColumn("Motivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo)
            ' The final True makes Codigo, Linea and SubLinea the primary key, in that order.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea, Me.columnSubLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnSubLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a new detached typed row.
        ''' </summary>
        Public Function NewPlanning_Servicios_Empleados_CalendarioBloqueosRow() As Planning_Servicios_Empleados_CalendarioBloqueosRow
            Return CType(Me.NewRow,Planning_Servicios_Empleados_CalendarioBloqueosRow)
        End Function

        ''' <summary>
        ''' Row factory for calendar block rows.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Planning_Servicios_Empleados_CalendarioBloqueosRow(builder)
        End Function

        ''' <summary>
        ''' Row type used by the base for typed arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Planning_Servicios_Empleados_CalendarioBloqueosRow)
        End Function

        ''' <summary>
        ''' Generic RowChanged handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Planning_Servicios_Empleados_CalendarioBloqueosRowChanged(Me, New Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEvent(CType(e.Row,Planning_Servicios_Empleados_CalendarioBloqueosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Generic RowChanging handlers run first; if one throws, the typed event is not raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Planning_Servicios_Empleados_CalendarioBloqueosRowChanging(Me, New Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEvent(CType(e.Row,Planning_Servicios_Empleados_CalendarioBloqueosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Planning_Servicios_Empleados_CalendarioBloqueosRowDeleted(Me, New Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEvent(CType(e.Row,Planning_Servicios_Empleados_CalendarioBloqueosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row can be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Planning_Servicios_Empleados_CalendarioBloqueosRowDeleting(Me, New Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEvent(CType(e.Row,Planning_Servicios_Empleados_CalendarioBloqueosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright instead of marking it Deleted.
        ''' </summary>
        Public Sub RemovePlanning_Servicios_Empleados_CalendarioBloqueosRow(ByVal row As Planning_Servicios_Empleados_CalendarioBloqueosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Planning_Servicios_Empleados_CalendarioBloqueosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed owner table cached at construction.
        ''' </summary>
        Private tablePlanning_Servicios_Empleados_CalendarioBloqueos As Planning_Servicios_Empleados_CalendarioBloqueosDataTable

        ''' <summary>
        ''' Constructor called from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos = CType(Me.Table,Planning_Servicios_Empleados_CalendarioBloqueosDataTable)
        End Sub

        ''' <summary>
        ''' Codigo as Decimal. A key column, and the first value the relation matches against the
        ''' parent.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Planning_Servicios_Empleados_CalendarioBloqueos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Linea as Decimal, the second value the relation matches.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Planning_Servicios_Empleados_CalendarioBloqueos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SubLinea as Decimal, which tells apart the blocks of one Codigo and Linea pair.
        ''' </summary>
        Public Property SubLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.SubLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLinea' in table 'Planning_Servicios_Empleados_CalendarioBloqueos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.SubLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Inicial as Date. A DBNull value makes this getter throw StrongTypingException.
        ''' </summary>
        Public Property Fecha_Inicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.Fecha_InicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial' in table 'Planning_Servicios_Empleados_CalendarioBloqueos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.Fecha_InicialColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Fecha_Final as Date, with the same throwing getter on DBNull.
        ''' </summary>
        Public Property Fecha_Final() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.Fecha_FinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final' in table 'Planning_Servicios_Empleados_CalendarioBloqueos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.Fecha_FinalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Motivo as String; DBNull throws rather than returning Nothing.
        ''' </summary>
        Public Property Motivo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.MotivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'Planning_Servicios_Empleados_CalendarioBloqueos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Servicios_Empleados_CalendarioBloqueos.MotivoColumn) = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Event argument for the calendar block table's typed events.
    ''' </summary>
    Public Class Planning_Servicios_Empleados_CalendarioBloqueosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Planning_Servicios_Empleados_CalendarioBloqueosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Planning_Servicios_Empleados_CalendarioBloqueosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Planning_Servicios_Empleados_CalendarioBloqueosRow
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
    ''' Handler signature for Planning_HorarioDataTable's typed row events.
    ''' </summary>
    Public Delegate Sub Planning_HorarioRowChangeEventHandler(ByVal sender As Object, ByVal e As Planning_HorarioRowChangeEvent)

    Partial Public Class Planning_HorarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of Planning_HorarioRow)
        ''' <summary>
        ''' Three cached column fields, set by InitClass and re-read by InitVars.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the Planning_Horario table and its three columns inside an init bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Planning_Horario"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy-style constructor: it takes the name, prefix and capacity plus any settings that
        ''' differ from the source's DataSet, and creates no columns.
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
        ''' Codigo, the child of Planning.Codigo in the relation and the first key column.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        ''' <summary>
        ''' Linea, the second key column.
        ''' </summary>
        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        ''' <summary>
        ''' Descripcion, a String that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Row count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Planning_HorarioRow
            Get
                Return CType(Me.Rows(index),Planning_HorarioRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the base events.
        ''' </summary>
        Public Event Planning_HorarioRowChanging As Planning_HorarioRowChangeEventHandler

        Public Event Planning_HorarioRowChanged As Planning_HorarioRowChangeEventHandler

        Public Event Planning_HorarioRowDeleting As Planning_HorarioRowChangeEventHandler

        Public Event Planning_HorarioRowDeleted As Planning_HorarioRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row, checked against the Codigo and Linea key.
        ''' </summary>
        Public Overloads Sub AddPlanning_HorarioRow(ByVal row As Planning_HorarioRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Fills a new row in the order Codigo, Linea, Descripcion and adds it. A repeated Codigo
        ''' and Linea pair raises ConstraintException.
        ''' </summary>
        Public Overloads Function AddPlanning_HorarioRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String) As Planning_HorarioRow
            Dim rowPlanning_HorarioRow As Planning_HorarioRow = CType(Me.NewRow,Planning_HorarioRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Descripcion}
            rowPlanning_HorarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlanning_HorarioRow)
            Return rowPlanning_HorarioRow
        End Function

        ''' <summary>
        ''' Primary-key lookup with Codigo first and Linea second. It returns Nothing when no row
        ''' matches.
        ''' </summary>
        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Planning_HorarioRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Planning_HorarioRow)
        End Function

        ''' <summary>
        ''' Clones the schema and re-reads the copy's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Planning_HorarioDataTable = CType(MyBase.Clone,Planning_HorarioDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory that the base Clone and Copy use.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Planning_HorarioDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the three column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' Creates the three columns, then the two-column key and its not-null rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' The final True makes Codigo and Linea the primary key that FindByCodigoLinea relies
            ' on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a new detached typed row.
        ''' </summary>
        Public Function NewPlanning_HorarioRow() As Planning_HorarioRow
            Return CType(Me.NewRow,Planning_HorarioRow)
        End Function

        ''' <summary>
        ''' Row factory for Planning_HorarioRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Planning_HorarioRow(builder)
        End Function

        ''' <summary>
        ''' Row type used by the base for typed arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Planning_HorarioRow)
        End Function

        ''' <summary>
        ''' Generic RowChanged handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Planning_HorarioRowChanged(Me, New Planning_HorarioRowChangeEvent(CType(e.Row,Planning_HorarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Generic RowChanging handlers run first; if one throws, the typed event is not raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Planning_HorarioRowChanging(Me, New Planning_HorarioRowChangeEvent(CType(e.Row,Planning_HorarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Planning_HorarioRowDeleted(Me, New Planning_HorarioRowChangeEvent(CType(e.Row,Planning_HorarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Planning_HorarioRowDeleting(Me, New Planning_HorarioRowChangeEvent(CType(e.Row,Planning_HorarioRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemovePlanning_HorarioRow(ByVal row As Planning_HorarioRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Planning_HorarioRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner table cached at construction.
        ''' </summary>
        Private tablePlanning_Horario As Planning_HorarioDataTable

        ''' <summary>
        ''' Constructor called from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanning_Horario = CType(Me.Table,Planning_HorarioDataTable)
        End Sub

        ''' <summary>
        ''' Codigo as Decimal. Changing it moves the row under a different Planning parent.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Horario.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Planning_Horario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Horario.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo is a key column, so on a stored row this returns False.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Horario.CodigoColumn)
        End Function

        ''' <summary>
        ''' Codigo is marked AllowDBNull False, so for a row held by the table this write raises an
        ''' exception.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tablePlanning_Horario.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Linea as Decimal, the second key column.
        ''' </summary>
        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Horario.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Planning_Horario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Horario.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' False on any stored row, since Linea belongs to the key.
        ''' </summary>
        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Horario.LineaColumn)
        End Function

        ''' <summary>
        ''' Linea refuses DBNull, so for a row held by the table this write raises an exception.
        ''' </summary>
        Public Sub SetLineaNull()
            Me(Me.tablePlanning_Horario.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Descripcion as String. It accepts DBNull, in which case this getter throws.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanning_Horario.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Planning_Horario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanning_Horario.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Descripcion is DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanning_Horario.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into Descripcion, which the column accepts.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tablePlanning_Horario.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for Planning_HorarioDataTable's typed events.
    ''' </summary>
    Public Class Planning_HorarioRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Planning_HorarioRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Planning_HorarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Planning_HorarioRow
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

    Partial Public Class PlanningCitasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlanningCitasRow)
        ''' <summary>
        ''' Sixteen cached column fields, one for each column InitClass creates, in the same order.
        ''' </summary>
        Private columnCodPlanning As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnServicioEmpleadoLinea As Global.System.Data.DataColumn
        Private columnHoraInicialLinea As Global.System.Data.DataColumn
        Private columnPlanningDescripcion As Global.System.Data.DataColumn
        Private columnHoraFinalLinea As Global.System.Data.DataColumn
        Private columnCodEmpleado As Global.System.Data.DataColumn
        Private columnClienteCodigo As Global.System.Data.DataColumn
        Private columnClienteNombre As Global.System.Data.DataColumn
        Private columnHoraFinalDescripcion As Global.System.Data.DataColumn
        Private columnHoraInicialDescripcion As Global.System.Data.DataColumn
        Private columnServicioEmpleadoDescripcion As Global.System.Data.DataColumn
        Private columnCitaDescripcion As Global.System.Data.DataColumn
        Private columnTel_Fijo As Global.System.Data.DataColumn
        Private columnTel_Movil As Global.System.Data.DataColumn
        Private columnServicioEmpleadoCodigo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds the PlanningCitas table and its sixteen columns inside an init bracket.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PlanningCitas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copy-style constructor that creates no columns. Its source must be in a DataSet.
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
        ''' CodPlanning, the first key column and a parent column of the article relation.
        ''' </summary>
        Public ReadOnly Property CodPlanningColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPlanning
            End Get
        End Property

        ''' <summary>
        ''' Fecha, a key column that pairs with Planning_Cita_Articulo.Fecha.
        ''' </summary>
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        ''' <summary>
        ''' ServicioEmpleadoLinea, which pairs with Planning_Cita_Articulo.LinServicioEmpleado.
        ''' </summary>
        Public ReadOnly Property ServicioEmpleadoLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServicioEmpleadoLinea
            End Get
        End Property

        ''' <summary>
        ''' HoraInicialLinea, which pairs with Planning_Cita_Articulo.LinHorario.
        ''' </summary>
        Public ReadOnly Property HoraInicialLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicialLinea
            End Get
        End Property

        Public ReadOnly Property PlanningDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlanningDescripcion
            End Get
        End Property

        ''' <summary>
        ''' HoraFinalLinea, a Decimal outside the key.
        ''' </summary>
        Public ReadOnly Property HoraFinalLineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinalLinea
            End Get
        End Property

        Public ReadOnly Property CodEmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodEmpleado
            End Get
        End Property

        ''' <summary>
        ''' ClienteCodigo, a Decimal that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property ClienteCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteCodigo
            End Get
        End Property

        Public ReadOnly Property ClienteNombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteNombre
            End Get
        End Property

        Public ReadOnly Property HoraFinalDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinalDescripcion
            End Get
        End Property

        Public ReadOnly Property HoraInicialDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicialDescripcion
            End Get
        End Property

        Public ReadOnly Property ServicioEmpleadoDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServicioEmpleadoDescripcion
            End Get
        End Property

        ''' <summary>
        ''' CitaDescripcion, a String that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property CitaDescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitaDescripcion
            End Get
        End Property

        ''' <summary>
        ''' Tel_Fijo, a String that accepts DBNull.
        ''' </summary>
        Public ReadOnly Property Tel_FijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo
            End Get
        End Property

        Public ReadOnly Property Tel_MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil
            End Get
        End Property

        ''' <summary>
        ''' ServicioEmpleadoCodigo, a Decimal outside the key and outside the relation.
        ''' </summary>
        Public ReadOnly Property ServicioEmpleadoCodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServicioEmpleadoCodigo
            End Get
        End Property

        ''' <summary>
        ''' Row count, hidden from property grids.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed indexer by position.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlanningCitasRow
            Get
                Return CType(Me.Rows(index),PlanningCitasRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed row events, raised after the base events.
        ''' </summary>
        Public Event PlanningCitasRowChanging As PlanningCitasRowChangeEventHandler

        Public Event PlanningCitasRowChanged As PlanningCitasRowChangeEventHandler

        Public Event PlanningCitasRowDeleting As PlanningCitasRowChangeEventHandler

        Public Event PlanningCitasRowDeleted As PlanningCitasRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row, checked against the four-column key.
        ''' </summary>
        Public Overloads Sub AddPlanningCitasRow(ByVal row As PlanningCitasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The sixteen arguments fill ItemArray in column order: CodPlanning, Fecha,
        ''' ServicioEmpleadoLinea, HoraInicialLinea and then the rest. That is not the key order
        ''' Find uses.
        ''' </summary>
        Public Overloads Function AddPlanningCitasRow(ByVal CodPlanning As Decimal, ByVal Fecha As Date, ByVal ServicioEmpleadoLinea As Decimal, ByVal HoraInicialLinea As Decimal, ByVal PlanningDescripcion As String, ByVal HoraFinalLinea As Decimal, ByVal CodEmpleado As Decimal, ByVal ClienteCodigo As Decimal, ByVal ClienteNombre As String, ByVal HoraFinalDescripcion As String, ByVal HoraInicialDescripcion As String, ByVal ServicioEmpleadoDescripcion As String, ByVal CitaDescripcion As String, ByVal Tel_Fijo As String, ByVal Tel_Movil As String, ByVal ServicioEmpleadoCodigo As Decimal) As PlanningCitasRow
            Dim rowPlanningCitasRow As PlanningCitasRow = CType(Me.NewRow,PlanningCitasRow)
            Dim columnValuesArray() As Object = New Object() {CodPlanning, Fecha, ServicioEmpleadoLinea, HoraInicialLinea, PlanningDescripcion, HoraFinalLinea, CodEmpleado, ClienteCodigo, ClienteNombre, HoraFinalDescripcion, HoraInicialDescripcion, ServicioEmpleadoDescripcion, CitaDescripcion, Tel_Fijo, Tel_Movil, ServicioEmpleadoCodigo}
            rowPlanningCitasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlanningCitasRow)
            Return rowPlanningCitasRow
        End Function

        ''' <summary>
        ''' Primary-key lookup in the key order CodPlanning, HoraInicialLinea,
        ''' ServicioEmpleadoLinea, Fecha. A row added with CodPlanning 1, date d,
        ''' ServicioEmpleadoLinea 4 and HoraInicialLinea 9 is found with (1, 9, 4, d).
        ''' </summary>
        Public Function FindByCodPlanningHoraInicialLineaServicioEmpleadoLineaFecha(ByVal CodPlanning As Decimal, ByVal HoraInicialLinea As Decimal, ByVal ServicioEmpleadoLinea As Decimal, ByVal Fecha As Date) As PlanningCitasRow
            Return CType(Me.Rows.Find(New Object() {CodPlanning, HoraInicialLinea, ServicioEmpleadoLinea, Fecha}),PlanningCitasRow)
        End Function

        ''' <summary>
        ''' Clones the schema and re-reads the copy's column fields.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlanningCitasDataTable = CType(MyBase.Clone,PlanningCitasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Factory that the base Clone and Copy use.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlanningCitasDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the sixteen column fields by name.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodPlanning = MyBase.Columns("CodPlanning")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnServicioEmpleadoLinea = MyBase.Columns("ServicioEmpleadoLinea")
            Me.columnHoraInicialLinea = MyBase.Columns("HoraInicialLinea")
            Me.columnPlanningDescripcion = MyBase.Columns("PlanningDescripcion")
            Me.columnHoraFinalLinea = MyBase.Columns("HoraFinalLinea")
            Me.columnCodEmpleado = MyBase.Columns("CodEmpleado")
            Me.columnClienteCodigo = MyBase.Columns("ClienteCodigo")
            Me.columnClienteNombre = MyBase.Columns("ClienteNombre")
            Me.columnHoraFinalDescripcion = MyBase.Columns("HoraFinalDescripcion")
            Me.columnHoraInicialDescripcion = MyBase.Columns("HoraInicialDescripcion")
            Me.columnServicioEmpleadoDescripcion = MyBase.Columns("ServicioEmpleadoDescripcion")
            Me.columnCitaDescripcion = MyBase.Columns("CitaDescripcion")
            Me.columnTel_Fijo = MyBase.Columns("Tel_Fijo")
            Me.columnTel_Movil = MyBase.Columns("Tel_Movil")
            Me.columnServicioEmpleadoCodigo = MyBase.Columns("ServicioEmpleadoCodigo")
        End Sub

        ''' <summary>
        ''' Creates the sixteen columns, then the four-column primary key and its not-null rules.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodPlanning = New Global.System.Data.DataColumn("CodPlanning", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPlanning)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnServicioEmpleadoLinea = New Global.System.Data.DataColumn("ServicioEmpleadoLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicioEmpleadoLinea)
            Me.columnHoraInicialLinea = New Global.System.Data.DataColumn("HoraInicialLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraInicialLinea)
            Me.columnPlanningDescripcion = New Global.System.Data.DataColumn("PlanningDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlanningDescripcion)
            Me.columnHoraFinalLinea = New Global.System.Data.DataColumn("HoraFinalLinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraFinalLinea)
            Me.columnCodEmpleado = New Global.System.Data.DataColumn("CodEmpleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEmpleado)
            Me.columnClienteCodigo = New Global.System.Data.DataColumn("ClienteCodigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteCodigo)
            Me.columnClienteNombre = New Global.System.Data.DataColumn("ClienteNombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteNombre)
            Me.columnHoraFinalDescripcion = New Global.System.Data.DataColumn("HoraFinalDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraFinalDescripcion)
            Me.columnHoraInicialDescripcion = New Global.System.Data.DataColumn("HoraInicialDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraInicialDescripcion)
            Me.columnServicioEmpleadoDescripcion = New Global.System.Data.DataColumn("ServicioEmpleadoDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicioEmpleadoDescripcion)
            Me.columnCitaDescripcion = New Global.System.Data.DataColumn("CitaDescripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitaDescripcion)
            Me.columnTel_Fijo = New Global.System.Data.DataColumn("Tel_Fijo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Fijo)
            Me.columnTel_Movil = New Global.System.Data.DataColumn("Tel_Movil", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Movil)
            Me.columnServicioEmpleadoCodigo = New Global.System.Data.DataColumn("ServicioEmpleadoCodigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicioEmpleadoCodigo)
            ' The final True makes these four columns the primary key, in the same column order
            ' the relation uses for its parent side.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodPlanning, Me.columnHoraInicialLinea, Me.columnServicioEmpleadoLinea, Me.columnFecha}, true))
            ' Only the four key columns refuse DBNull, even though the row class offers SetNull
            ' methods for them as well.
            Me.columnCodPlanning.AllowDBNull = false
            Me.columnHoraInicialLinea.AllowDBNull = false
            Me.columnServicioEmpleadoLinea.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a new detached typed row.
        ''' </summary>
        Public Function NewPlanningCitasRow() As PlanningCitasRow
            Return CType(Me.NewRow,PlanningCitasRow)
        End Function

        ''' <summary>
        ''' Row factory for PlanningCitasRow instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlanningCitasRow(builder)
        End Function

        ''' <summary>
        ''' Row type used by the base for typed arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlanningCitasRow)
        End Function

        ''' <summary>
        ''' Generic RowChanged handlers run before the typed event.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlanningCitasRowChanged(Me, New PlanningCitasRowChangeEvent(CType(e.Row,PlanningCitasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Generic RowChanging handlers run first; if one throws, the typed event is not raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlanningCitasRowChanging(Me, New PlanningCitasRowChangeEvent(CType(e.Row,PlanningCitasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after deletion, when current values are gone.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlanningCitasRowDeleted(Me, New PlanningCitasRowChangeEvent(CType(e.Row,PlanningCitasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlanningCitasRowDeleting(Me, New PlanningCitasRowChangeEvent(CType(e.Row,PlanningCitasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemovePlanningCitasRow(ByVal row As PlanningCitasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlanningCitasRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed owner table cached at construction.
        ''' </summary>
        Private tablePlanningCitas As PlanningCitasDataTable

        ''' <summary>
        ''' Constructor called from NewRowFromBuilder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlanningCitas = CType(Me.Table,PlanningCitasDataTable)
        End Sub

        ''' <summary>
        ''' CodPlanning as Decimal. Changing it changes which article rows the relation returns as
        ''' children.
        ''' </summary>
        Public Property CodPlanning() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.CodPlanningColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodPlanning' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.CodPlanningColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' CodPlanning is a key column, so on a stored row this is False.
        ''' </summary>
        Public Function IsCodPlanningNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.CodPlanningColumn)
        End Function

        ''' <summary>
        ''' CodPlanning refuses DBNull, so for a row held by the table this write raises an
        ''' exception.
        ''' </summary>
        Public Sub SetCodPlanningNull()
            Me(Me.tablePlanningCitas.CodPlanningColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Fecha as Date, compared exactly by the key and by the relation.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' False on a stored row, since Fecha belongs to the key.
        ''' </summary>
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.FechaColumn)
        End Function

        ''' <summary>
        ''' Fecha refuses DBNull, so for a row held by the table this write raises an exception.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tablePlanningCitas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ServicioEmpleadoLinea as Decimal, a key and relation column.
        ''' </summary>
        Public Property ServicioEmpleadoLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.ServicioEmpleadoLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServicioEmpleadoLinea' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.ServicioEmpleadoLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' False on a stored row, since this column belongs to the key.
        ''' </summary>
        Public Function IsServicioEmpleadoLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.ServicioEmpleadoLineaColumn)
        End Function

        ''' <summary>
        ''' The column refuses DBNull, so for a row held by the table this write raises an
        ''' exception.
        ''' </summary>
        Public Sub SetServicioEmpleadoLineaNull()
            Me(Me.tablePlanningCitas.ServicioEmpleadoLineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' HoraInicialLinea as Decimal. The relation pairs it with the child's LinHorario.
        ''' </summary>
        Public Property HoraInicialLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.HoraInicialLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraInicialLinea' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.HoraInicialLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' False on a stored row, since HoraInicialLinea belongs to the key.
        ''' </summary>
        Public Function IsHoraInicialLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.HoraInicialLineaColumn)
        End Function

        ''' <summary>
        ''' HoraInicialLinea refuses DBNull, so for a row held by the table this write raises an
        ''' exception.
        ''' </summary>
        Public Sub SetHoraInicialLineaNull()
            Me(Me.tablePlanningCitas.HoraInicialLineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' PlanningDescripcion as String. DBNull is allowed here and makes this getter throw.
        ''' </summary>
        Public Property PlanningDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.PlanningDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlanningDescripcion' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.PlanningDescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when PlanningDescripcion is DBNull.
        ''' </summary>
        Public Function IsPlanningDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.PlanningDescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into PlanningDescripcion, which the column accepts.
        ''' </summary>
        Public Sub SetPlanningDescripcionNull()
            Me(Me.tablePlanningCitas.PlanningDescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' HoraFinalLinea as Decimal, nullable and outside the key.
        ''' </summary>
        Public Property HoraFinalLinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.HoraFinalLineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraFinalLinea' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.HoraFinalLineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when HoraFinalLinea is DBNull, the case in which its getter throws.
        ''' </summary>
        Public Function IsHoraFinalLineaNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.HoraFinalLineaColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into HoraFinalLinea.
        ''' </summary>
        Public Sub SetHoraFinalLineaNull()
            Me(Me.tablePlanningCitas.HoraFinalLineaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' CodEmpleado as Decimal, nullable.
        ''' </summary>
        Public Property CodEmpleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.CodEmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodEmpleado' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.CodEmpleadoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when CodEmpleado is DBNull.
        ''' </summary>
        Public Function IsCodEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.CodEmpleadoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into CodEmpleado.
        ''' </summary>
        Public Sub SetCodEmpleadoNull()
            Me(Me.tablePlanningCitas.CodEmpleadoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ClienteCodigo as Decimal, nullable.
        ''' </summary>
        Public Property ClienteCodigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.ClienteCodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClienteCodigo' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.ClienteCodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when ClienteCodigo is DBNull.
        ''' </summary>
        Public Function IsClienteCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.ClienteCodigoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into ClienteCodigo.
        ''' </summary>
        Public Sub SetClienteCodigoNull()
            Me(Me.tablePlanningCitas.ClienteCodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ClienteNombre as String. DBNull throws rather than returning Nothing.
        ''' </summary>
        Public Property ClienteNombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.ClienteNombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClienteNombre' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.ClienteNombreColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when ClienteNombre is DBNull.
        ''' </summary>
        Public Function IsClienteNombreNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.ClienteNombreColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into ClienteNombre.
        ''' </summary>
        Public Sub SetClienteNombreNull()
            Me(Me.tablePlanningCitas.ClienteNombreColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' HoraFinalDescripcion as String, nullable.
        ''' </summary>
        Public Property HoraFinalDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.HoraFinalDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraFinalDescripcion' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.HoraFinalDescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when HoraFinalDescripcion is DBNull.
        ''' </summary>
        Public Function IsHoraFinalDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.HoraFinalDescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into HoraFinalDescripcion.
        ''' </summary>
        Public Sub SetHoraFinalDescripcionNull()
            Me(Me.tablePlanningCitas.HoraFinalDescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' HoraInicialDescripcion as String, nullable.
        ''' </summary>
        Public Property HoraInicialDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.HoraInicialDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraInicialDescripcion' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.HoraInicialDescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when HoraInicialDescripcion is DBNull.
        ''' </summary>
        Public Function IsHoraInicialDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.HoraInicialDescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into HoraInicialDescripcion.
        ''' </summary>
        Public Sub SetHoraInicialDescripcionNull()
            Me(Me.tablePlanningCitas.HoraInicialDescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ServicioEmpleadoDescripcion as String, nullable.
        ''' </summary>
        Public Property ServicioEmpleadoDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.ServicioEmpleadoDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServicioEmpleadoDescripcion' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.ServicioEmpleadoDescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when ServicioEmpleadoDescripcion is DBNull.
        ''' </summary>
        Public Function IsServicioEmpleadoDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.ServicioEmpleadoDescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into ServicioEmpleadoDescripcion.
        ''' </summary>
        Public Sub SetServicioEmpleadoDescripcionNull()
            Me(Me.tablePlanningCitas.ServicioEmpleadoDescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' CitaDescripcion as String, nullable.
        ''' </summary>
        Public Property CitaDescripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.CitaDescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CitaDescripcion' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.CitaDescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when CitaDescripcion is DBNull.
        ''' </summary>
        Public Function IsCitaDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.CitaDescripcionColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into CitaDescripcion.
        ''' </summary>
        Public Sub SetCitaDescripcionNull()
            Me(Me.tablePlanningCitas.CitaDescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tel_Fijo as String. DBNull makes this getter throw.
        ''' </summary>
        Public Property Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.Tel_FijoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Tel_Fijo is DBNull.
        ''' </summary>
        Public Function IsTel_FijoNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.Tel_FijoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into Tel_Fijo.
        ''' </summary>
        Public Sub SetTel_FijoNull()
            Me(Me.tablePlanningCitas.Tel_FijoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Tel_Movil as String. DBNull makes this getter throw.
        ''' </summary>
        Public Property Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.Tel_MovilColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when Tel_Movil is DBNull.
        ''' </summary>
        Public Function IsTel_MovilNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.Tel_MovilColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into Tel_Movil.
        ''' </summary>
        Public Sub SetTel_MovilNull()
            Me(Me.tablePlanningCitas.Tel_MovilColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' ServicioEmpleadoCodigo as Decimal, nullable and outside the key.
        ''' </summary>
        Public Property ServicioEmpleadoCodigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlanningCitas.ServicioEmpleadoCodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServicioEmpleadoCodigo' in table 'PlanningCitas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlanningCitas.ServicioEmpleadoCodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when ServicioEmpleadoCodigo is DBNull.
        ''' </summary>
        Public Function IsServicioEmpleadoCodigoNull() As Boolean
            Return Me.IsNull(Me.tablePlanningCitas.ServicioEmpleadoCodigoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull into ServicioEmpleadoCodigo.
        ''' </summary>
        Public Sub SetServicioEmpleadoCodigoNull()
            Me(Me.tablePlanningCitas.ServicioEmpleadoCodigoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for PlanningCitasDataTable's typed events: the typed row and the action
    ''' reported by the base event.
    ''' </summary>
    Public Class PlanningCitasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As PlanningCitasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlanningCitasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlanningCitasRow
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
