Option Strict Off
Option Explicit On

' Typed DataSet DsMotivosTraspaso: the reasons of stock transfers and adjustments
' (MotivosDeTraspaso), in the designer's shape from the columns their callers read.

Partial Public Class DsMotivosTraspaso
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the single table, set by InitClass and re-read by name in InitVars. The
    ''' typed property returns this field instead of looking the table up each time.
    ''' </summary>
    Private tableMotivosDeTraspaso As MotivosDeTraspasoDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema,
    ''' InitClass sets it again, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup so the table and its unique key are built
        ' as one batch.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. Removing a table or relation from this DataSet
        ' makes SchemaChanged refresh the cached table field.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MotivosDeTraspaso() As MotivosDeTraspasoDataTable
        Get
            ' Returns the cached field. It becomes Nothing once the table named MotivosDeTraspaso
            ' has been removed from Tables and InitVars has run.
            Return Me.tableMotivosDeTraspaso
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Hides the base member but returns the same collection, so a removal through it still fires
    ''' the handler wired in the constructor.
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
    ''' The base DataSet calls this hook to set up the schema of a derived instance. It repeats the
    ''' constructor's table setup but attaches no SchemaChanged handler.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' InitVars re-reads the table field by name so that the clone's typed property refers to
        ' the table the clone actually holds.
        Dim cln As DsMotivosTraspaso = CType(MyBase.Clone,DsMotivosTraspaso)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that also refreshes the table's own column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup by name gives Nothing when the table is absent. The Nothing check below then
        ' skips the column refresh.
        Me.tableMotivosDeTraspaso = CType(MyBase.Tables("MotivosDeTraspaso"),MotivosDeTraspasoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMotivosDeTraspaso) Is Nothing) Then
                Me.tableMotivosDeTraspaso.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsMotivosTraspaso"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsMotivosTraspaso.xsd"
        ' Constraints are enforced, so the unique key on Codigo is checked on each add or edit,
        ' and a duplicate Codigo raises an exception at once.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMotivosDeTraspaso = New MotivosDeTraspasoDataTable()
        ' Adding the table to the base collection makes it part of serialization, Clone and
        ' SchemaChanged; setting the field alone would not.
        MyBase.Tables.Add(Me.tableMotivosDeTraspaso)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter here. An added table does not replace the cached field, while a
        ' removed one must not stay referenced.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events of the table.
    ''' </summary>
    Public Delegate Sub MotivosDeTraspasoRowChangeEventHandler(ByVal sender As Object, ByVal e As MotivosDeTraspasoRowChangeEvent)

    Partial Public Class MotivosDeTraspasoDataTable
        Inherits Global.System.Data.TypedTableBase(Of MotivosDeTraspasoRow)

        ''' <summary>
        ''' Set by InitClass and re-read by name in InitVars. The row accessors use these column
        ''' fields directly.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MotivosDeTraspaso"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from an existing table but adds no columns. CaseSensitive, Locale and
        ''' Namespace are kept only where they differ from that table's DataSet, so the table passed
        ''' must belong to a DataSet.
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted that have not been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the base row to the typed row. An index outside 0 to Count - 1 fails in Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As MotivosDeTraspasoRow
            Get
                Return CType(Me.Rows(index),MotivosDeTraspasoRow)
            End Get
        End Property

        Public Event MotivosDeTraspasoRowChanging As MotivosDeTraspasoRowChangeEventHandler

        Public Event MotivosDeTraspasoRowChanged As MotivosDeTraspasoRowChangeEventHandler

        Public Event MotivosDeTraspasoRowDeleting As MotivosDeTraspasoRowChangeEventHandler

        Public Event MotivosDeTraspasoRowDeleted As MotivosDeTraspasoRowChangeEventHandler

        Public Overloads Sub AddMotivosDeTraspasoRow(ByVal row As MotivosDeTraspasoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray in column order, Codigo then Descripcion, so
        ''' AddMotivosDeTraspasoRow(3, "x") gives Codigo 3 and Descripcion "x". A Codigo already
        ''' present fails the unique key, and the row is not added.
        ''' </summary>
        Public Overloads Function AddMotivosDeTraspasoRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As MotivosDeTraspasoRow
            Dim rowMotivosDeTraspasoRow As MotivosDeTraspasoRow = CType(Me.NewRow,MotivosDeTraspasoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowMotivosDeTraspasoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMotivosDeTraspasoRow)
            Return rowMotivosDeTraspasoRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As MotivosDeTraspasoRow
            ' Relies on the primary key that InitClass sets through the unique constraint. Returns
            ' Nothing when no row has that Codigo.
            Return CType(Me.Rows.Find(New Object() {Codigo}),MotivosDeTraspasoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base copy rebuilds the columns, so InitVars re-binds the column fields to the
            ' clone's own columns.
            Dim cln As MotivosDeTraspasoDataTable = CType(MyBase.Clone,MotivosDeTraspasoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets base operations such as Clone create this typed table instead of a plain
            ' DataTable.
            Return New MotivosDeTraspasoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            ' The last argument, true, makes this unique constraint the table's primary key, which
            ' FindByCodigo and Rows.Find need.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' A row without a Codigo is refused when added, so every stored row has a key to find
            ' it by.
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The new row starts detached with both columns DBNull. Set Codigo before adding it, or
        ''' the add is refused.
        ''' </summary>
        Public Function NewMotivosDeTraspasoRow() As MotivosDeTraspasoRow
            Return CType(Me.NewRow,MotivosDeTraspasoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every new row, whether from NewRow, an add or a fill, is built as the typed row
            ' through this override.
            Return New MotivosDeTraspasoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MotivosDeTraspasoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event is raised with the same row, cast,
            ' and the same action. The other three overrides keep this order.
            MyBase.OnRowChanged(e)
            RaiseEvent MotivosDeTraspasoRowChanged(Me, New MotivosDeTraspasoRowChangeEvent(CType(e.Row,MotivosDeTraspasoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MotivosDeTraspasoRowChanging(Me, New MotivosDeTraspasoRowChangeEvent(CType(e.Row,MotivosDeTraspasoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MotivosDeTraspasoRowDeleted(Me, New MotivosDeTraspasoRowChangeEvent(CType(e.Row,MotivosDeTraspasoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MotivosDeTraspasoRowDeleting(Me, New MotivosDeTraspasoRowChangeEvent(CType(e.Row,MotivosDeTraspasoRow), e.Action))
        End Sub

        Public Sub RemoveMotivosDeTraspasoRow(ByVal row As MotivosDeTraspasoRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted. A later update
            ' to the database therefore does not delete it; Delete on the row does that.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MotivosDeTraspasoRow
        Inherits Global.System.Data.DataRow

        Private tableMotivosDeTraspaso As MotivosDeTraspasoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Caches the owning typed table so that the properties reach its column objects
            ' directly.
            Me.tableMotivosDeTraspaso = CType(Me.Table,MotivosDeTraspasoDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    ' A DBNull Codigo cannot be cast to Decimal, so the InvalidCastException is
                    ' rethrown as StrongTypingException naming the column. Since Codigo refuses
                    ' DBNull in the table, this mostly concerns rows not yet added.
                    Return CType(Me(Me.tableMotivosDeTraspaso.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'MotivosDeTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotivosDeTraspaso.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    ' Descripcion allows DBNull, so call IsDescripcionNull before reading it. A
                    ' null value ends in StrongTypingException, not in Nothing.
                    Return CType(Me(Me.tableMotivosDeTraspaso.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'MotivosDeTraspaso' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotivosDeTraspaso.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMotivosDeTraspaso.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            ' Stores DBNull, which IsDescripcionNull then reports as True.
            Me(Me.tableMotivosDeTraspaso.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class MotivosDeTraspasoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Set once by the constructor and exposed read-only, together with eventAction.
        ''' </summary>
        Private eventRow As MotivosDeTraspasoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MotivosDeTraspasoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MotivosDeTraspasoRow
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
