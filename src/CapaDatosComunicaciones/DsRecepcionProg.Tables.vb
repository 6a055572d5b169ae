Option Strict Off
Option Explicit On

' Typed DataSet DsRecepcionProg, written in the designer's own shape;
' its tables and columns are those the POS's ReceptionScheduleForm bind and read.
' D1..D7 are the week's days of a weekly reception (ER_semanal), D1..D31 the month's days otherwise.

Partial Public Class DsRecepcionProg
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the set's only table. It is set by InitClass and read again by InitVars,
    ''' including after a clone and after a table or relation is removed.
    ''' </summary>
    Private tablePlantillaRecepcionProg As PlantillaRecepcionProgDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema, and InitClass assigns that same value again.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' InitClass runs before the handlers are attached, so adding PlantillaRecepcionProg to Tables
    ''' does not reach SchemaChanged. Once attached, removing any table or relation makes
    ''' SchemaChanged run InitVars again.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' A single delegate serves both collections, so a change to Tables or to Relations ends in
        ' the same refresh.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(False) keeps the table out of property grids. Content visibility makes code
    ''' serialization write its contents rather than assign the property.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillaRecepcionProg() As PlantillaRecepcionProgDataTable
        Get
            ' Returns the cached field, or Nothing once the table has been removed and
            ' SchemaChanged has run.
            Return Me.tablePlantillaRecepcionProg
        End Get
    End Property

    ''' <summary>
    ''' Kept in _schemaSerializationMode rather than passed to the base, so this instance can hold
    ''' any mode. Clone copies the value to its copy.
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
    ''' Returns the same collection as the base property, so code reading through a DsRecepcionProg
    ''' or a DataSet reference sees the same tables.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Like Tables, returns the base collection; this set defines no relations of its own, so it
    ''' starts empty.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' The base DataSet calls this to build the typed schema on an instance not created through the
    ''' constructor above. It runs the same InitClass but attaches no SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the structure without rows. InitVars then rebinds the table and column
    ''' fields to the clone's own objects, and the serialization mode is copied from
    ''' _schemaSerializationMode.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsRecepcionProg = CType(MyBase.Clone,DsRecepcionProg)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand for InitVars(True): refreshes the table field and every column field.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False only the DataSet's table field is refreshed; the column fields inside
    ''' the table stay as they were.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If no table of this name exists, the field becomes Nothing. A same-named table that is
        ' not a PlantillaRecepcionProgDataTable makes the CType throw InvalidCastException.
        Me.tablePlantillaRecepcionProg = CType(MyBase.Tables("PlantillaRecepcionProg"),PlantillaRecepcionProgDataTable)
        If (initTable = true) Then
            ' Skips the column refresh when the table is missing, which is the usual case after
            ' SchemaChanged has seen a removal.
            If (Not (Me.tablePlantillaRecepcionProg) Is Nothing) Then
                Me.tablePlantillaRecepcionProg.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set's name, prefix and namespace, then creates the single table. EnforceConstraints
    ''' True makes the primary key on Codigo apply as soon as rows are added.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsRecepcionProg"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsRecepcionProg.xsd"
        Me.EnforceConstraints = true
        ' Assigned through the override above, so the value lands in _schemaSerializationMode.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePlantillaRecepcionProg = New PlantillaRecepcionProgDataTable()
        ' The table's constructor has already built all forty-one columns and the key on Codigo
        ' before it is added here.
        MyBase.Tables.Add(Me.tablePlantillaRecepcionProg)
    End Sub

    ''' <summary>
    ''' Reacts to both collections but acts only on Remove; Add and Refresh are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' After PlantillaRecepcionProg is removed, InitVars sets the field to Nothing, so the
        ' property stops returning the detached table.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the four typed row events; e carries the row, already cast to
    ''' PlantillaRecepcionProgRow, and the DataRowAction.
    ''' </summary>
    Public Delegate Sub PlantillaRecepcionProgRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillaRecepcionProgRowChangeEvent)

    Partial Public Class PlantillaRecepcionProgDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaRecepcionProgRow)

        ''' <summary>
        ''' Codigo is the table's primary key: Decimal, not nullable and unique, as InitClass sets
        ''' up. FindByCodigo searches on it.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        ''' <summary>
        ''' Descripcion is the only String column and may hold DBNull.
        ''' </summary>
        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' ER_unico and ER_semanal are independent Boolean columns; nothing in the table stops both
        ''' from being True or both from being DBNull.
        ''' </summary>
        Private columnER_unico As Global.System.Data.DataColumn

        Private columnER_semanal As Global.System.Data.DataColumn

        ''' <summary>
        ''' Each day is its own Boolean column, D1 to D31, rather than one packed value. A day is
        ''' reached by column name, for example D15 for day 15.
        ''' </summary>
        Private columnD1 As Global.System.Data.DataColumn

        Private columnD2 As Global.System.Data.DataColumn

        Private columnD3 As Global.System.Data.DataColumn

        Private columnD4 As Global.System.Data.DataColumn

        Private columnD5 As Global.System.Data.DataColumn

        Private columnD6 As Global.System.Data.DataColumn

        Private columnD7 As Global.System.Data.DataColumn

        Private columnD8 As Global.System.Data.DataColumn

        Private columnD9 As Global.System.Data.DataColumn

        Private columnD10 As Global.System.Data.DataColumn

        Private columnD11 As Global.System.Data.DataColumn

        Private columnD12 As Global.System.Data.DataColumn

        Private columnD13 As Global.System.Data.DataColumn

        Private columnD14 As Global.System.Data.DataColumn

        Private columnD15 As Global.System.Data.DataColumn

        Private columnD16 As Global.System.Data.DataColumn

        Private columnD17 As Global.System.Data.DataColumn

        Private columnD18 As Global.System.Data.DataColumn

        Private columnD19 As Global.System.Data.DataColumn

        Private columnD20 As Global.System.Data.DataColumn

        Private columnD21 As Global.System.Data.DataColumn

        Private columnD22 As Global.System.Data.DataColumn

        Private columnD23 As Global.System.Data.DataColumn

        Private columnD24 As Global.System.Data.DataColumn

        Private columnD25 As Global.System.Data.DataColumn

        Private columnD26 As Global.System.Data.DataColumn

        Private columnD27 As Global.System.Data.DataColumn

        Private columnD28 As Global.System.Data.DataColumn

        Private columnD29 As Global.System.Data.DataColumn

        Private columnD30 As Global.System.Data.DataColumn

        Private columnD31 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Hora_ini and Hora_fin are Date columns; nothing here compares them or keeps one before
        ''' the other.
        ''' </summary>
        Private columnHora_ini As Global.System.Data.DataColumn

        Private columnHora_fin As Global.System.Data.DataColumn

        ''' <summary>
        ''' Intervalo is Decimal with no range check, so zero or negative values are stored as
        ''' given.
        ''' </summary>
        Private columnIntervalo As Global.System.Data.DataColumn

        ''' <summary>
        ''' MostrarProceso, RecepcionAlIniciar and Ventas are further nullable Boolean flags, placed
        ''' after the time columns.
        ''' </summary>
        Private columnMostrarProceso As Global.System.Data.DataColumn

        Private columnRecepcionAlIniciar As Global.System.Data.DataColumn

        Private columnVentas As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets TableName before InitClass so it matches the name "PlantillaRecepcionProg" that the
        ''' DataSet's InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillaRecepcionProg"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings only, no columns or rows. CaseSensitive, Locale and Namespace are copied
        ''' only where the source table differs from its DataSet. The source must belong to a
        ''' DataSet, or the comparisons throw NullReferenceException.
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
            ' Prefix and MinimumCapacity are copied whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' Returns the key column; FindByCodigo and the unique constraint both rest on this column
        ''' object.
        ''' </summary>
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

        ''' <summary>
        ''' Each column accessor returns its cached field. Row properties index through these, so
        ''' after a clone the fields must have been rebound by InitVars.
        ''' </summary>
        Public ReadOnly Property ER_unicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnER_unico
            End Get
        End Property

        Public ReadOnly Property ER_semanalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnER_semanal
            End Get
        End Property

        ''' <summary>
        ''' D1Column to D31Column differ only in name. Code that picks a day at run time can index
        ''' Columns with "D" followed by the day number, for example "D7", which returns the same
        ''' column object.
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

        Public ReadOnly Property D4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD4
            End Get
        End Property

        Public ReadOnly Property D5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD5
            End Get
        End Property

        Public ReadOnly Property D6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD6
            End Get
        End Property

        Public ReadOnly Property D7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD7
            End Get
        End Property

        ''' <summary>
        ''' D8Column onwards are stored and read exactly like D1Column to D7Column; the table holds
        ''' no link between these columns and the ER_semanal flag.
        ''' </summary>
        Public ReadOnly Property D8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD8
            End Get
        End Property

        Public ReadOnly Property D9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD9
            End Get
        End Property

        Public ReadOnly Property D10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD10
            End Get
        End Property

        Public ReadOnly Property D11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD11
            End Get
        End Property

        Public ReadOnly Property D12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD12
            End Get
        End Property

        Public ReadOnly Property D13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD13
            End Get
        End Property

        Public ReadOnly Property D14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD14
            End Get
        End Property

        Public ReadOnly Property D15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD15
            End Get
        End Property

        Public ReadOnly Property D16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD16
            End Get
        End Property

        Public ReadOnly Property D17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD17
            End Get
        End Property

        Public ReadOnly Property D18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD18
            End Get
        End Property

        Public ReadOnly Property D19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD19
            End Get
        End Property

        Public ReadOnly Property D20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD20
            End Get
        End Property

        Public ReadOnly Property D21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD21
            End Get
        End Property

        Public ReadOnly Property D22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD22
            End Get
        End Property

        Public ReadOnly Property D23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD23
            End Get
        End Property

        Public ReadOnly Property D24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD24
            End Get
        End Property

        Public ReadOnly Property D25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD25
            End Get
        End Property

        Public ReadOnly Property D26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD26
            End Get
        End Property

        Public ReadOnly Property D27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD27
            End Get
        End Property

        Public ReadOnly Property D28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD28
            End Get
        End Property

        Public ReadOnly Property D29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD29
            End Get
        End Property

        Public ReadOnly Property D30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD30
            End Get
        End Property

        ''' <summary>
        ''' D31Column is the last day column; its ordinal is 34 because four columns precede D1.
        ''' </summary>
        Public ReadOnly Property D31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD31
            End Get
        End Property

        ''' <summary>
        ''' The time columns start at ordinal 35, straight after D31.
        ''' </summary>
        Public ReadOnly Property Hora_iniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_ini
            End Get
        End Property

        Public ReadOnly Property Hora_finColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_fin
            End Get
        End Property

        Public ReadOnly Property IntervaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalo
            End Get
        End Property

        Public ReadOnly Property MostrarProcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarProceso
            End Get
        End Property

        Public ReadOnly Property RecepcionAlIniciarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecepcionAlIniciar
            End Get
        End Property

        Public ReadOnly Property VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVentas
            End Get
        End Property

        ''' <summary>
        ''' Equals Rows.Count, which includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is a position in Rows, not a Codigo value; FindByCodigo looks rows up by key.
        ''' An index outside 0 to Count - 1 raises IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillaRecepcionProgRow
            Get
                Return CType(Me.Rows(index),PlantillaRecepcionProgRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed events, each raised from the matching OnRow override after the untyped DataTable
        ''' event.
        ''' </summary>
        Public Event PlantillaRecepcionProgRowChanging As PlantillaRecepcionProgRowChangeEventHandler

        Public Event PlantillaRecepcionProgRowChanged As PlantillaRecepcionProgRowChangeEventHandler

        Public Event PlantillaRecepcionProgRowDeleting As PlantillaRecepcionProgRowChangeEventHandler

        Public Event PlantillaRecepcionProgRowDeleted As PlantillaRecepcionProgRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row, usually one from NewPlantillaRecepcionProgRow with Codigo already
        ''' set. A row already in a table raises ArgumentException.
        ''' </summary>
        Public Overloads Sub AddPlantillaRecepcionProgRow(ByVal row As PlantillaRecepcionProgRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row from forty-one values in one call, so no column starts as DBNull.
        ''' Codigo must not already be used in the table.
        ''' </summary>
        Public Overloads Function AddPlantillaRecepcionProgRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal ER_unico As Boolean, ByVal ER_semanal As Boolean, ByVal D1 As Boolean, ByVal D2 As Boolean, ByVal D3 As Boolean, ByVal D4 As Boolean, ByVal D5 As Boolean, ByVal D6 As Boolean, ByVal D7 As Boolean, ByVal D8 As Boolean, ByVal D9 As Boolean, ByVal D10 As Boolean, ByVal D11 As Boolean, ByVal D12 As Boolean, ByVal D13 As Boolean, ByVal D14 As Boolean, ByVal D15 As Boolean, ByVal D16 As Boolean, ByVal D17 As Boolean, ByVal D18 As Boolean, ByVal D19 As Boolean, ByVal D20 As Boolean, ByVal D21 As Boolean, ByVal D22 As Boolean, ByVal D23 As Boolean, ByVal D24 As Boolean, ByVal D25 As Boolean, ByVal D26 As Boolean, ByVal D27 As Boolean, ByVal D28 As Boolean, ByVal D29 As Boolean, ByVal D30 As Boolean, ByVal D31 As Boolean, ByVal Hora_ini As Date, ByVal Hora_fin As Date, ByVal Intervalo As Decimal, ByVal MostrarProceso As Boolean, ByVal RecepcionAlIniciar As Boolean, ByVal Ventas As Boolean) As PlantillaRecepcionProgRow
            Dim rowPlantillaRecepcionProgRow As PlantillaRecepcionProgRow = CType(Me.NewRow,PlantillaRecepcionProgRow)
            ' Positions follow InitClass: Codigo 0, Descripcion 1, ER_unico 2, ER_semanal 3, then
            ' day n at 3 + n (D1 at 4, D31 at 34), Hora_ini 35, Hora_fin 36, Intervalo 37,
            ' MostrarProceso 38, RecepcionAlIniciar 39 and Ventas 40. Swapping two Boolean
            ' arguments still compiles but moves a day flag.
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, ER_unico, ER_semanal, D1, D2, D3, D4, D5, D6, D7, D8, D9, D10, D11, D12, D13, D14, D15, D16, D17, D18, D19, D20, D21, D22, D23, D24, D25, D26, D27, D28, D29, D30, D31, Hora_ini, Hora_fin, Intervalo, MostrarProceso, RecepcionAlIniciar, Ventas}
            rowPlantillaRecepcionProgRow.ItemArray = columnValuesArray
            ' Rows.Add checks the primary key while EnforceConstraints is True. A duplicate Codigo
            ' raises ConstraintException and the row is not added.
            Me.Rows.Add(rowPlantillaRecepcionProgRow)
            Return rowPlantillaRecepcionProgRow
        End Function

        ''' <summary>
        ''' Searches by primary key. For example, FindByCodigo(3) returns the row whose Codigo is 3,
        ''' or Nothing when there is none. A row marked Deleted can still be found until its
        ''' deletion is accepted.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As PlantillaRecepcionProgRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PlantillaRecepcionProgRow)
        End Function

        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and copies columns and
        ''' constraints without rows; InitVars then rebinds the forty-one column fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillaRecepcionProgDataTable = CType(MyBase.Clone,PlantillaRecepcionProgDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes clones and other base-created copies PlantillaRecepcionProgDataTable rather than
        ''' plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillaRecepcionProgDataTable()
        End Function

        ''' <summary>
        ''' Looks every column up by name. A missing name leaves that field Nothing, and the
        ''' matching row property then cannot reach its column.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnER_unico = MyBase.Columns("ER_unico")
            Me.columnER_semanal = MyBase.Columns("ER_semanal")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnD4 = MyBase.Columns("D4")
            Me.columnD5 = MyBase.Columns("D5")
            Me.columnD6 = MyBase.Columns("D6")
            Me.columnD7 = MyBase.Columns("D7")
            Me.columnD8 = MyBase.Columns("D8")
            Me.columnD9 = MyBase.Columns("D9")
            Me.columnD10 = MyBase.Columns("D10")
            Me.columnD11 = MyBase.Columns("D11")
            Me.columnD12 = MyBase.Columns("D12")
            Me.columnD13 = MyBase.Columns("D13")
            Me.columnD14 = MyBase.Columns("D14")
            Me.columnD15 = MyBase.Columns("D15")
            Me.columnD16 = MyBase.Columns("D16")
            Me.columnD17 = MyBase.Columns("D17")
            Me.columnD18 = MyBase.Columns("D18")
            Me.columnD19 = MyBase.Columns("D19")
            Me.columnD20 = MyBase.Columns("D20")
            Me.columnD21 = MyBase.Columns("D21")
            Me.columnD22 = MyBase.Columns("D22")
            Me.columnD23 = MyBase.Columns("D23")
            Me.columnD24 = MyBase.Columns("D24")
            Me.columnD25 = MyBase.Columns("D25")
            Me.columnD26 = MyBase.Columns("D26")
            Me.columnD27 = MyBase.Columns("D27")
            Me.columnD28 = MyBase.Columns("D28")
            Me.columnD29 = MyBase.Columns("D29")
            Me.columnD30 = MyBase.Columns("D30")
            Me.columnD31 = MyBase.Columns("D31")
            Me.columnHora_ini = MyBase.Columns("Hora_ini")
            Me.columnHora_fin = MyBase.Columns("Hora_fin")
            Me.columnIntervalo = MyBase.Columns("Intervalo")
            Me.columnMostrarProceso = MyBase.Columns("MostrarProceso")
            Me.columnRecepcionAlIniciar = MyBase.Columns("RecepcionAlIniciar")
            Me.columnVentas = MyBase.Columns("Ventas")
        End Sub

        ''' <summary>
        ''' Creates the columns in the order that fixes ItemArray positions, then the key. All
        ''' columns except Codigo accept DBNull, and none has a default value.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnER_unico = New Global.System.Data.DataColumn("ER_unico", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER_unico)
            Me.columnER_semanal = New Global.System.Data.DataColumn("ER_semanal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnER_semanal)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnD4 = New Global.System.Data.DataColumn("D4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD4)
            Me.columnD5 = New Global.System.Data.DataColumn("D5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD5)
            Me.columnD6 = New Global.System.Data.DataColumn("D6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD6)
            Me.columnD7 = New Global.System.Data.DataColumn("D7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD7)
            Me.columnD8 = New Global.System.Data.DataColumn("D8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD8)
            Me.columnD9 = New Global.System.Data.DataColumn("D9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD9)
            Me.columnD10 = New Global.System.Data.DataColumn("D10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD10)
            Me.columnD11 = New Global.System.Data.DataColumn("D11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD11)
            Me.columnD12 = New Global.System.Data.DataColumn("D12", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD12)
            Me.columnD13 = New Global.System.Data.DataColumn("D13", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD13)
            Me.columnD14 = New Global.System.Data.DataColumn("D14", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD14)
            Me.columnD15 = New Global.System.Data.DataColumn("D15", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD15)
            Me.columnD16 = New Global.System.Data.DataColumn("D16", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD16)
            Me.columnD17 = New Global.System.Data.DataColumn("D17", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD17)
            Me.columnD18 = New Global.System.Data.DataColumn("D18", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD18)
            Me.columnD19 = New Global.System.Data.DataColumn("D19", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD19)
            Me.columnD20 = New Global.System.Data.DataColumn("D20", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD20)
            Me.columnD21 = New Global.System.Data.DataColumn("D21", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD21)
            Me.columnD22 = New Global.System.Data.DataColumn("D22", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD22)
            Me.columnD23 = New Global.System.Data.DataColumn("D23", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD23)
            Me.columnD24 = New Global.System.Data.DataColumn("D24", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD24)
            Me.columnD25 = New Global.System.Data.DataColumn("D25", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD25)
            Me.columnD26 = New Global.System.Data.DataColumn("D26", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD26)
            Me.columnD27 = New Global.System.Data.DataColumn("D27", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD27)
            Me.columnD28 = New Global.System.Data.DataColumn("D28", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD28)
            Me.columnD29 = New Global.System.Data.DataColumn("D29", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD29)
            Me.columnD30 = New Global.System.Data.DataColumn("D30", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD30)
            Me.columnD31 = New Global.System.Data.DataColumn("D31", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD31)
            Me.columnHora_ini = New Global.System.Data.DataColumn("Hora_ini", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_ini)
            Me.columnHora_fin = New Global.System.Data.DataColumn("Hora_fin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_fin)
            Me.columnIntervalo = New Global.System.Data.DataColumn("Intervalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalo)
            Me.columnMostrarProceso = New Global.System.Data.DataColumn("MostrarProceso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarProceso)
            Me.columnRecepcionAlIniciar = New Global.System.Data.DataColumn("RecepcionAlIniciar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecepcionAlIniciar)
            Me.columnVentas = New Global.System.Data.DataColumn("Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVentas)
            ' The final argument True makes Constraint1 the table's primary key, which is what
            ' Rows.Find in FindByCodigo needs. Without it, Find would raise
            ' MissingPrimaryKeyException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' A row whose Codigo is DBNull is rejected with NoNullAllowedException when it is
            ' added. Rows from NewPlantillaRecepcionProgRow start with Codigo unset, so set it
            ' before adding the row.
            Me.columnCodigo.AllowDBNull = false
            ' Codigo is already unique through Constraint1, so this keeps that state rather than
            ' adding a second constraint.
            Me.columnCodigo.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull, Codigo included. It joins Rows only
        ''' through AddPlantillaRecepcionProgRow.
        ''' </summary>
        Public Function NewPlantillaRecepcionProgRow() As PlantillaRecepcionProgRow
            Return CType(Me.NewRow,PlantillaRecepcionProgRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row of the table is a PlantillaRecepcionProgRow and the
        ''' casts in Item, FindByCodigo and the event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillaRecepcionProgRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillaRecepcionProgRow)
        End Function

        ''' <summary>
        ''' Calls the base first, so handlers of the untyped RowChanged run before
        ''' PlantillaRecepcionProgRowChanged handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillaRecepcionProgRowChanged(Me, New PlantillaRecepcionProgRowChangeEvent(CType(e.Row,PlantillaRecepcionProgRow), e.Action))
        End Sub

        ''' <summary>
        ''' If a RowChanging handler throws, the change is not applied and the typed event is not
        ''' raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillaRecepcionProgRowChanging(Me, New PlantillaRecepcionProgRowChangeEvent(CType(e.Row,PlantillaRecepcionProgRow), e.Action))
        End Sub

        ''' <summary>
        ''' The row here is already Deleted, so its current values can no longer be read through the
        ''' typed properties.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillaRecepcionProgRowDeleted(Me, New PlantillaRecepcionProgRowChangeEvent(CType(e.Row,PlantillaRecepcionProgRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the deletion, while the row's values are still readable.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillaRecepcionProgRowDeleting(Me, New PlantillaRecepcionProgRowChangeEvent(CType(e.Row,PlantillaRecepcionProgRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row at once, as Delete followed by AcceptChanges would, so no
        ''' pending deletion remains to be saved. Call Delete on the row when the removal must reach
        ''' the database.
        ''' </summary>
        Public Sub RemovePlantillaRecepcionProgRow(ByVal row As PlantillaRecepcionProgRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlantillaRecepcionProgRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the typed owning table, so the forty-one properties reach their columns without
        ''' casting Table each time.
        ''' </summary>
        Private tablePlantillaRecepcionProg As PlantillaRecepcionProgDataTable

        ''' <summary>
        ''' Only the table's NewRowFromBuilder calls this, so the cast always finds a
        ''' PlantillaRecepcionProgDataTable.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillaRecepcionProg = CType(Me.Table,PlantillaRecepcionProgDataTable)
        End Sub

        ''' <summary>
        ''' Unlike the other getters, this one does not wrap the cast. On a new row whose Codigo is
        ''' still DBNull, the InvalidCastException reaches the caller as is. Once the row is in the
        ''' table, Codigo always has a value.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tablePlantillaRecepcionProg.CodigoColumn),Decimal)
            End Get
            Set
                ' Changing Codigo on a row already in the table is checked against the key; a
                ' value another row already uses raises ConstraintException.
                Me(Me.tablePlantillaRecepcionProg.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull cell fails the cast to String, and the exception is rethrown as
        ''' StrongTypingException. Test IsDescripcionNull first when the value may be unset.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Throws on DBNull instead of returning False, so an unset flag is distinguishable from
        ''' False through IsER_unicoNull.
        ''' </summary>
        Public Property ER_unico() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.ER_unicoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ER_unico' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.ER_unicoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull rule as ER_unico. The getter does not consult D1 to D31, and they do not
        ''' consult it.
        ''' </summary>
        Public Property ER_semanal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.ER_semanalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ER_semanal' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.ER_semanalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reads the day 1 flag. It throws StrongTypingException when the cell is DBNull, which is
        ''' the case in a fresh row until it is set.
        ''' </summary>
        Public Property D1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D1Column) = value
            End Set
        End Property

        Public Property D2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D2Column) = value
            End Set
        End Property

        Public Property D3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D3Column) = value
            End Set
        End Property

        Public Property D4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D4' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D4Column) = value
            End Set
        End Property

        Public Property D5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D5' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D5Column) = value
            End Set
        End Property

        Public Property D6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D6' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D6Column) = value
            End Set
        End Property

        ''' <summary>
        ''' D7 is the last column the weekly case uses. The property itself behaves exactly like
        ''' every other day property.
        ''' </summary>
        Public Property D7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D7' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D7Column) = value
            End Set
        End Property

        ''' <summary>
        ''' From D8 onwards the properties are stored and read whatever ER_semanal holds; the row
        ''' does not clear or check them.
        ''' </summary>
        Public Property D8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D8' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D8Column) = value
            End Set
        End Property

        Public Property D9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D9' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D9Column) = value
            End Set
        End Property

        Public Property D10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D10' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D10Column) = value
            End Set
        End Property

        Public Property D11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D11' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D11Column) = value
            End Set
        End Property

        Public Property D12() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D12Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D12' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D12Column) = value
            End Set
        End Property

        Public Property D13() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D13Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D13' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D13Column) = value
            End Set
        End Property

        Public Property D14() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D14Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D14' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D14Column) = value
            End Set
        End Property

        Public Property D15() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D15Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D15' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D15Column) = value
            End Set
        End Property

        Public Property D16() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D16Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D16' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D16Column) = value
            End Set
        End Property

        Public Property D17() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D17Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D17' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D17Column) = value
            End Set
        End Property

        Public Property D18() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D18Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D18' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D18Column) = value
            End Set
        End Property

        Public Property D19() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D19Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D19' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D19Column) = value
            End Set
        End Property

        Public Property D20() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D20Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D20' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D20Column) = value
            End Set
        End Property

        Public Property D21() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D21Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D21' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D21Column) = value
            End Set
        End Property

        Public Property D22() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D22Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D22' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D22Column) = value
            End Set
        End Property

        Public Property D23() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D23Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D23' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D23Column) = value
            End Set
        End Property

        Public Property D24() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D24Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D24' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D24Column) = value
            End Set
        End Property

        Public Property D25() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D25Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D25' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D25Column) = value
            End Set
        End Property

        Public Property D26() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D26Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D26' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D26Column) = value
            End Set
        End Property

        Public Property D27() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D27Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D27' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D27Column) = value
            End Set
        End Property

        Public Property D28() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D28Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D28' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D28Column) = value
            End Set
        End Property

        ''' <summary>
        ''' D29, D30 and D31 are stored like any other day. Nothing here checks whether a given
        ''' month has that day.
        ''' </summary>
        Public Property D29() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D29Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D29' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D29Column) = value
            End Set
        End Property

        Public Property D30() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D30Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D30' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D30Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Last day property; its column is ordinal 34 in ItemArray.
        ''' </summary>
        Public Property D31() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.D31Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D31' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.D31Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Date getter that throws on DBNull rather than returning a default date. The whole Date
        ''' value is stored as set, with no trimming to a time of day.
        ''' </summary>
        Public Property Hora_ini() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.Hora_iniColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_ini' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.Hora_iniColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same rule as Hora_ini; no ordering against Hora_ini is enforced on set.
        ''' </summary>
        Public Property Hora_fin() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.Hora_finColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_fin' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.Hora_finColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Decimal getter that throws on DBNull. The setter stores any value, including zero or a
        ''' negative one.
        ''' </summary>
        Public Property Intervalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.IntervaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Intervalo' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.IntervaloColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Boolean getter that throws on DBNull; IsMostrarProcesoNull tells an unset value apart
        ''' from False.
        ''' </summary>
        Public Property MostrarProceso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.MostrarProcesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarProceso' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.MostrarProcesoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as MostrarProceso for the RecepcionAlIniciar column.
        ''' </summary>
        Public Property RecepcionAlIniciar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.RecepcionAlIniciarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RecepcionAlIniciar' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.RecepcionAlIniciarColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Ventas is a Boolean column of this table, separate from the Ventas column of RapportTEC.
        ''' </summary>
        Public Property Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaRecepcionProg.VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ventas' in table 'PlantillaRecepcionProg' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaRecepcionProg.VentasColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No such pair exists for Codigo, because that column rejects DBNull.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; reading Descripcion afterwards throws StrongTypingException.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tablePlantillaRecepcionProg.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsER_unicoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.ER_unicoColumn)
        End Function

        Public Sub SetER_unicoNull()
            Me(Me.tablePlantillaRecepcionProg.ER_unicoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsER_semanalNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.ER_semanalColumn)
        End Function

        Public Sub SetER_semanalNull()
            Me(Me.tablePlantillaRecepcionProg.ER_semanalColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The day test methods and setters follow one pattern: IsDnNull checks for DBNull and
        ''' SetDnNull stores it, for n from 1 to 31.
        ''' </summary>
        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D1Column)
        End Function

        ''' <summary>
        ''' Clearing a day stores DBNull rather than False, so the D1 getter throws afterwards
        ''' instead of reporting False.
        ''' </summary>
        Public Sub SetD1Null()
            Me(Me.tablePlantillaRecepcionProg.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tablePlantillaRecepcionProg.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tablePlantillaRecepcionProg.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD4Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D4Column)
        End Function

        Public Sub SetD4Null()
            Me(Me.tablePlantillaRecepcionProg.D4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD5Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D5Column)
        End Function

        Public Sub SetD5Null()
            Me(Me.tablePlantillaRecepcionProg.D5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD6Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D6Column)
        End Function

        Public Sub SetD6Null()
            Me(Me.tablePlantillaRecepcionProg.D6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD7Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D7Column)
        End Function

        Public Sub SetD7Null()
            Me(Me.tablePlantillaRecepcionProg.D7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD8Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D8Column)
        End Function

        Public Sub SetD8Null()
            Me(Me.tablePlantillaRecepcionProg.D8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD9Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D9Column)
        End Function

        Public Sub SetD9Null()
            Me(Me.tablePlantillaRecepcionProg.D9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD10Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D10Column)
        End Function

        Public Sub SetD10Null()
            Me(Me.tablePlantillaRecepcionProg.D10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD11Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D11Column)
        End Function

        Public Sub SetD11Null()
            Me(Me.tablePlantillaRecepcionProg.D11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD12Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D12Column)
        End Function

        Public Sub SetD12Null()
            Me(Me.tablePlantillaRecepcionProg.D12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD13Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D13Column)
        End Function

        Public Sub SetD13Null()
            Me(Me.tablePlantillaRecepcionProg.D13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD14Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D14Column)
        End Function

        Public Sub SetD14Null()
            Me(Me.tablePlantillaRecepcionProg.D14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD15Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D15Column)
        End Function

        Public Sub SetD15Null()
            Me(Me.tablePlantillaRecepcionProg.D15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD16Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D16Column)
        End Function

        Public Sub SetD16Null()
            Me(Me.tablePlantillaRecepcionProg.D16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD17Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D17Column)
        End Function

        Public Sub SetD17Null()
            Me(Me.tablePlantillaRecepcionProg.D17Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD18Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D18Column)
        End Function

        Public Sub SetD18Null()
            Me(Me.tablePlantillaRecepcionProg.D18Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD19Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D19Column)
        End Function

        Public Sub SetD19Null()
            Me(Me.tablePlantillaRecepcionProg.D19Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD20Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D20Column)
        End Function

        Public Sub SetD20Null()
            Me(Me.tablePlantillaRecepcionProg.D20Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD21Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D21Column)
        End Function

        Public Sub SetD21Null()
            Me(Me.tablePlantillaRecepcionProg.D21Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD22Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D22Column)
        End Function

        Public Sub SetD22Null()
            Me(Me.tablePlantillaRecepcionProg.D22Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD23Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D23Column)
        End Function

        Public Sub SetD23Null()
            Me(Me.tablePlantillaRecepcionProg.D23Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD24Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D24Column)
        End Function

        Public Sub SetD24Null()
            Me(Me.tablePlantillaRecepcionProg.D24Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD25Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D25Column)
        End Function

        Public Sub SetD25Null()
            Me(Me.tablePlantillaRecepcionProg.D25Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD26Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D26Column)
        End Function

        Public Sub SetD26Null()
            Me(Me.tablePlantillaRecepcionProg.D26Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD27Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D27Column)
        End Function

        Public Sub SetD27Null()
            Me(Me.tablePlantillaRecepcionProg.D27Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD28Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D28Column)
        End Function

        Public Sub SetD28Null()
            Me(Me.tablePlantillaRecepcionProg.D28Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD29Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D29Column)
        End Function

        Public Sub SetD29Null()
            Me(Me.tablePlantillaRecepcionProg.D29Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD30Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D30Column)
        End Function

        Public Sub SetD30Null()
            Me(Me.tablePlantillaRecepcionProg.D30Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD31Null() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.D31Column)
        End Function

        ''' <summary>
        ''' Last day setter. It clears only D31 and leaves the other day columns untouched.
        ''' </summary>
        Public Sub SetD31Null()
            Me(Me.tablePlantillaRecepcionProg.D31Column) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' True while Hora_ini is unset, as in any row from NewPlantillaRecepcionProgRow until a
        ''' value is assigned.
        ''' </summary>
        Public Function IsHora_iniNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.Hora_iniColumn)
        End Function

        Public Sub SetHora_iniNull()
            Me(Me.tablePlantillaRecepcionProg.Hora_iniColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHora_finNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.Hora_finColumn)
        End Function

        Public Sub SetHora_finNull()
            Me(Me.tablePlantillaRecepcionProg.Hora_finColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIntervaloNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.IntervaloColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; reading Intervalo afterwards throws StrongTypingException.
        ''' </summary>
        Public Sub SetIntervaloNull()
            Me(Me.tablePlantillaRecepcionProg.IntervaloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMostrarProcesoNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.MostrarProcesoColumn)
        End Function

        Public Sub SetMostrarProcesoNull()
            Me(Me.tablePlantillaRecepcionProg.MostrarProcesoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRecepcionAlIniciarNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.RecepcionAlIniciarColumn)
        End Function

        Public Sub SetRecepcionAlIniciarNull()
            Me(Me.tablePlantillaRecepcionProg.RecepcionAlIniciarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsVentasNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaRecepcionProg.VentasColumn)
        End Function

        ''' <summary>
        ''' Clears Ventas to DBNull, allowed because every column except Codigo accepts nulls.
        ''' </summary>
        Public Sub SetVentasNull()
            Me(Me.tablePlantillaRecepcionProg.VentasColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments pairing a typed row with its DataRowAction. Both values are fixed at
    ''' construction and are read-only afterwards.
    ''' </summary>
    Public Class PlantillaRecepcionProgRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlantillaRecepcionProgRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Neither argument is checked; a Nothing row is passed through to handlers unchanged.
        ''' </summary>
        Public Sub New(ByVal row As PlantillaRecepcionProgRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlantillaRecepcionProgRow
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
