Option Strict Off
Option Explicit On

' Typed DataSet DsOpcionesDeEnvio, written in the designer's own shape;
' its tables and columns are those the POS's ShippingOptionsForm and SyncConsoleForm bind and read.

Partial Public Class DsOpcionesDeEnvio
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed references to the two tables; InitClass creates them and InitVars re-reads them by
    ''' name after Clone or after a table or relation is removed.
    ''' </summary>
    Private tablePlantillaEnvioCabecera As PlantillaEnvioCabeceraDataTable

    Private tablePlantillaEnvioLineas As PlantillaEnvioLineasDataTable

    ''' <summary>
    ''' Relation from header Codigo to line Codigo, used by GetPlantillaEnvioLineasRows on headers
    ''' and by the PlantillaEnvioCabeceraRow property of lines.
    ''' </summary>
    Private relationFK_PlantillaEnvioLineas_PlantillaEnvioCabecera As Global.System.Data.DataRelation

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode, starting at IncludeSchema;
    ''' InitClass assigns the same value again.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' The schema is built first, then one handler is attached to both the Tables and the Relations
    ''' collections so removing either kind of object refreshes the cached fields. EndInit closes
    ''' the initialization block only after the handlers are in place.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached header table; SchemaChanged sets it to Nothing if that table is removed.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillaEnvioCabecera() As PlantillaEnvioCabeceraDataTable
        Get
            Return Me.tablePlantillaEnvioCabecera
        End Get
    End Property

    ''' <summary>
    ''' Returns the cached lines table, refreshed by the same rule as the header table.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PlantillaEnvioLineas() As PlantillaEnvioLineasDataTable
        Get
            Return Me.tablePlantillaEnvioLineas
        End Get
    End Property

    ''' <summary>
    ''' Keeps the mode in this class's own field rather than the base one; Clone copies it into the
    ''' new set.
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
    ''' Both shadowing properties return the base collections unchanged, so callers get the same
    ''' objects either way.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Builds the same tables and relation as the constructor inside its own BeginInit/EndInit
    ''' block; the base DataSet calls this override when it initializes a derived set itself.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' After the base copy, InitVars rebinds the copy's table, column and relation fields by name,
    ''' so its typed accessors and the relation field point at its own objects.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsOpcionesDeEnvio = CType(MyBase.Clone,DsOpcionesDeEnvio)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Each table is found by name and, when initTable is True and the table exists, its column
    ''' fields are rebound; the relation is looked up last. A missing table or relation leaves
    ''' Nothing in its field instead of raising an exception.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePlantillaEnvioCabecera = CType(MyBase.Tables("PlantillaEnvioCabecera"),PlantillaEnvioCabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantillaEnvioCabecera) Is Nothing) Then
                Me.tablePlantillaEnvioCabecera.InitVars
            End If
        End If
        Me.tablePlantillaEnvioLineas = CType(MyBase.Tables("PlantillaEnvioLineas"),PlantillaEnvioLineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePlantillaEnvioLineas) Is Nothing) Then
                Me.tablePlantillaEnvioLineas.InitVars
            End If
        End If
        Me.relationFK_PlantillaEnvioLineas_PlantillaEnvioCabecera = Me.Relations("FK_PlantillaEnvioLineas_PlantillaEnvioCabecera")
    End Sub

    ''' <summary>
    ''' Both tables must be added before the relation, since it references a column of each. The
    ''' relation joins header Codigo to line Codigo with createConstraints False, so no foreign key
    ''' constraint is made: a line whose Codigo has no header can be added, and deleting or
    ''' renumbering a header does not cascade to its lines. The relation still drives the parent and
    ''' child row lookups.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsOpcionesDeEnvio"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsOpcionesDeEnvio.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePlantillaEnvioCabecera = New PlantillaEnvioCabeceraDataTable()
        MyBase.Tables.Add(Me.tablePlantillaEnvioCabecera)
        Me.tablePlantillaEnvioLineas = New PlantillaEnvioLineasDataTable()
        MyBase.Tables.Add(Me.tablePlantillaEnvioLineas)
        Me.relationFK_PlantillaEnvioLineas_PlantillaEnvioCabecera = New Global.System.Data.DataRelation("FK_PlantillaEnvioLineas_PlantillaEnvioCabecera", New Global.System.Data.DataColumn() {Me.tablePlantillaEnvioCabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePlantillaEnvioLineas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_PlantillaEnvioLineas_PlantillaEnvioCabecera)
    End Sub

    ''' <summary>
    ''' Handles CollectionChanged of both collections; only Remove triggers a refresh, and InitVars
    ''' with its default also rebinds the column fields of the tables still present.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the header table's four row events; the argument carries the typed row and its
    ''' DataRowAction.
    ''' </summary>
    Public Delegate Sub PlantillaEnvioCabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillaEnvioCabeceraRowChangeEvent)

    Partial Public Class PlantillaEnvioCabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaEnvioCabeceraRow)

        ''' <summary>
        ''' Column fields set by InitClass and rebound by name in InitVars; CodigoColumn is also the
        ''' parent column of the relation.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        ''' <summary>
        ''' Naming the table before InitClass gives the set's InitVars the name it looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillaEnvioCabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an untyped table, taking CaseSensitive, Locale and
        ''' Namespace only where they differ from its DataSet; the source table must belong to a
        ''' DataSet.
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
        ''' Includes rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Zero-based; an index outside 0 to Count-1 throws from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillaEnvioCabeceraRow
            Get
                Return CType(Me.Rows(index),PlantillaEnvioCabeceraRow)
            End Get
        End Property

        Public Event PlantillaEnvioCabeceraRowChanging As PlantillaEnvioCabeceraRowChangeEventHandler

        Public Event PlantillaEnvioCabeceraRowChanged As PlantillaEnvioCabeceraRowChangeEventHandler

        Public Event PlantillaEnvioCabeceraRowDeleting As PlantillaEnvioCabeceraRowChangeEventHandler

        Public Event PlantillaEnvioCabeceraRowDeleted As PlantillaEnvioCabeceraRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row; the unique Codigo key is checked when it joins the table.
        ''' </summary>
        Public Overloads Sub AddPlantillaEnvioCabeceraRow(ByVal row As PlantillaEnvioCabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go by position in column order, Codigo then Descripcion. Adding the same Codigo
        ''' twice fails on the second call with a constraint error, for example two calls with
        ''' Codigo 3.
        ''' </summary>
        Public Overloads Function AddPlantillaEnvioCabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As PlantillaEnvioCabeceraRow
            Dim rowPlantillaEnvioCabeceraRow As PlantillaEnvioCabeceraRow = CType(Me.NewRow,PlantillaEnvioCabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowPlantillaEnvioCabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantillaEnvioCabeceraRow)
            Return rowPlantillaEnvioCabeceraRow
        End Function

        ''' <summary>
        ''' Searches by the primary key declared in InitClass and returns Nothing when no row
        ''' matches, for example FindByCodigo(7) on a table holding only Codigo 3 and 5.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As PlantillaEnvioCabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PlantillaEnvioCabeceraRow)
        End Function

        ''' <summary>
        ''' InitVars rebinds the copy's column fields by name after the base copy.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillaEnvioCabeceraDataTable = CType(MyBase.Clone,PlantillaEnvioCabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create copies of this typed table, keeping the cast in Clone valid.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillaEnvioCabeceraDataTable()
        End Function

        ''' <summary>
        ''' A column name that is not present leaves its field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' The UniqueConstraint is created with isPrimaryKey True, which makes Codigo the table's
        ''' primary key and enables FindByCodigo; AllowDBNull False and Unique True state the same
        ''' rule on the column. Descripcion keeps the defaults and may hold DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row that must be given a Codigo before it is added.
        ''' </summary>
        Public Function NewPlantillaEnvioCabeceraRow() As PlantillaEnvioCabeceraRow
            Return CType(Me.NewRow,PlantillaEnvioCabeceraRow)
        End Function

        ''' <summary>
        ''' Makes the base NewRow produce typed header rows, on which the casts in this class
        ''' depend.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillaEnvioCabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillaEnvioCabeceraRow)
        End Function

        ''' <summary>
        ''' Base handling runs first, then the typed event; the following three overrides keep that
        ''' order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillaEnvioCabeceraRowChanged(Me, New PlantillaEnvioCabeceraRowChangeEvent(CType(e.Row,PlantillaEnvioCabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillaEnvioCabeceraRowChanging(Me, New PlantillaEnvioCabeceraRowChangeEvent(CType(e.Row,PlantillaEnvioCabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillaEnvioCabeceraRowDeleted(Me, New PlantillaEnvioCabeceraRowChangeEvent(CType(e.Row,PlantillaEnvioCabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillaEnvioCabeceraRowDeleting(Me, New PlantillaEnvioCabeceraRowChangeEvent(CType(e.Row,PlantillaEnvioCabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the header outright; its lines stay in the lines table because the relation
        ''' carries no constraint.
        ''' </summary>
        Public Sub RemovePlantillaEnvioCabeceraRow(ByVal row As PlantillaEnvioCabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlantillaEnvioCabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Typed table captured at construction so the properties read their columns through typed
        ''' fields.
        ''' </summary>
        Private tablePlantillaEnvioCabecera As PlantillaEnvioCabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillaEnvioCabecera = CType(Me.Table,PlantillaEnvioCabeceraDataTable)
        End Sub

        ''' <summary>
        ''' No Try here: a row in the table cannot hold DBNull in Codigo, so a DBNull read can only
        ''' come from a detached row not yet given one, and it surfaces as InvalidCastException.
        ''' Changing a header's Codigo leaves its lines' Codigo unchanged, so they stop appearing
        ''' under it.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tablePlantillaEnvioCabecera.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePlantillaEnvioCabecera.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading DBNull is rethrown as StrongTypingException; check IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlantillaEnvioCabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PlantillaEnvioCabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlantillaEnvioCabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePlantillaEnvioCabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            ' Allowed because Descripcion accepts DBNull; afterwards its getter throws until a
            ' value is set.
            Me(Me.tablePlantillaEnvioCabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Looks the relation up by name on each call. When it is absent the result is a
        ''' zero-length array (upper bound -1), not Nothing, so callers can loop without a null
        ''' check. Otherwise it returns the lines whose Codigo equals this header's, for example
        ''' lines (5,1,2) and (5,2,1) for header 5.
        ''' </summary>
        Public Function GetPlantillaEnvioLineasRows() As PlantillaEnvioLineasRow()
            If (Me.Table.ChildRelations("FK_PlantillaEnvioLineas_PlantillaEnvioCabecera") Is Nothing) Then
                Return New PlantillaEnvioLineasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PlantillaEnvioLineas_PlantillaEnvioCabecera")),PlantillaEnvioLineasRow())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Argument of the header row events, fixed at construction and read-only afterwards.
    ''' </summary>
    Public Class PlantillaEnvioCabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlantillaEnvioCabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlantillaEnvioCabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlantillaEnvioCabeceraRow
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
    ''' Signature of the lines table's four row events.
    ''' </summary>
    Public Delegate Sub PlantillaEnvioLineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PlantillaEnvioLineasRowChangeEvent)

    Partial Public Class PlantillaEnvioLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlantillaEnvioLineasRow)

        ''' <summary>
        ''' Column fields for the three key parts; Codigo is also the child column of the relation.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnOpcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PlantillaEnvioLineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as the header table's constructor; the source table must belong to a
        ''' DataSet.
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

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property OpcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted until AcceptChanges removes them.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PlantillaEnvioLineasRow
            Get
                Return CType(Me.Rows(index),PlantillaEnvioLineasRow)
            End Get
        End Property

        Public Event PlantillaEnvioLineasRowChanging As PlantillaEnvioLineasRowChangeEventHandler

        Public Event PlantillaEnvioLineasRowChanged As PlantillaEnvioLineasRowChangeEventHandler

        Public Event PlantillaEnvioLineasRowDeleting As PlantillaEnvioLineasRowChangeEventHandler

        Public Event PlantillaEnvioLineasRowDeleted As PlantillaEnvioLineasRowChangeEventHandler

        Public Overloads Sub AddPlantillaEnvioLineasRow(ByVal row As PlantillaEnvioLineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go by position as Codigo, Tipo, Opcion. The three together form the key: (5,1,2)
        ''' followed by (5,1,3) is accepted, while a second (5,1,2) fails. The Codigo need not match
        ''' any header.
        ''' </summary>
        Public Overloads Function AddPlantillaEnvioLineasRow(ByVal Codigo As Decimal, ByVal Tipo As Integer, ByVal Opcion As Integer) As PlantillaEnvioLineasRow
            Dim rowPlantillaEnvioLineasRow As PlantillaEnvioLineasRow = CType(Me.NewRow,PlantillaEnvioLineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Tipo, Opcion}
            rowPlantillaEnvioLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPlantillaEnvioLineasRow)
            Return rowPlantillaEnvioLineasRow
        End Function

        ''' <summary>
        ''' The array order must match the key's column order, Codigo, Tipo, Opcion; returns Nothing
        ''' when no line has all three values.
        ''' </summary>
        Public Function FindByCodigoTipoOpcion(ByVal Codigo As Decimal, ByVal Tipo As Integer, ByVal Opcion As Integer) As PlantillaEnvioLineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Tipo, Opcion}),PlantillaEnvioLineasRow)
        End Function

        ''' <summary>
        ''' InitVars rebinds the copy's three column fields by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlantillaEnvioLineasDataTable = CType(MyBase.Clone,PlantillaEnvioLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlantillaEnvioLineasDataTable()
        End Function

        ''' <summary>
        ''' A column name that is not present leaves its field Nothing, and the matching property
        ''' then fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnOpcion = MyBase.Columns("Opcion")
        End Sub

        ''' <summary>
        ''' The three-column UniqueConstraint with isPrimaryKey True becomes the table's key and
        ''' enables FindByCodigoTipoOpcion; each part is non-null, so one Codigo can appear in many
        ''' lines with different Tipo and Opcion values.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnOpcion = New Global.System.Data.DataColumn("Opcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnTipo, Me.columnOpcion}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
            Me.columnOpcion.AllowDBNull = false
        End Sub

        Public Function NewPlantillaEnvioLineasRow() As PlantillaEnvioLineasRow
            Return CType(Me.NewRow,PlantillaEnvioLineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlantillaEnvioLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlantillaEnvioLineasRow)
        End Function

        ''' <summary>
        ''' Base handling runs first, then the typed event; the following three overrides keep that
        ''' order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PlantillaEnvioLineasRowChanged(Me, New PlantillaEnvioLineasRowChangeEvent(CType(e.Row,PlantillaEnvioLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PlantillaEnvioLineasRowChanging(Me, New PlantillaEnvioLineasRowChangeEvent(CType(e.Row,PlantillaEnvioLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PlantillaEnvioLineasRowDeleted(Me, New PlantillaEnvioLineasRowChangeEvent(CType(e.Row,PlantillaEnvioLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PlantillaEnvioLineasRowDeleting(Me, New PlantillaEnvioLineasRowChangeEvent(CType(e.Row,PlantillaEnvioLineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the line outright; the header it pointed to is unaffected.
        ''' </summary>
        Public Sub RemovePlantillaEnvioLineasRow(ByVal row As PlantillaEnvioLineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PlantillaEnvioLineasRow
        Inherits Global.System.Data.DataRow

        Private tablePlantillaEnvioLineas As PlantillaEnvioLineasDataTable

        ''' <summary>
        ''' Rows are built by the lines table's NewRowFromBuilder, so this cast finds the typed
        ''' table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlantillaEnvioLineas = CType(Me.Table,PlantillaEnvioLineasDataTable)
        End Sub

        ''' <summary>
        ''' Codigo is also the relation's child key, so assigning another header's Codigo moves the
        ''' line under that header. No Try is needed for rows in the table, since the column rejects
        ''' DBNull there.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tablePlantillaEnvioLineas.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePlantillaEnvioLineas.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo and Opcion are non-null key parts; changing either must keep the Codigo, Tipo,
        ''' Opcion combination unique.
        ''' </summary>
        Public Property Tipo() As Integer
            Get
                Return CType(Me(Me.tablePlantillaEnvioLineas.TipoColumn),Integer)
            End Get
            Set
                Me(Me.tablePlantillaEnvioLineas.TipoColumn) = value
            End Set
        End Property

        Public Property Opcion() As Integer
            Get
                Return CType(Me(Me.tablePlantillaEnvioLineas.OpcionColumn),Integer)
            End Get
            Set
                Me(Me.tablePlantillaEnvioLineas.OpcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns the header whose Codigo matches this line, or Nothing when none
        ''' exists, since no constraint requires one. The setter goes through SetParentRow, which
        ''' copies the header's Codigo into this line.
        ''' </summary>
        Public Property PlantillaEnvioCabeceraRow() As PlantillaEnvioCabeceraRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PlantillaEnvioLineas_PlantillaEnvioCabecera")),PlantillaEnvioCabeceraRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PlantillaEnvioLineas_PlantillaEnvioCabecera"))
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Argument of the line row events, holding the typed row and its action, read-only after
    ''' construction.
    ''' </summary>
    Public Class PlantillaEnvioLineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PlantillaEnvioLineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PlantillaEnvioLineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PlantillaEnvioLineasRow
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
