Option Strict Off
Option Explicit On

' Typed DataSet DsActivarComentarios, written in the designer's own shape;
' its tables and columns are those the POS's CommentSettingsForm bind and read.

Partial Public Class DsActivarComentarios
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached typed reference to the "ActivarComentarios" table held in Tables, so the property
    ''' does not look it up by name on every call. InitVars reloads it from Tables after a Clone or
    ''' after any removal from Tables or Relations, and sets it to Nothing if no table of that name
    ''' is left.
    ''' </summary>
    Private tableActivarComentarios As ActivarComentariosDataTable

    ''' <summary>
    ''' Cached typed reference to the "ComentariosPorHoras" table, kept in step with Tables by
    ''' InitVars in the same way as the field above.
    ''' </summary>
    Private tableComentariosPorHoras As ComentariosPorHorasDataTable

    ''' <summary>
    ''' Starts as IncludeSchema, so the schema is written together with the data when the DataSet is
    ''' serialized; InitClass sets the same value again and Clone copies whatever value this
    ''' instance holds.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass, so both tables and their constraints are added as
    ''' one initialization. The SchemaChanged handler is attached only after InitClass, so adding
    ''' the two tables here does not trigger it; from then on, any removal from Tables or Relations
    ''' reruns InitVars so the cached table fields never keep pointing at a table that has left the
    ''' collection.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections, so a removal from Tables and a removal
        ' from Relations take the same refresh path.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Browsable(false) hides the table from the property grid;
    ''' DesignerSerializationVisibility.Content makes the designer persist the table's contents
    ''' instead of the object reference.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ActivarComentarios() As ActivarComentariosDataTable
        Get
            ' Returns the cached field, not a fresh lookup; after the table has been removed from
            ' Tables this is Nothing, so callers that may run after a schema change should check
            ' it.
            Return Me.tableActivarComentarios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComentariosPorHoras() As ComentariosPorHorasDataTable
        Get
            Return Me.tableComentariosPorHoras
        End Get
    End Property

    ''' <summary>
    ''' Stores the mode in the backing field only; Clone reads it back so a copy serializes with the
    ''' same schema setting as its source.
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
    ''' Hands back the base collection unchanged, so tables added or removed through it still fire
    ''' the CollectionChanged handlers hooked in the constructor.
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
    ''' Runs the same InitClass as the public constructor, between BeginInit and EndInit, but
    ''' attaches no SchemaChanged handler, so on an instance set up through this path the cached
    ''' table fields are only refreshed by explicit InitVars or Clone calls.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone gives a DataSet with the same structure and no rows. InitVars then looks the
    ''' two tables up by name in the clone's own Tables, so its typed properties return the clone's
    ''' tables and not this instance's; SchemaSerializationMode is copied explicitly so the clone
    ''' serializes the same way.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsActivarComentarios = CType(MyBase.Clone,DsActivarComentarios)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Passing True makes each table also reload its own column fields, which is what SchemaChanged
    ''' and Clone need.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Each table is found by its name, so the names used here must match those given in InitClass
    ''' and in the table constructors. A name with no table gives Nothing, and the Is Nothing checks
    ''' then skip the table-level InitVars instead of failing. With initTable False only the
    ''' DataSet's table fields are refreshed and the column fields inside each table are left as
    ''' they are.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableActivarComentarios = CType(MyBase.Tables("ActivarComentarios"),ActivarComentariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableActivarComentarios) Is Nothing) Then
                Me.tableActivarComentarios.InitVars
            End If
        End If
        Me.tableComentariosPorHoras = CType(MyBase.Tables("ComentariosPorHoras"),ComentariosPorHorasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComentariosPorHoras) Is Nothing) Then
                Me.tableComentariosPorHoras.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the whole schema once: the DataSet name and XML namespace, constraint enforcement and
    ''' the two tables, each of which creates its own columns and key in its own InitClass. Tables
    ''' are added in a fixed order, ActivarComentarios first, so index-based access to Tables sees
    ''' that order.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsActivarComentarios"
        Me.Prefix = ""
        ' The XML namespace used when the DataSet is written or read as XML, so changing it
        ' changes how data already stored as XML is matched.
        Me.Namespace = "http://tempuri.org/DsActivarComentarios.xsd"
        ' With enforcement on, a duplicate Codigo in ActivarComentarios, or a duplicate Codigo and
        ' Linea pair in ComentariosPorHoras, is rejected with a ConstraintException as soon as the
        ' row is added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableActivarComentarios = New ActivarComentariosDataTable()
        MyBase.Tables.Add(Me.tableActivarComentarios)
        Me.tableComentariosPorHoras = New ComentariosPorHorasDataTable()
        MyBase.Tables.Add(Me.tableComentariosPorHoras)
    End Sub

    ''' <summary>
    ''' Only Remove is acted on; Add and Refresh leave the cached fields alone. Example: removing
    ''' ComentariosPorHoras from Tables reruns InitVars, the name lookup finds nothing and the
    ''' ComentariosPorHoras property then returns Nothing.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature of the four typed row events of ActivarComentariosDataTable; the event argument
    ''' carries the row already cast to ActivarComentariosRow.
    ''' </summary>
    Public Delegate Sub ActivarComentariosRowChangeEventHandler(ByVal sender As Object, ByVal e As ActivarComentariosRowChangeEvent)

    Partial Public Class ActivarComentariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ActivarComentariosRow)

        ''' <summary>
        ''' Cached column references filled by InitClass or InitVars; the typed row properties read
        ''' and write values through these fields instead of by column name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnActivar_Opcion As Global.System.Data.DataColumn

        Private columnAlTotalizar As Global.System.Data.DataColumn

        Private columnAlAbrirMesa As Global.System.Data.DataColumn

        Private columnDescripcion_1 As Global.System.Data.DataColumn

        Private columnDescripcion_2 As Global.System.Data.DataColumn

        Private columnDescripcion_3 As Global.System.Data.DataColumn

        Private columnDescripcion_4 As Global.System.Data.DataColumn

        ''' <summary>
        ''' The parameterless constructor sets the table name before InitClass, and InitVars in the
        ''' DataSet later looks the table up by exactly this name.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ActivarComentarios"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only the name, the prefix, the minimum capacity and whichever of CaseSensitive,
        ''' Locale and Namespace differ from the owning DataSet, so settings that match the DataSet
        ''' stay inherited. No columns are added here. The given table must belong to a DataSet,
        ''' since its DataSet's properties are read. Locales are compared through their string form.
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
        ''' Each column property returns the cached field, which is Nothing until InitClass or
        ''' InitVars has run.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property Activar_OpcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Opcion
            End Get
        End Property

        Public ReadOnly Property AlTotalizarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlTotalizar
            End Get
        End Property

        Public ReadOnly Property AlAbrirMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlAbrirMesa
            End Get
        End Property

        Public ReadOnly Property Descripcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_1
            End Get
        End Property

        Public ReadOnly Property Descripcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_3
            End Get
        End Property

        Public ReadOnly Property Descripcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_4
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, so it includes rows marked Deleted until the changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count minus 1 makes Rows
        ''' throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ActivarComentariosRow
            Get
                Return CType(Me.Rows(index),ActivarComentariosRow)
            End Get
        End Property

        ''' <summary>
        ''' Each of these events is raised right after the matching base handler, so DataTable's own
        ''' RowChanging, RowChanged, RowDeleting and RowDeleted subscribers are notified first.
        ''' </summary>
        Public Event ActivarComentariosRowChanging As ActivarComentariosRowChangeEventHandler

        Public Event ActivarComentariosRowChanged As ActivarComentariosRowChangeEventHandler

        Public Event ActivarComentariosRowDeleting As ActivarComentariosRowChangeEventHandler

        Public Event ActivarComentariosRowDeleted As ActivarComentariosRowChangeEventHandler

        ''' <summary>
        ''' The row must come from this table's NewRow; a row already in a table, or one whose
        ''' Codigo is DBNull or already present, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddActivarComentariosRow(ByVal row As ActivarComentariosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Builds the row in one step by filling ItemArray, then adds it. Example: calling it with
        ''' Codigo 3 adds a row keyed 3; a second call with Codigo 3 throws a ConstraintException
        ''' and the table keeps only the first row.
        ''' </summary>
        Public Overloads Function AddActivarComentariosRow(ByVal Codigo As Decimal, ByVal Activar_Opcion As Boolean, ByVal AlTotalizar As Boolean, ByVal AlAbrirMesa As Boolean, ByVal Descripcion_1 As String, ByVal Descripcion_2 As String, ByVal Descripcion_3 As String, ByVal Descripcion_4 As String) As ActivarComentariosRow
            Dim rowActivarComentariosRow As ActivarComentariosRow = CType(Me.NewRow,ActivarComentariosRow)
            ' The array order has to match the column order created in InitClass, because
            ' ItemArray assigns values by position: Codigo, Activar_Opcion, AlTotalizar,
            ' AlAbrirMesa and then Descripcion_1 to Descripcion_4.
            Dim columnValuesArray() As Object = New Object() {Codigo, Activar_Opcion, AlTotalizar, AlAbrirMesa, Descripcion_1, Descripcion_2, Descripcion_3, Descripcion_4}
            rowActivarComentariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowActivarComentariosRow)
            Return rowActivarComentariosRow
        End Function

        ''' <summary>
        ''' Rows.Find searches by primary key, which exists because InitClass adds the Codigo
        ''' constraint as primary key; a code not present returns Nothing rather than throwing.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As ActivarComentariosRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ActivarComentariosRow)
        End Function

        ''' <summary>
        ''' The base Clone copies structure but not rows; InitVars then looks the columns up by name
        ''' in the clone, so its typed column fields refer to the clone's own columns rather than to
        ''' this table's.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ActivarComentariosDataTable = CType(MyBase.Clone,ActivarComentariosDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base Clone and Copy create an ActivarComentariosDataTable instead of a plain
        ''' DataTable, which the casts in Clone rely on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ActivarComentariosDataTable()
        End Function

        ''' <summary>
        ''' Looks each column up by name, so these names must stay identical to those in InitClass;
        ''' a name not present leaves its field as Nothing and the matching row property then fails
        ''' on first use.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnActivar_Opcion = MyBase.Columns("Activar_Opcion")
            Me.columnAlTotalizar = MyBase.Columns("AlTotalizar")
            Me.columnAlAbrirMesa = MyBase.Columns("AlAbrirMesa")
            Me.columnDescripcion_1 = MyBase.Columns("Descripcion_1")
            Me.columnDescripcion_2 = MyBase.Columns("Descripcion_2")
            Me.columnDescripcion_3 = MyBase.Columns("Descripcion_3")
            Me.columnDescripcion_4 = MyBase.Columns("Descripcion_4")
        End Sub

        ''' <summary>
        ''' Columns are added in a fixed order, and that order is the one ItemArray and
        ''' AddActivarComentariosRow rely on. Every column except Codigo accepts DBNull, which is
        ''' why their row getters guard against it.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnActivar_Opcion = New Global.System.Data.DataColumn("Activar_Opcion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivar_Opcion)
            Me.columnAlTotalizar = New Global.System.Data.DataColumn("AlTotalizar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlTotalizar)
            Me.columnAlAbrirMesa = New Global.System.Data.DataColumn("AlAbrirMesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlAbrirMesa)
            Me.columnDescripcion_1 = New Global.System.Data.DataColumn("Descripcion_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_1)
            Me.columnDescripcion_2 = New Global.System.Data.DataColumn("Descripcion_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_2)
            Me.columnDescripcion_3 = New Global.System.Data.DataColumn("Descripcion_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_3)
            Me.columnDescripcion_4 = New Global.System.Data.DataColumn("Descripcion_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_4)
            ' The last argument True makes this unique constraint the table's primary key, which
            ' FindByCodigo needs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' Codigo must always hold a value, so a row added without one is rejected.
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        ''' <summary>
        ''' The new row is detached until it is added, and Codigo has no default value, so it has to
        ''' be set before AddActivarComentariosRow or Rows.Add accept the row.
        ''' </summary>
        Public Function NewActivarComentariosRow() As ActivarComentariosRow
            Return CType(Me.NewRow,ActivarComentariosRow)
        End Function

        ''' <summary>
        ''' Makes NewRow and every row loaded into this table an ActivarComentariosRow, which the
        ''' CType casts in Item, the events and the Find method depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ActivarComentariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ActivarComentariosRow)
        End Function

        ''' <summary>
        ''' The four overrides call the base first and then raise the typed event with the same row
        ''' and action, so subscribers of the typed events see the change after the DataTable's own
        ''' handlers.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ActivarComentariosRowChanged(Me, New ActivarComentariosRowChangeEvent(CType(e.Row,ActivarComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ActivarComentariosRowChanging(Me, New ActivarComentariosRowChangeEvent(CType(e.Row,ActivarComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ActivarComentariosRowDeleted(Me, New ActivarComentariosRowChangeEvent(CType(e.Row,ActivarComentariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ActivarComentariosRowDeleting(Me, New ActivarComentariosRowChangeEvent(CType(e.Row,ActivarComentariosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of only marking it Deleted, so no pending
        ''' delete is kept for it; to keep one, call Delete on the row instead.
        ''' </summary>
        Public Sub RemoveActivarComentariosRow(ByVal row As ActivarComentariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ActivarComentariosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Set once from the row's table in the constructor; every property reaches its column
        ''' through this field, so the row must have been built by an ActivarComentariosDataTable.
        ''' </summary>
        Private tableActivarComentarios As ActivarComentariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableActivarComentarios = CType(Me.Table,ActivarComentariosDataTable)
        End Sub

        ''' <summary>
        ''' No DBNull guard here because the column rejects DBNull once the row is in the table; on
        ''' a new row whose Codigo has not been set yet, reading it throws an InvalidCastException
        ''' instead.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableActivarComentarios.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableActivarComentarios.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value fails the cast with an InvalidCastException, which is rethrown as a
        ''' StrongTypingException naming the column and keeping the original as inner exception;
        ''' call IsActivar_OpcionNull first when the value may be missing.
        ''' </summary>
        Public Property Activar_Opcion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableActivarComentarios.Activar_OpcionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Opcion' in table 'ActivarComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivarComentarios.Activar_OpcionColumn) = value
            End Set
        End Property

        Public Property AlTotalizar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableActivarComentarios.AlTotalizarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlTotalizar' in table 'ActivarComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivarComentarios.AlTotalizarColumn) = value
            End Set
        End Property

        Public Property AlAbrirMesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableActivarComentarios.AlAbrirMesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlAbrirMesa' in table 'ActivarComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivarComentarios.AlAbrirMesaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DBNull is not turned into Nothing or an empty string: reading an unset description
        ''' throws a StrongTypingException, so check IsDescripcion_1Null before reading.
        ''' </summary>
        Public Property Descripcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivarComentarios.Descripcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_1' in table 'ActivarComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivarComentarios.Descripcion_1Column) = value
            End Set
        End Property

        Public Property Descripcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivarComentarios.Descripcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_2' in table 'ActivarComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivarComentarios.Descripcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivarComentarios.Descripcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_3' in table 'ActivarComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivarComentarios.Descripcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableActivarComentarios.Descripcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_4' in table 'ActivarComentarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableActivarComentarios.Descripcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null and Set...Null pair covers one nullable column; Codigo has none, since it
        ''' never accepts DBNull.
        ''' </summary>
        Public Function IsActivar_OpcionNull() As Boolean
            Return Me.IsNull(Me.tableActivarComentarios.Activar_OpcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull rather than Nothing, so the typed getter for this column will throw until
        ''' a real value is written again.
        ''' </summary>
        Public Sub SetActivar_OpcionNull()
            Me(Me.tableActivarComentarios.Activar_OpcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlTotalizarNull() As Boolean
            Return Me.IsNull(Me.tableActivarComentarios.AlTotalizarColumn)
        End Function

        Public Sub SetAlTotalizarNull()
            Me(Me.tableActivarComentarios.AlTotalizarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlAbrirMesaNull() As Boolean
            Return Me.IsNull(Me.tableActivarComentarios.AlAbrirMesaColumn)
        End Function

        Public Sub SetAlAbrirMesaNull()
            Me(Me.tableActivarComentarios.AlAbrirMesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_1Null() As Boolean
            Return Me.IsNull(Me.tableActivarComentarios.Descripcion_1Column)
        End Function

        Public Sub SetDescripcion_1Null()
            Me(Me.tableActivarComentarios.Descripcion_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_2Null() As Boolean
            Return Me.IsNull(Me.tableActivarComentarios.Descripcion_2Column)
        End Function

        Public Sub SetDescripcion_2Null()
            Me(Me.tableActivarComentarios.Descripcion_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_3Null() As Boolean
            Return Me.IsNull(Me.tableActivarComentarios.Descripcion_3Column)
        End Function

        Public Sub SetDescripcion_3Null()
            Me(Me.tableActivarComentarios.Descripcion_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_4Null() As Boolean
            Return Me.IsNull(Me.tableActivarComentarios.Descripcion_4Column)
        End Function

        Public Sub SetDescripcion_4Null()
            Me(Me.tableActivarComentarios.Descripcion_4Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for the four ActivarComentarios row events; the row and the action are fixed
    ''' in the constructor and exposed read-only.
    ''' </summary>
    Public Class ActivarComentariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ActivarComentariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ActivarComentariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ActivarComentariosRow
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
    ''' Signature of the four typed row events of ComentariosPorHorasDataTable.
    ''' </summary>
    Public Delegate Sub ComentariosPorHorasRowChangeEventHandler(ByVal sender As Object, ByVal e As ComentariosPorHorasRowChangeEvent)

    Partial Public Class ComentariosPorHorasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComentariosPorHorasRow)

        ''' <summary>
        ''' Cached column references for ComentariosPorHoras, filled by InitClass or InitVars;
        ''' Codigo and Linea together form the key.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnHoraInicial As Global.System.Data.DataColumn

        Private columnHoraFinal As Global.System.Data.DataColumn

        Private columnAlTotalizar As Global.System.Data.DataColumn

        Private columnAlAbrirMesa As Global.System.Data.DataColumn

        Private columnDescripcion_1 As Global.System.Data.DataColumn

        Private columnDescripcion_2 As Global.System.Data.DataColumn

        Private columnDescripcion_3 As Global.System.Data.DataColumn

        Private columnDescripcion_4 As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name that the DataSet's InitVars looks up, then builds the columns and
        ''' the two-column key between BeginInit and EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ComentariosPorHoras"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same copying rules as the other table: only settings that differ from the owning DataSet
        ''' are taken over, no columns are created, and the given table must belong to a DataSet.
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
        ''' Returns the cached column field, which is Nothing until InitClass or InitVars has run.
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

        Public ReadOnly Property HoraInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraInicial
            End Get
        End Property

        Public ReadOnly Property HoraFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraFinal
            End Get
        End Property

        Public ReadOnly Property AlTotalizarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlTotalizar
            End Get
        End Property

        Public ReadOnly Property AlAbrirMesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlAbrirMesa
            End Get
        End Property

        Public ReadOnly Property Descripcion_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_1
            End Get
        End Property

        Public ReadOnly Property Descripcion_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_2
            End Get
        End Property

        Public ReadOnly Property Descripcion_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_3
            End Get
        End Property

        Public ReadOnly Property Descripcion_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_4
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, including rows marked Deleted until the changes are accepted.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Typed access by position; an index outside the row range makes Rows throw.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ComentariosPorHorasRow
            Get
                Return CType(Me.Rows(index),ComentariosPorHorasRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised after the base DataTable event of the same kind, carrying the row already cast to
        ''' ComentariosPorHorasRow.
        ''' </summary>
        Public Event ComentariosPorHorasRowChanging As ComentariosPorHorasRowChangeEventHandler

        Public Event ComentariosPorHorasRowChanged As ComentariosPorHorasRowChangeEventHandler

        Public Event ComentariosPorHorasRowDeleting As ComentariosPorHorasRowChangeEventHandler

        Public Event ComentariosPorHorasRowDeleted As ComentariosPorHorasRowChangeEventHandler

        ''' <summary>
        ''' Rejects a row that already belongs to a table, has DBNull in Codigo or Linea, or repeats
        ''' an existing Codigo and Linea pair.
        ''' </summary>
        Public Overloads Sub AddComentariosPorHorasRow(ByVal row As ComentariosPorHorasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Example: adding (5, 1, ...) and then (5, 2, ...) keeps both rows, since only the pair
        ''' must be unique; adding (5, 1, ...) again throws a ConstraintException. Nothing here
        ''' checks that HoraInicial is earlier than HoraFinal.
        ''' </summary>
        Public Overloads Function AddComentariosPorHorasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal HoraInicial As Date, ByVal HoraFinal As Date, ByVal AlTotalizar As Boolean, ByVal AlAbrirMesa As Boolean, ByVal Descripcion_1 As String, ByVal Descripcion_2 As String, ByVal Descripcion_3 As String, ByVal Descripcion_4 As String) As ComentariosPorHorasRow
            Dim rowComentariosPorHorasRow As ComentariosPorHorasRow = CType(Me.NewRow,ComentariosPorHorasRow)
            ' Values are matched to columns by position, so this order must follow InitClass:
            ' Codigo, Linea, HoraInicial, HoraFinal, AlTotalizar, AlAbrirMesa, then the four
            ' descriptions.
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, HoraInicial, HoraFinal, AlTotalizar, AlAbrirMesa, Descripcion_1, Descripcion_2, Descripcion_3, Descripcion_4}
            rowComentariosPorHorasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComentariosPorHorasRow)
            Return rowComentariosPorHorasRow
        End Function

        ''' <summary>
        ''' The key values have to be given in key order, Codigo first and Linea second; a pair that
        ''' is not present returns Nothing.
        ''' </summary>
        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As ComentariosPorHorasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),ComentariosPorHorasRow)
        End Function

        ''' <summary>
        ''' InitVars repoints the typed column fields at the clone's own columns, found by name;
        ''' rows are not copied.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComentariosPorHorasDataTable = CType(MyBase.Clone,ComentariosPorHorasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Makes the base Clone and Copy create a ComentariosPorHorasDataTable, so the cast in
        ''' Clone succeeds.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComentariosPorHorasDataTable()
        End Function

        ''' <summary>
        ''' Column names here must match those created in InitClass; an unknown name leaves its
        ''' field as Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnHoraInicial = MyBase.Columns("HoraInicial")
            Me.columnHoraFinal = MyBase.Columns("HoraFinal")
            Me.columnAlTotalizar = MyBase.Columns("AlTotalizar")
            Me.columnAlAbrirMesa = MyBase.Columns("AlAbrirMesa")
            Me.columnDescripcion_1 = MyBase.Columns("Descripcion_1")
            Me.columnDescripcion_2 = MyBase.Columns("Descripcion_2")
            Me.columnDescripcion_3 = MyBase.Columns("Descripcion_3")
            Me.columnDescripcion_4 = MyBase.Columns("Descripcion_4")
        End Sub

        ''' <summary>
        ''' The two hour columns use the Date type, which also holds a date part; only the combined
        ''' Codigo and Linea columns are protected from DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnHoraInicial = New Global.System.Data.DataColumn("HoraInicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraInicial)
            Me.columnHoraFinal = New Global.System.Data.DataColumn("HoraFinal", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraFinal)
            Me.columnAlTotalizar = New Global.System.Data.DataColumn("AlTotalizar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlTotalizar)
            Me.columnAlAbrirMesa = New Global.System.Data.DataColumn("AlAbrirMesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlAbrirMesa)
            Me.columnDescripcion_1 = New Global.System.Data.DataColumn("Descripcion_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_1)
            Me.columnDescripcion_2 = New Global.System.Data.DataColumn("Descripcion_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_2)
            Me.columnDescripcion_3 = New Global.System.Data.DataColumn("Descripcion_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_3)
            Me.columnDescripcion_4 = New Global.System.Data.DataColumn("Descripcion_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_4)
            ' The key spans Codigo and Linea, so one Codigo can have many lines; neither column is
            ' unique by itself, and the constraint is the primary key that FindByCodigoLinea uses.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The returned row is detached and has no key yet; Codigo and Linea have to be set before
        ''' it is added.
        ''' </summary>
        Public Function NewComentariosPorHorasRow() As ComentariosPorHorasRow
            Return CType(Me.NewRow,ComentariosPorHorasRow)
        End Function

        ''' <summary>
        ''' Ensures every row created or loaded in this table is a ComentariosPorHorasRow, as the
        ''' casts in Item, Find and the events expect.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComentariosPorHorasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComentariosPorHorasRow)
        End Function

        ''' <summary>
        ''' Base handler first, then the typed event with the same row and action; the other three
        ''' overrides follow the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ComentariosPorHorasRowChanged(Me, New ComentariosPorHorasRowChangeEvent(CType(e.Row,ComentariosPorHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ComentariosPorHorasRowChanging(Me, New ComentariosPorHorasRowChangeEvent(CType(e.Row,ComentariosPorHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ComentariosPorHorasRowDeleted(Me, New ComentariosPorHorasRowChangeEvent(CType(e.Row,ComentariosPorHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ComentariosPorHorasRowDeleting(Me, New ComentariosPorHorasRowChangeEvent(CType(e.Row,ComentariosPorHorasRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row immediately, leaving no pending delete for it, unlike calling Delete on
        ''' the row.
        ''' </summary>
        Public Sub RemoveComentariosPorHorasRow(ByVal row As ComentariosPorHorasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ComentariosPorHorasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Bound to the row's table when the row is built and used by every property to reach its
        ''' column.
        ''' </summary>
        Private tableComentariosPorHoras As ComentariosPorHorasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComentariosPorHoras = CType(Me.Table,ComentariosPorHorasDataTable)
        End Sub

        ''' <summary>
        ''' Codigo and Linea have no DBNull guard because the table refuses DBNull in them; reading
        ''' either on a new row before it is set throws an InvalidCastException.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableComentariosPorHoras.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableComentariosPorHoras.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableComentariosPorHoras.LineaColumn),Decimal)
            End Get
            Set
                Me(Me.tableComentariosPorHoras.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Unset hours are DBNull and make this getter throw a StrongTypingException; use
        ''' IsHoraInicialNull first, since no default hour is supplied here.
        ''' </summary>
        Public Property HoraInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComentariosPorHoras.HoraInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraInicial' in table 'ComentariosPorHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentariosPorHoras.HoraInicialColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' No relation to HoraInicial is enforced by the row or the table, so a final hour earlier
        ''' than the initial one is stored as given.
        ''' </summary>
        Public Property HoraFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableComentariosPorHoras.HoraFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HoraFinal' in table 'ComentariosPorHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentariosPorHoras.HoraFinalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull flag is not read as False: the getter throws, so IsAlTotalizarNull tells an
        ''' unset flag apart from a False one.
        ''' </summary>
        Public Property AlTotalizar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComentariosPorHoras.AlTotalizarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlTotalizar' in table 'ComentariosPorHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentariosPorHoras.AlTotalizarColumn) = value
            End Set
        End Property

        Public Property AlAbrirMesa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableComentariosPorHoras.AlAbrirMesaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlAbrirMesa' in table 'ComentariosPorHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentariosPorHoras.AlAbrirMesaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each description getter throws on DBNull instead of returning Nothing, so check the
        ''' matching Is...Null method first.
        ''' </summary>
        Public Property Descripcion_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentariosPorHoras.Descripcion_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_1' in table 'ComentariosPorHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentariosPorHoras.Descripcion_1Column) = value
            End Set
        End Property

        Public Property Descripcion_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentariosPorHoras.Descripcion_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_2' in table 'ComentariosPorHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentariosPorHoras.Descripcion_2Column) = value
            End Set
        End Property

        Public Property Descripcion_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentariosPorHoras.Descripcion_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_3' in table 'ComentariosPorHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentariosPorHoras.Descripcion_3Column) = value
            End Set
        End Property

        Public Property Descripcion_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableComentariosPorHoras.Descripcion_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_4' in table 'ComentariosPorHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComentariosPorHoras.Descripcion_4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Every column except Codigo and Linea has an Is...Null and Set...Null pair, the only way
        ''' to test or clear a value without the typed getter throwing.
        ''' </summary>
        Public Function IsHoraInicialNull() As Boolean
            Return Me.IsNull(Me.tableComentariosPorHoras.HoraInicialColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull, after which HoraInicial throws until a new Date is assigned.
        ''' </summary>
        Public Sub SetHoraInicialNull()
            Me(Me.tableComentariosPorHoras.HoraInicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHoraFinalNull() As Boolean
            Return Me.IsNull(Me.tableComentariosPorHoras.HoraFinalColumn)
        End Function

        Public Sub SetHoraFinalNull()
            Me(Me.tableComentariosPorHoras.HoraFinalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlTotalizarNull() As Boolean
            Return Me.IsNull(Me.tableComentariosPorHoras.AlTotalizarColumn)
        End Function

        Public Sub SetAlTotalizarNull()
            Me(Me.tableComentariosPorHoras.AlTotalizarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlAbrirMesaNull() As Boolean
            Return Me.IsNull(Me.tableComentariosPorHoras.AlAbrirMesaColumn)
        End Function

        Public Sub SetAlAbrirMesaNull()
            Me(Me.tableComentariosPorHoras.AlAbrirMesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_1Null() As Boolean
            Return Me.IsNull(Me.tableComentariosPorHoras.Descripcion_1Column)
        End Function

        Public Sub SetDescripcion_1Null()
            Me(Me.tableComentariosPorHoras.Descripcion_1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_2Null() As Boolean
            Return Me.IsNull(Me.tableComentariosPorHoras.Descripcion_2Column)
        End Function

        Public Sub SetDescripcion_2Null()
            Me(Me.tableComentariosPorHoras.Descripcion_2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_3Null() As Boolean
            Return Me.IsNull(Me.tableComentariosPorHoras.Descripcion_3Column)
        End Function

        Public Sub SetDescripcion_3Null()
            Me(Me.tableComentariosPorHoras.Descripcion_3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_4Null() As Boolean
            Return Me.IsNull(Me.tableComentariosPorHoras.Descripcion_4Column)
        End Function

        Public Sub SetDescripcion_4Null()
            Me(Me.tableComentariosPorHoras.Descripcion_4Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event argument for the four ComentariosPorHoras row events; row and action are set once in
    ''' the constructor and only read afterwards.
    ''' </summary>
    Public Class ComentariosPorHorasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ComentariosPorHorasRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and action exactly as received; the table always passes the row already
        ''' cast to its typed class.
        ''' </summary>
        Public Sub New(ByVal row As ComentariosPorHorasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ComentariosPorHorasRow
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
