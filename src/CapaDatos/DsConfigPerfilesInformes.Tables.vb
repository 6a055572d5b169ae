Option Strict Off
Option Explicit On

' Typed DataSet DsConfigPerfilesInformes, written in the designer's own shape;
' its tables and columns are those the POS's ReportProfileConfigForm bind and read.

Partial Public Class DsConfigPerfilesInformes
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the header table, created in InitClass and re-read by name in InitVars;
    ''' the typed property below returns it without looking it up again.
    ''' </summary>
    Private tablePerfilInformes_Cabecera As PerfilInformes_CabeceraDataTable

    ''' <summary>
    ''' Cached reference to the lines table. It follows the same create-then-rebind rule as the
    ''' header field, so after a clone or a table removal it only stays correct because InitVars
    ''' refreshes it.
    ''' </summary>
    Private tablePerfilInformes_Lineas As PerfilInformes_LineasDataTable

    ''' <summary>
    ''' Cached relation that joins header rows to line rows on Codigo. InitVars re-reads it by name,
    ''' so it becomes Nothing if the relation is removed from the Relations collection.
    ''' </summary>
    Private relationFK_PerfilInformes_Lineas_PerfilInformes_Cabecera As Global.System.Data.DataRelation

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It is a plain field rather than
    ''' schema, so Clone has to copy it across by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the full schema, then listens for tables or relations being removed so the cached
    ''' fields can be refreshed.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' InitClass runs between BeginInit and EndInit so that adding the tables, constraints and
        ' relation is treated as one initialisation batch.
        Me.BeginInit
        Me.InitClass
        ' The same handler watches both collections. It is attached after InitClass, so the Add
        ' calls made while building the schema never reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerfilInformes_Cabecera() As PerfilInformes_CabeceraDataTable
        Get
            Return Me.tablePerfilInformes_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PerfilInformes_Lineas() As PerfilInformes_LineasDataTable
        Get
            Return Me.tablePerfilInformes_Lineas
        End Get
    End Property

    ''' <summary>
    ''' Overridden only to keep the value in a local field. Both the field default and InitClass
    ''' start it at IncludeSchema.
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
    ''' Shadows the base property but returns the same collection; it exists so the typed class
    ''' exposes Tables with its own attributes.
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
    ''' Rebuilds the schema with the same BeginInit/InitClass/EndInit steps as the public
    ''' constructor, but does not attach the SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the structure without rows. The copy's cached fields must then be
    ''' rebound to the tables it actually holds, and the serialization mode is carried over because
    ''' it is not part of the copied schema.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigPerfilesInformes = CType(MyBase.Clone,DsConfigPerfilesInformes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that rebinds the dataset fields and also has each table rebind its column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks each table up by name and casts it to the typed class. A missing table leaves the
    ''' field Nothing and skips the inner InitVars, while a same-named table of another class makes
    ''' the CType throw InvalidCastException.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePerfilInformes_Cabecera = CType(MyBase.Tables("PerfilInformes_Cabecera"),PerfilInformes_CabeceraDataTable)
        ' Passing False refreshes only the dataset-level fields and leaves each table's cached
        ' columns as they are.
        If (initTable = true) Then
            If (Not (Me.tablePerfilInformes_Cabecera) Is Nothing) Then
                Me.tablePerfilInformes_Cabecera.InitVars
            End If
        End If
        Me.tablePerfilInformes_Lineas = CType(MyBase.Tables("PerfilInformes_Lineas"),PerfilInformes_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerfilInformes_Lineas) Is Nothing) Then
                Me.tablePerfilInformes_Lineas.InitVars
            End If
        End If
        ' Uses the string indexer, so the field becomes Nothing rather than throwing when the
        ' relation is absent.
        Me.relationFK_PerfilInformes_Lineas_PerfilInformes_Cabecera = Me.Relations("FK_PerfilInformes_Lineas_PerfilInformes_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigPerfilesInformes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigPerfilesInformes.xsd"
        ' With constraints enforced, a duplicate Codigo in the header table, or a duplicate Codigo
        ' plus Linea pair in the lines table, raises ConstraintException as soon as the row is
        ' added.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Both tables must be in the Tables collection before the relation is created and added,
        ' because a DataRelation can only join columns of tables inside the same DataSet.
        Me.tablePerfilInformes_Cabecera = New PerfilInformes_CabeceraDataTable()
        MyBase.Tables.Add(Me.tablePerfilInformes_Cabecera)
        Me.tablePerfilInformes_Lineas = New PerfilInformes_LineasDataTable()
        MyBase.Tables.Add(Me.tablePerfilInformes_Lineas)
        ' The last argument False means no ForeignKeyConstraint is created. The relation is only
        ' used for navigation, so a line row whose Codigo has no header row is accepted, and
        ' removing a header leaves its lines in place.
        Me.relationFK_PerfilInformes_Lineas_PerfilInformes_Cabecera = New Global.System.Data.DataRelation("FK_PerfilInformes_Lineas_PerfilInformes_Cabecera", New Global.System.Data.DataColumn() {Me.tablePerfilInformes_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tablePerfilInformes_Lineas.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_PerfilInformes_Lineas_PerfilInformes_Cabecera)
    End Sub

    ''' <summary>
    ''' Only removals matter here: rebinding by name turns the cached field for a removed table or
    ''' relation into Nothing instead of leaving it pointing at an object no longer in the set.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub PerfilInformes_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As PerfilInformes_CabeceraRowChangeEvent)

    Partial Public Class PerfilInformes_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerfilInformes_CabeceraRow)

        ''' <summary>
        ''' Column references filled by InitClass for a new table, or by InitVars after cloning.
        ''' Every typed accessor on the row class reads through these fields.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, because InitVars on the dataset later finds
            ' this table by that exact name.
            Me.TableName = "PerfilInformes_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies per-table settings from an existing table only where they differ from that
        ''' table's DataSet. It reads table.DataSet, so the source table must belong to a DataSet.
        ''' No columns are created here; the column fields stay Nothing until InitVars runs.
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
        ''' Rows.Count also counts rows that are marked Deleted but not yet accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the index to the typed row. An index outside 0 to Count - 1 throws from
        ''' the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As PerfilInformes_CabeceraRow
            Get
                Return CType(Me.Rows(index),PerfilInformes_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events mirror the DataTable row events. They are raised by the On...
        ''' overrides below, after the base events.
        ''' </summary>
        Public Event PerfilInformes_CabeceraRowChanging As PerfilInformes_CabeceraRowChangeEventHandler

        Public Event PerfilInformes_CabeceraRowChanged As PerfilInformes_CabeceraRowChangeEventHandler

        Public Event PerfilInformes_CabeceraRowDeleting As PerfilInformes_CabeceraRowChangeEventHandler

        Public Event PerfilInformes_CabeceraRowDeleted As PerfilInformes_CabeceraRowChangeEventHandler

        Public Overloads Sub AddPerfilInformes_CabeceraRow(ByVal row As PerfilInformes_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The values are placed in ItemArray in the same order the columns were added in
        ''' InitClass, Codigo then Descripcion. Reordering the columns without changing this array
        ''' would put each value in the wrong column.
        ''' </summary>
        Public Overloads Function AddPerfilInformes_CabeceraRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As PerfilInformes_CabeceraRow
            Dim rowPerfilInformes_CabeceraRow As PerfilInformes_CabeceraRow = CType(Me.NewRow,PerfilInformes_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowPerfilInformes_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfilInformes_CabeceraRow)
            Return rowPerfilInformes_CabeceraRow
        End Function

        ''' <summary>
        ''' Relies on Constraint1 being the primary key on Codigo; Find throws if the table has no
        ''' primary key. It returns Nothing when no row has that Codigo, for example FindByCodigo(7)
        ''' on a table holding only 1 and 2.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As PerfilInformes_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),PerfilInformes_CabeceraRow)
        End Function

        ''' <summary>
        ''' After the base Clone builds the new table through CreateInstance, its column fields are
        ''' rebound by name to the columns the clone actually holds.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerfilInformes_CabeceraDataTable = CType(MyBase.Clone,PerfilInformes_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives the base Clone and Copy a typed instance to fill instead of a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerfilInformes_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Looks the columns up by name, so renaming a column in InitClass without changing it here
        ''' would leave the field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' The True argument makes this unique constraint the table's primary key. FindByCodigo
            ' depends on it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' Codigo can be neither DBNull nor repeated, which is why the row's Codigo getter
            ' needs no DBNull handling.
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewPerfilInformes_CabeceraRow() As PerfilInformes_CabeceraRow
            Return CType(Me.NewRow,PerfilInformes_CabeceraRow)
        End Function

        ''' <summary>
        ''' Overriding this makes NewRow and the add methods produce PerfilInformes_CabeceraRow
        ''' objects, so the CType casts in this class succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerfilInformes_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerfilInformes_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, so subscribers to the plain RowChanged event see the change
        ''' before the typed event fires.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerfilInformes_CabeceraRowChanged(Me, New PerfilInformes_CabeceraRowChangeEvent(CType(e.Row,PerfilInformes_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerfilInformes_CabeceraRowChanging(Me, New PerfilInformes_CabeceraRowChangeEvent(CType(e.Row,PerfilInformes_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerfilInformes_CabeceraRowDeleted(Me, New PerfilInformes_CabeceraRowChangeEvent(CType(e.Row,PerfilInformes_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerfilInformes_CabeceraRowDeleting(Me, New PerfilInformes_CabeceraRowChangeEvent(CType(e.Row,PerfilInformes_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted, so the change is
        ''' not kept for a later update. Because the relation has no constraint, the header's line
        ''' rows stay in their table.
        ''' </summary>
        Public Sub RemovePerfilInformes_CabeceraRow(ByVal row As PerfilInformes_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PerfilInformes_CabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Cached owning table, set once in the constructor, giving the typed properties direct
        ''' access to the column objects.
        ''' </summary>
        Private tablePerfilInformes_Cabecera As PerfilInformes_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfilInformes_Cabecera = CType(Me.Table,PerfilInformes_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                ' This cast is not guarded because the column disallows DBNull.
                Return CType(Me(Me.tablePerfilInformes_Cabecera.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePerfilInformes_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                ' A DBNull value fails the String cast with InvalidCastException. That is rethrown
                ' as StrongTypingException, so callers should check IsDescripcionNull first.
                Try 
                    Return CType(Me(Me.tablePerfilInformes_Cabecera.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'PerfilInformes_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilInformes_Cabecera.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablePerfilInformes_Cabecera.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tablePerfilInformes_Cabecera.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns an empty array when the relation has been removed from the table. Otherwise it
        ''' returns every line row with the same Codigo: a header with Codigo 5 and lines (5,1) and
        ''' (5,2) yields both.
        ''' </summary>
        Public Function GetPerfilInformes_LineasRows() As PerfilInformes_LineasRow()
            If (Me.Table.ChildRelations("FK_PerfilInformes_Lineas_PerfilInformes_Cabecera") Is Nothing) Then
                Return New PerfilInformes_LineasRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_PerfilInformes_Lineas_PerfilInformes_Cabecera")),PerfilInformes_LineasRow())
            End If
        End Function

    End Class

    ''' <summary>
    ''' Event data that carries the typed header row and the DataRowAction that the base DataTable
    ''' reported for the change.
    ''' </summary>
    Public Class PerfilInformes_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PerfilInformes_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PerfilInformes_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PerfilInformes_CabeceraRow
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

    Public Delegate Sub PerfilInformes_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As PerfilInformes_LineasRowChangeEvent)

    Partial Public Class PerfilInformes_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PerfilInformes_LineasRow)

        ''' <summary>
        ''' Column references for the lines table, set by InitClass or re-read by InitVars, and read
        ''' by every typed accessor on the line row.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCodigo_Informe As Global.System.Data.DataColumn

        Private columnTitulo_Informe As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "PerfilInformes_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same settings copy as the header table's constructor. It needs table.DataSet to be
        ''' non-null, and it leaves the column fields unset until InitVars runs.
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Codigo_InformeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Informe
            End Get
        End Property

        Public ReadOnly Property Titulo_InformeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitulo_Informe
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted until their changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As PerfilInformes_LineasRow
            Get
                Return CType(Me.Rows(index),PerfilInformes_LineasRow)
            End Get
        End Property

        Public Event PerfilInformes_LineasRowChanging As PerfilInformes_LineasRowChangeEventHandler

        Public Event PerfilInformes_LineasRowChanged As PerfilInformes_LineasRowChangeEventHandler

        Public Event PerfilInformes_LineasRowDeleting As PerfilInformes_LineasRowChangeEventHandler

        Public Event PerfilInformes_LineasRowDeleted As PerfilInformes_LineasRowChangeEventHandler

        Public Overloads Sub AddPerfilInformes_LineasRow(ByVal row As PerfilInformes_LineasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The argument order must match the column order in InitClass: Codigo, Linea,
        ''' Codigo_Informe, then Titulo_Informe.
        ''' </summary>
        Public Overloads Function AddPerfilInformes_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Codigo_Informe As Decimal, ByVal Titulo_Informe As String) As PerfilInformes_LineasRow
            Dim rowPerfilInformes_LineasRow As PerfilInformes_LineasRow = CType(Me.NewRow,PerfilInformes_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Codigo_Informe, Titulo_Informe}
            rowPerfilInformes_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPerfilInformes_LineasRow)
            Return rowPerfilInformes_LineasRow
        End Function

        ''' <summary>
        ''' Searches the composite primary key, so both values must match: with rows (5,1) and
        ''' (5,2), FindByCodigoLinea(5,2) returns the second row and FindByCodigoLinea(5,3) returns
        ''' Nothing.
        ''' </summary>
        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As PerfilInformes_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),PerfilInformes_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PerfilInformes_LineasDataTable = CType(MyBase.Clone,PerfilInformes_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PerfilInformes_LineasDataTable()
        End Function

        ''' <summary>
        ''' Rebinds all four column fields by name after a clone.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Informe = MyBase.Columns("Codigo_Informe")
            Me.columnTitulo_Informe = MyBase.Columns("Titulo_Informe")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Informe = New Global.System.Data.DataColumn("Codigo_Informe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Informe)
            Me.columnTitulo_Informe = New Global.System.Data.DataColumn("Titulo_Informe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitulo_Informe)
            ' The primary key spans Codigo and Linea. The same Codigo may repeat across lines, but
            ' each Linea may appear only once per Codigo.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            ' Only the key columns are required; Codigo_Informe and Titulo_Informe may hold
            ' DBNull, which is why their getters guard the cast.
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewPerfilInformes_LineasRow() As PerfilInformes_LineasRow
            Return CType(Me.NewRow,PerfilInformes_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PerfilInformes_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PerfilInformes_LineasRow)
        End Function

        ''' <summary>
        ''' As in the header table, the base event runs before the typed one.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PerfilInformes_LineasRowChanged(Me, New PerfilInformes_LineasRowChangeEvent(CType(e.Row,PerfilInformes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PerfilInformes_LineasRowChanging(Me, New PerfilInformes_LineasRowChangeEvent(CType(e.Row,PerfilInformes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PerfilInformes_LineasRowDeleted(Me, New PerfilInformes_LineasRowChangeEvent(CType(e.Row,PerfilInformes_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PerfilInformes_LineasRowDeleting(Me, New PerfilInformes_LineasRowChangeEvent(CType(e.Row,PerfilInformes_LineasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately rather than marking it Deleted.
        ''' </summary>
        Public Sub RemovePerfilInformes_LineasRow(ByVal row As PerfilInformes_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PerfilInformes_LineasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table cached at construction for column access.
        ''' </summary>
        Private tablePerfilInformes_Lineas As PerfilInformes_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePerfilInformes_Lineas = CType(Me.Table,PerfilInformes_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tablePerfilInformes_Lineas.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tablePerfilInformes_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tablePerfilInformes_Lineas.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tablePerfilInformes_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Reading a DBNull value ends in StrongTypingException; use IsCodigo_InformeNull to test
        ''' first.
        ''' </summary>
        Public Property Codigo_Informe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePerfilInformes_Lineas.Codigo_InformeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Informe' in table 'PerfilInformes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilInformes_Lineas.Codigo_InformeColumn) = value
            End Set
        End Property

        Public Property Titulo_Informe() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerfilInformes_Lineas.Titulo_InformeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Titulo_Informe' in table 'PerfilInformes_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerfilInformes_Lineas.Titulo_InformeColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The parent is found by matching this row's Codigo against the header's Codigo. The
        ''' getter returns Nothing when no header has that value, which the constraint-free relation
        ''' allows. The setter copies the given header's Codigo into this row.
        ''' </summary>
        Public Property PerfilInformes_CabeceraRow() As PerfilInformes_CabeceraRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_PerfilInformes_Lineas_PerfilInformes_Cabecera")),PerfilInformes_CabeceraRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_PerfilInformes_Lineas_PerfilInformes_Cabecera"))
            End Set
        End Property

        ''' <summary>
        ''' The null test lets a caller avoid the StrongTypingException thrown by the Codigo_Informe
        ''' getter.
        ''' </summary>
        Public Function IsCodigo_InformeNull() As Boolean
            Return Me.IsNull(Me.tablePerfilInformes_Lineas.Codigo_InformeColumn)
        End Function

        Public Sub SetCodigo_InformeNull()
            Me(Me.tablePerfilInformes_Lineas.Codigo_InformeColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Check this before reading Titulo_Informe, whose getter throws on DBNull.
        ''' </summary>
        Public Function IsTitulo_InformeNull() As Boolean
            Return Me.IsNull(Me.tablePerfilInformes_Lineas.Titulo_InformeColumn)
        End Function

        Public Sub SetTitulo_InformeNull()
            Me(Me.tablePerfilInformes_Lineas.Titulo_InformeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data that carries the typed line row and the DataRowAction reported for it.
    ''' </summary>
    Public Class PerfilInformes_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As PerfilInformes_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As PerfilInformes_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As PerfilInformes_LineasRow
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
