Option Strict Off
Option Explicit On

'The typed DataSet of the received-package summary (CapaDatosProcesos's PackageImporter and UnprocessedPacketsForm): one
'InfoPaquete row a package file, its Resumen rows the tables it carried and their row counts.

Partial Public Class DsResumenPaquete
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the "InfoPaquete" table. InitClass sets it when the schema is
    ''' built, and InitVars re-reads it by name after a clone, so it should name the same object
    ''' that sits in Tables.
    ''' </summary>
    Private tableInfoPaquete As InfoPaqueteDataTable
    ''' <summary>
    ''' Cached typed reference to the "Resumen" table, kept in step with Tables the same way as
    ''' tableInfoPaquete.
    ''' </summary>
    Private tableResumen As ResumenDataTable
    ''' <summary>
    ''' Parent-to-child link from InfoPaquete.IdPaqueteResumen to Resumen.IdPaquete. InitVars finds
    ''' it by the name "InfoPaquete_Resumen", so that name must stay the same as the one given in
    ''' InitClass.
    ''' </summary>
    Private relationInfoPaquete_Resumen As Global.System.Data.DataRelation

    ''' <summary>
    ''' Builds the whole schema in memory: both tables, their columns and the relation, but no rows.
    ''' BeginInit and EndInit bracket InitClass so the DataSet treats the additions as
    ''' initialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(False) hides the table from property grids. The Content serialization setting
    ''' persists the table's contents rather than the reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property InfoPaquete() As InfoPaqueteDataTable
        Get
            ' Returns the cached field, not Tables("InfoPaquete"), so the value is correct only
            ' while InitVars keeps the field current.
            Return Me.tableInfoPaquete
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Resumen() As ResumenDataTable
        Get
            ' Returns the cached field, under the same rule as InfoPaquete.
            Return Me.tableResumen
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies structure but not rows. The copy's cached table and relation fields
    ''' are then rebound to its own Tables and Relations, and the schema serialization mode is
    ''' copied so the clone writes XML with the same schema handling.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsResumenPaquete = CType(MyBase.Clone,DsResumenPaquete)
        ' Without this rebinding, the clone's typed properties could refer to tables that are not
        ' in the clone's own Tables collection.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Rebinds the cached tables, each table's column fields and the relation.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks each table up by name and casts it to its typed class. A missing table leaves the
    ''' field Nothing, and a table of that name but of another class makes CType throw
    ''' InvalidCastException. With initTable False only the table and relation references are
    ''' refreshed, and each table's column fields are left untouched.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInfoPaquete = CType(MyBase.Tables("InfoPaquete"),InfoPaqueteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInfoPaquete) Is Nothing) Then
                Me.tableInfoPaquete.InitVars
            End If
        End If
        Me.tableResumen = CType(MyBase.Tables("Resumen"),ResumenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableResumen) Is Nothing) Then
                Me.tableResumen.InitVars
            End If
        End If
        ' Relations(name) returns Nothing when no relation has that name, so after loading a
        ' schema without it this field is Nothing.
        Me.relationInfoPaquete_Resumen = Me.Relations("InfoPaquete_Resumen")
    End Sub

    Private Sub InitClass()
        ' DataSetName, Prefix and Namespace shape the root element and namespace used when the set
        ' is written to or read from XML, so changing them changes the XML this DataSet produces
        ' and accepts.
        Me.DataSetName = "DsResumenPaquete"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsResumenPaquete.xsd"
        ' With constraints enforced, adding an InfoPaquete row whose IdPaqueteResumen repeats an
        ' existing one fails at once instead of at a later check.
        Me.EnforceConstraints = true
        ' IncludeSchema makes every serialized form carry the full schema along with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInfoPaquete = New InfoPaqueteDataTable()
        ' Both tables are added before the relation, because a DataRelation can only be added to
        ' Relations once both of its tables belong to this DataSet.
        MyBase.Tables.Add(Me.tableInfoPaquete)
        Me.tableResumen = New ResumenDataTable()
        MyBase.Tables.Add(Me.tableResumen)
        ' The final False creates the relation without a ForeignKeyConstraint or UniqueConstraint.
        ' A Resumen row may therefore hold an IdPaquete that matches no InfoPaquete row, and
        ' deleting or renumbering a parent does not cascade to its Resumen rows. The relation
        ' still serves GetChildRows and GetParentRow navigation.
        Me.relationInfoPaquete_Resumen = New Global.System.Data.DataRelation("InfoPaquete_Resumen", New Global.System.Data.DataColumn() {Me.tableInfoPaquete.IdPaqueteResumenColumn}, New Global.System.Data.DataColumn() {Me.tableResumen.IdPaqueteColumn}, false)
        Me.Relations.Add(Me.relationInfoPaquete_Resumen)
    End Sub

    ''' <summary>
    ''' Handler type for the four typed InfoPaquete row events. It receives the typed row and the
    ''' action instead of the untyped DataRowChangeEventArgs.
    ''' </summary>
    Public Delegate Sub InfoPaqueteRowChangeEventHandler(ByVal sender As Object, ByVal e As InfoPaqueteRowChangeEvent)

    ''' <summary>
    ''' Handler type for the four typed Resumen row events, built the same way as the InfoPaquete
    ''' one.
    ''' </summary>
    Public Delegate Sub ResumenRowChangeEventHandler(ByVal sender As Object, ByVal e As ResumenRowChangeEvent)

    Partial Public Class InfoPaqueteDataTable
        Inherits Global.System.Data.TypedTableBase(Of InfoPaqueteRow)
        ''' <summary>
        ''' Column fields are filled by InitClass for a new table and re-read by name in InitVars
        ''' after a clone. Every typed row property reaches its column through these fields.
        ''' </summary>
        Private columnIdPaqueteResumen As Global.System.Data.DataColumn
        Private columnFechaGeneracion As Global.System.Data.DataColumn
        Private columnTerminalGeneracion As Global.System.Data.DataColumn
        Private columnNombreFichero As Global.System.Data.DataColumn
        Private columnFechaNombrePaquete As Global.System.Data.DataColumn
        Private columnDescripcionError As Global.System.Data.DataColumn
        Private columnPaqueteConGestion As Global.System.Data.DataColumn
        Private columnIdEmpresaRecepcion As Global.System.Data.DataColumn
        Private columnIdEmpresaDestino As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass so the table carries the "InfoPaquete" name that
        ''' DsResumenPaquete.InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "InfoPaquete"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies naming and settings from an existing table but builds no columns. CaseSensitive,
        ''' Locale and Namespace are copied only when they differ from the owning DataSet's;
        ''' otherwise the table keeps inheriting them. The source table must belong to a DataSet,
        ''' since table.DataSet is read without a check.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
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
        ''' Column accessors let callers address columns by object rather than by name string. They
        ''' return the same objects the typed row properties use.
        ''' </summary>
        Public ReadOnly Property IdPaqueteResumenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPaqueteResumen
            End Get
        End Property

        Public ReadOnly Property FechaGeneracionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaGeneracion
            End Get
        End Property

        Public ReadOnly Property TerminalGeneracionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalGeneracion
            End Get
        End Property

        Public ReadOnly Property NombreFicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreFichero
            End Get
        End Property

        Public ReadOnly Property FechaNombrePaqueteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaNombrePaquete
            End Get
        End Property

        Public ReadOnly Property DescripcionErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionError
            End Get
        End Property

        Public ReadOnly Property PaqueteConGestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaqueteConGestion
            End Get
        End Property

        Public ReadOnly Property IdEmpresaRecepcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmpresaRecepcion
            End Get
        End Property

        Public ReadOnly Property IdEmpresaDestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEmpresaDestino
            End Get
        End Property

        ''' <summary>
        ''' Gives the same number as Rows.Count, which includes rows marked Deleted until their
        ''' changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the untyped row at the index. Every row is an InfoPaqueteRow because
        ''' NewRowFromBuilder creates them, and an index outside 0 to Count - 1 throws from the Rows
        ''' collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As InfoPaqueteRow
            Get
                Return CType(Me.Rows(index),InfoPaqueteRow)
            End Get
        End Property

        Public Event InfoPaqueteRowChanging As InfoPaqueteRowChangeEventHandler

        Public Event InfoPaqueteRowChanged As InfoPaqueteRowChangeEventHandler

        Public Event InfoPaqueteRowDeleting As InfoPaqueteRowChangeEventHandler

        Public Event InfoPaqueteRowDeleted As InfoPaqueteRowChangeEventHandler

        ''' <summary>
        ''' Adds a row built earlier with NewInfoPaqueteRow. A repeated IdPaqueteResumen throws
        ''' ConstraintException, and a row that already belongs to a table is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddInfoPaqueteRow(ByVal row As InfoPaqueteRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds and adds a row in one call. There is no IdPaqueteResumen parameter because that
        ''' column numbers itself.
        ''' </summary>
        Public Overloads Function AddInfoPaqueteRow(ByVal FechaGeneracion As Date, ByVal TerminalGeneracion As Integer, ByVal NombreFichero As String, ByVal FechaNombrePaquete As Date, ByVal DescripcionError As String, ByVal PaqueteConGestion As Boolean, ByVal IdEmpresaRecepcion As Integer, ByVal IdEmpresaDestino As Integer) As InfoPaqueteRow
            Dim rowInfoPaqueteRow As InfoPaqueteRow = CType(Me.NewRow,InfoPaqueteRow)
            ' Values are placed by position, so this order must match the column order in
            ' InitClass. Nothing in slot 0 leaves IdPaqueteResumen at its auto-increment value:
            ' with seed 1 and the default step of 1, the first row added to an empty table gets 1
            ' and the next gets 2.
            Dim columnValuesArray() As Object = New Object() {Nothing, FechaGeneracion, TerminalGeneracion, NombreFichero, FechaNombrePaquete, DescripcionError, PaqueteConGestion, IdEmpresaRecepcion, IdEmpresaDestino}
            rowInfoPaqueteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInfoPaqueteRow)
            Return rowInfoPaqueteRow
        End Function

        ''' <summary>
        ''' The base Clone copies the column schema into a new instance from CreateInstance.
        ''' InitVars then rebinds the column fields to the copy's own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InfoPaqueteDataTable = CType(MyBase.Clone,InfoPaqueteDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base Clone and similar calls produce this typed class rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InfoPaqueteDataTable()
        End Function

        ''' <summary>
        ''' Looks columns up by name. A column missing from the table leaves its field Nothing, and
        ''' the row properties that use that field then throw when indexing with it.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnIdPaqueteResumen = MyBase.Columns("IdPaqueteResumen")
            Me.columnFechaGeneracion = MyBase.Columns("FechaGeneracion")
            Me.columnTerminalGeneracion = MyBase.Columns("TerminalGeneracion")
            Me.columnNombreFichero = MyBase.Columns("NombreFichero")
            Me.columnFechaNombrePaquete = MyBase.Columns("FechaNombrePaquete")
            Me.columnDescripcionError = MyBase.Columns("DescripcionError")
            Me.columnPaqueteConGestion = MyBase.Columns("PaqueteConGestion")
            Me.columnIdEmpresaRecepcion = MyBase.Columns("IdEmpresaRecepcion")
            Me.columnIdEmpresaDestino = MyBase.Columns("IdEmpresaDestino")
        End Sub

        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes the ordinal positions that
            ' AddInfoPaqueteRow's value array relies on.
            Me.columnIdPaqueteResumen = New Global.System.Data.DataColumn("IdPaqueteResumen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPaqueteResumen)
            Me.columnFechaGeneracion = New Global.System.Data.DataColumn("FechaGeneracion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaGeneracion)
            Me.columnTerminalGeneracion = New Global.System.Data.DataColumn("TerminalGeneracion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminalGeneracion)
            Me.columnNombreFichero = New Global.System.Data.DataColumn("NombreFichero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreFichero)
            Me.columnFechaNombrePaquete = New Global.System.Data.DataColumn("FechaNombrePaquete", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaNombrePaquete)
            Me.columnDescripcionError = New Global.System.Data.DataColumn("DescripcionError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionError)
            Me.columnPaqueteConGestion = New Global.System.Data.DataColumn("PaqueteConGestion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPaqueteConGestion)
            Me.columnIdEmpresaRecepcion = New Global.System.Data.DataColumn("IdEmpresaRecepcion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmpresaRecepcion)
            Me.columnIdEmpresaDestino = New Global.System.Data.DataColumn("IdEmpresaDestino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEmpresaDestino)
            ' IdPaqueteResumen is the table's key: numbered automatically from 1, never null,
            ' unique, and registered as primary key by the constraint below, so Rows.Find can look
            ' a package up by it. Resumen.IdPaquete copies this value.
            Me.columnIdPaqueteResumen.AutoIncrement = true
            Me.columnIdPaqueteResumen.AutoIncrementSeed = 1
            Me.columnIdPaqueteResumen.AllowDBNull = false
            Me.columnIdPaqueteResumen.Unique = true
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdPaqueteResumen}, true))
        End Sub

        ''' <summary>
        ''' Creates a detached typed row that already holds the next IdPaqueteResumen, with DBNull
        ''' in the other columns. It is not in the table until AddInfoPaqueteRow(row) is called.
        ''' </summary>
        Public Function NewInfoPaqueteRow() As InfoPaqueteRow
            Return CType(Me.NewRow,InfoPaqueteRow)
        End Function

        ''' <summary>
        ''' NewRow calls this, so every row the table creates is an InfoPaqueteRow. The casts in
        ''' Item, NewInfoPaqueteRow and the event overrides depend on that.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InfoPaqueteRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base class which row type to use when it builds typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InfoPaqueteRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event see the change
        ''' before the typed InfoPaqueteRowChanged handlers do.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent InfoPaqueteRowChanged(Me, New InfoPaqueteRowChangeEvent(CType(e.Row,InfoPaqueteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for the Changing phase. An exception thrown by a handler here propagates to
        ''' the code that made the add or edit.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent InfoPaqueteRowChanging(Me, New InfoPaqueteRowChangeEvent(CType(e.Row,InfoPaqueteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised after the row has been marked deleted, with the same row and action the base
        ''' event carried.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent InfoPaqueteRowDeleted(Me, New InfoPaqueteRowChangeEvent(CType(e.Row,InfoPaqueteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked deleted. The typed handlers run after the untyped
        ''' RowDeleting handlers.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent InfoPaqueteRowDeleting(Me, New InfoPaqueteRowChangeEvent(CType(e.Row,InfoPaqueteRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than leaving it marked
        ''' Deleted, so no pending deletion remains. Its Resumen rows stay in place because the
        ''' relation has no constraint.
        ''' </summary>
        Public Sub RemoveInfoPaqueteRow(ByVal row As InfoPaqueteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class InfoPaqueteRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cached at construction so each property reaches its column field without
        ''' casting Me.Table every time.
        ''' </summary>
        Private tableInfoPaquete As InfoPaqueteDataTable

        ''' <summary>
        ''' Rows are built only through the table's NewRow and NewRowFromBuilder. The builder ties
        ''' the row to its table, which is why Me.Table can be cast here.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInfoPaquete = CType(Me.Table,InfoPaqueteDataTable)
        End Sub

        ''' <summary>
        ''' Like every typed getter in this set, reading DBNull makes CType throw
        ''' InvalidCastException, which is rethrown as StrongTypingException with the original as
        ''' inner exception; call IsIdPaqueteResumenNull first when the value may be missing.
        ''' Assigning a value already held by another row in the table throws ConstraintException.
        ''' </summary>
        Public Property IdPaqueteResumen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.IdPaqueteResumenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdPaqueteResumen' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.IdPaqueteResumenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tests for DBNull directly, avoiding the exception path of the getter.
        ''' </summary>
        Public Function IsIdPaqueteResumenNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.IdPaqueteResumenColumn)
        End Function

        ''' <summary>
        ''' The column does not allow nulls, so this DBNull is rejected with NoNullAllowedException
        ''' once the row is in the table or is added to it.
        ''' </summary>
        Public Sub SetIdPaqueteResumenNull()
            Me(Me.tableInfoPaquete.IdPaqueteResumenColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The column has no default value. An unset date is DBNull rather than Date.MinValue, so
        ''' the getter throws instead of returning a default date.
        ''' </summary>
        Public Property FechaGeneracion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.FechaGeneracionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaGeneracion' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.FechaGeneracionColumn) = value
            End Set
        End Property

        Public Function IsFechaGeneracionNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.FechaGeneracionColumn)
        End Function

        Public Sub SetFechaGeneracionNull()
            Me(Me.tableInfoPaquete.FechaGeneracionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Integer column with no default, so a row from NewInfoPaqueteRow holds DBNull here until
        ''' a value is assigned.
        ''' </summary>
        Public Property TerminalGeneracion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.TerminalGeneracionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalGeneracion' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.TerminalGeneracionColumn) = value
            End Set
        End Property

        Public Function IsTerminalGeneracionNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.TerminalGeneracionColumn)
        End Function

        Public Sub SetTerminalGeneracionNull()
            Me(Me.tableInfoPaquete.TerminalGeneracionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' On DBNull the getter throws instead of returning Nothing, so callers must test
        ''' IsNombreFicheroNull before reading.
        ''' </summary>
        Public Property NombreFichero() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.NombreFicheroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreFichero' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.NombreFicheroColumn) = value
            End Set
        End Property

        Public Function IsNombreFicheroNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.NombreFicheroColumn)
        End Function

        Public Sub SetNombreFicheroNull()
            Me(Me.tableInfoPaquete.NombreFicheroColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Date column that is independent of FechaGeneracion; the code does not keep the two in
        ''' step.
        ''' </summary>
        Public Property FechaNombrePaquete() As Date
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.FechaNombrePaqueteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaNombrePaquete' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.FechaNombrePaqueteColumn) = value
            End Set
        End Property

        Public Function IsFechaNombrePaqueteNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.FechaNombrePaqueteColumn)
        End Function

        Public Sub SetFechaNombrePaqueteNull()
            Me(Me.tableInfoPaquete.FechaNombrePaqueteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Throws on DBNull like the other getters, so rows where this column was never set need
        ''' IsDescripcionErrorNull checked before reading.
        ''' </summary>
        Public Property DescripcionError() As String
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.DescripcionErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionError' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.DescripcionErrorColumn) = value
            End Set
        End Property

        Public Function IsDescripcionErrorNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.DescripcionErrorColumn)
        End Function

        Public Sub SetDescripcionErrorNull()
            Me(Me.tableInfoPaquete.DescripcionErrorColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Boolean with no default: an unset row holds DBNull, not False, so the getter throws
        ''' until a value is assigned.
        ''' </summary>
        Public Property PaqueteConGestion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.PaqueteConGestionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaqueteConGestion' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.PaqueteConGestionColumn) = value
            End Set
        End Property

        Public Function IsPaqueteConGestionNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.PaqueteConGestionColumn)
        End Function

        Public Sub SetPaqueteConGestionNull()
            Me(Me.tableInfoPaquete.PaqueteConGestionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Plain Integer column with no link to another table in this set. DBNull is allowed and
        ''' makes the getter throw.
        ''' </summary>
        Public Property IdEmpresaRecepcion() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.IdEmpresaRecepcionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdEmpresaRecepcion' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.IdEmpresaRecepcionColumn) = value
            End Set
        End Property

        Public Function IsIdEmpresaRecepcionNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.IdEmpresaRecepcionColumn)
        End Function

        Public Sub SetIdEmpresaRecepcionNull()
            Me(Me.tableInfoPaquete.IdEmpresaRecepcionColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Same handling as IdEmpresaRecepcion. The two columns are separate values with no rule
        ''' tying them together.
        ''' </summary>
        Public Property IdEmpresaDestino() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInfoPaquete.IdEmpresaDestinoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdEmpresaDestino' in table 'InfoPaquete' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInfoPaquete.IdEmpresaDestinoColumn) = value
            End Set
        End Property

        Public Function IsIdEmpresaDestinoNull() As Boolean
            Return Me.IsNull(Me.tableInfoPaquete.IdEmpresaDestinoColumn)
        End Function

        Public Sub SetIdEmpresaDestinoNull()
            Me(Me.tableInfoPaquete.IdEmpresaDestinoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed InfoPaquete events. It carries the row and the DataRowAction
    ''' reported by the base event, unchanged.
    ''' </summary>
    Public Class InfoPaqueteRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As InfoPaqueteRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As InfoPaqueteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As InfoPaqueteRow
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

    Partial Public Class ResumenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ResumenRow)
        ''' <summary>
        ''' Resumen columns have no key, uniqueness or not-null rule. Duplicate NombreTabla rows for
        ''' one package and nulls in any column are all accepted.
        ''' </summary>
        Private columnIdPaquete As Global.System.Data.DataColumn
        Private columnNombreTabla As Global.System.Data.DataColumn
        Private columnTotalRegistros As Global.System.Data.DataColumn

        ''' <summary>
        ''' The name is set before InitClass to match the "Resumen" lookup in
        ''' DsResumenPaquete.InitVars.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Resumen"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Follows the same copy rules as the InfoPaqueteDataTable constructor that takes a table,
        ''' including the need for table.DataSet to be set.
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
        ''' Child side of InfoPaquete_Resumen. It holds a copy of the parent's IdPaqueteResumen, not
        ''' a reference to the parent row.
        ''' </summary>
        Public ReadOnly Property IdPaqueteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdPaquete
            End Get
        End Property

        Public ReadOnly Property NombreTablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreTabla
            End Get
        End Property

        Public ReadOnly Property TotalRegistrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalRegistros
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Includes rows marked Deleted until their changes are accepted, as in
                ' InfoPaqueteDataTable.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ResumenRow
            Get
                ' Every row is a ResumenRow because NewRowFromBuilder creates them. An
                ' out-of-range index throws from Rows.
                Return CType(Me.Rows(index),ResumenRow)
            End Get
        End Property

        Public Event ResumenRowChanging As ResumenRowChangeEventHandler

        Public Event ResumenRowChanged As ResumenRowChangeEventHandler

        Public Event ResumenRowDeleting As ResumenRowChangeEventHandler

        Public Event ResumenRowDeleted As ResumenRowChangeEventHandler

        ''' <summary>
        ''' Adds a prepared row. Nothing checks that its IdPaquete matches an InfoPaquete row.
        ''' </summary>
        Public Overloads Sub AddResumenRow(ByVal row As ResumenRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Takes the parent row instead of an id. Passing Nothing leaves IdPaquete DBNull, which
        ''' gives a summary row with no package.
        ''' </summary>
        Public Overloads Function AddResumenRow(ByVal parentInfoPaqueteRowByInfoPaquete_Resumen As InfoPaqueteRow, ByVal NombreTabla As String, ByVal TotalRegistros As Integer) As ResumenRow
            Dim rowResumenRow As ResumenRow = CType(Me.NewRow,ResumenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NombreTabla, TotalRegistros}
            If (Not (parentInfoPaqueteRowByInfoPaquete_Resumen) Is Nothing) Then
                ' The parent key is read by column name and copied by value. A parent with
                ' IdPaqueteResumen 3 gives this row IdPaquete 3, and it keeps 3 even if the parent
                ' is later renumbered. A parent already marked Deleted makes this read throw
                ' DeletedRowInaccessibleException.
                columnValuesArray(0) = parentInfoPaqueteRowByInfoPaquete_Resumen("IdPaqueteResumen")
            End If
            ' Slot order IdPaquete, NombreTabla, TotalRegistros must match the column order in
            ' InitClass.
            rowResumenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowResumenRow)
            Return rowResumenRow
        End Function

        ''' <summary>
        ''' Rebinds the column fields of the copy, as InfoPaqueteDataTable.Clone does.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ResumenDataTable = CType(MyBase.Clone,ResumenDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ResumenDataTable()
        End Function

        ''' <summary>
        ''' Name lookup, as in InfoPaqueteDataTable.InitVars. A missing column leaves its field
        ''' Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnIdPaquete = MyBase.Columns("IdPaquete")
            Me.columnNombreTabla = MyBase.Columns("NombreTabla")
            Me.columnTotalRegistros = MyBase.Columns("TotalRegistros")
        End Sub

        ''' <summary>
        ''' Only plain columns are added here. The link to InfoPaquete comes from the DataSet's
        ''' relation, which adds no constraint.
        ''' </summary>
        Private Sub InitClass()
            Me.columnIdPaquete = New Global.System.Data.DataColumn("IdPaquete", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdPaquete)
            Me.columnNombreTabla = New Global.System.Data.DataColumn("NombreTabla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreTabla)
            Me.columnTotalRegistros = New Global.System.Data.DataColumn("TotalRegistros", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalRegistros)
        End Sub

        ''' <summary>
        ''' Creates a detached row with DBNull in every column. It is not in the table until
        ''' AddResumenRow(row) is called.
        ''' </summary>
        Public Function NewResumenRow() As ResumenRow
            Return CType(Me.NewRow,ResumenRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ResumenRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ResumenRow)
        End Function

        ''' <summary>
        ''' The base event runs before the typed ResumenRowChanged handlers, as in
        ''' InfoPaqueteDataTable.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ResumenRowChanged(Me, New ResumenRowChangeEvent(CType(e.Row,ResumenRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ResumenRowChanging(Me, New ResumenRowChangeEvent(CType(e.Row,ResumenRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ResumenRowDeleted(Me, New ResumenRowChangeEvent(CType(e.Row,ResumenRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the row is marked deleted. A deletion here never touches the parent
        ''' InfoPaquete row.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ResumenRowDeleting(Me, New ResumenRowChangeEvent(CType(e.Row,ResumenRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row at once. The parent InfoPaquete row and the other summary rows are left
        ''' as they are.
        ''' </summary>
        Public Sub RemoveResumenRow(ByVal row As ResumenRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ResumenRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Owning table, cached so each property reaches its column field directly.
        ''' </summary>
        Private tableResumen As ResumenDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableResumen = CType(Me.Table,ResumenDataTable)
        End Sub

        ''' <summary>
        ''' GetParentRow through InfoPaquete_Resumen finds a parent only while some InfoPaquete row
        ''' has the same IdPaqueteResumen. Setting this does not move the row to another parent in
        ''' any stored sense beyond that match.
        ''' </summary>
        Public Property IdPaquete() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableResumen.IdPaqueteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdPaquete' in table 'Resumen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumen.IdPaqueteColumn) = value
            End Set
        End Property

        Public Function IsIdPaqueteNull() As Boolean
            Return Me.IsNull(Me.tableResumen.IdPaqueteColumn)
        End Function

        Public Sub SetIdPaqueteNull()
            Me(Me.tableResumen.IdPaqueteColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Nothing requires NombreTabla to be unique within a package, so the same name can appear
        ''' twice under one IdPaquete.
        ''' </summary>
        Public Property NombreTabla() As String
            Get
                Try 
                    Return CType(Me(Me.tableResumen.NombreTablaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreTabla' in table 'Resumen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumen.NombreTablaColumn) = value
            End Set
        End Property

        Public Function IsNombreTablaNull() As Boolean
            Return Me.IsNull(Me.tableResumen.NombreTablaColumn)
        End Function

        Public Sub SetNombreTablaNull()
            Me(Me.tableResumen.NombreTablaColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Integer with no range check, so zero and negative counts are stored as given. DBNull
        ''' makes the getter throw.
        ''' </summary>
        Public Property TotalRegistros() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableResumen.TotalRegistrosColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalRegistros' in table 'Resumen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableResumen.TotalRegistrosColumn) = value
            End Set
        End Property

        Public Function IsTotalRegistrosNull() As Boolean
            Return Me.IsNull(Me.tableResumen.TotalRegistrosColumn)
        End Function

        ''' <summary>
        ''' Accepted, since every Resumen column allows nulls.
        ''' </summary>
        Public Sub SetTotalRegistrosNull()
            Me(Me.tableResumen.TotalRegistrosColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed Resumen events. It carries the row and the action from the base
    ''' event.
    ''' </summary>
    Public Class ResumenRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ResumenRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ResumenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ResumenRow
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
