Option Strict Off
Option Explicit On

' Typed DataSet DsSubFamilias (table SubFamilias), which FormsBasicos's SubFamiliasForm binds and no file holds,
' written in the designer's shape from the columns the form and the callers use.

Partial Public Class DsSubFamilias
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the table held in Tables; InitVars re-reads it by name after a clone or
    ''' a removal, so it becomes Nothing when no table named SubFamilias is present.
    ''' </summary>
    Private tableSubFamilias As SubFamiliasDataTable

    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property; it starts as
    ''' IncludeSchema, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' BeginInit and EndInit wrap the schema build, so the table and its constraint are added as
    ''' one initialisation; the handler is attached after InitClass and reacts only to removals, so
    ''' the initial Tables.Add leaves the cached field alone.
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
    ''' Returns the field that InitClass or InitVars cached instead of looking the table up by name
    ''' on each call.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SubFamilias() As SubFamiliasDataTable
        Get
            Return Me.tableSubFamilias
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes only the local field, so this is the value Clone carries over to the copy.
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
    ''' Shadows hides the base member with one that returns the same base collection; it adds no
    ''' typing of its own.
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
    ''' Rebuilds the schema as the constructor does but attaches no SchemaChanged handler, so on an
    ''' instance set up this way a removal does not refresh the cached field.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base copy brings the schema; InitVars then points the clone's cached table and column
    ''' fields at the clone's own table, and the serialization mode is copied by hand because this
    ''' class keeps it in its own field.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsSubFamilias = CType(MyBase.Clone,DsSubFamilias)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that refreshes both the DataSet's table field and that table's column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' CType of a missing table gives Nothing, and the null check then skips the column refresh;
    ''' passing False refreshes only the DataSet's own field.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSubFamilias = CType(MyBase.Tables("SubFamilias"),SubFamiliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSubFamilias) Is Nothing) Then
                Me.tableSubFamilias.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' With EnforceConstraints set to True, the unique key on Codigo and its non-null rule are
    ''' checked as soon as a row is added or changed.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsSubFamilias"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSubFamilias.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSubFamilias = New SubFamiliasDataTable()
        MyBase.Tables.Add(Me.tableSubFamilias)
    End Sub

    ''' <summary>
    ''' Only removals matter: after Tables.Remove("SubFamilias"), InitVars finds no table, and
    ''' SubFamilias then returns Nothing rather than the detached table.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events that SubFamiliasDataTable raises.
    ''' </summary>
    Public Delegate Sub SubFamiliasRowChangeEventHandler(ByVal sender As Object, ByVal e As SubFamiliasRowChangeEvent)

    Partial Public Class SubFamiliasDataTable
        Inherits Global.System.Data.TypedTableBase(Of SubFamiliasRow)

        ''' <summary>
        ''' Column references set by InitClass and re-read by name in InitVars; CodigoColumn and
        ''' DescripcionColumn return them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "SubFamilias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only the table-level settings that differ from those of the source table's
        ''' DataSet, plus prefix and capacity; no columns are copied, and the source must belong to
        ''' a DataSet because its DataSet properties are read.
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
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at the given position; an index outside 0 to Count minus 1 throws from the
        ''' underlying Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As SubFamiliasRow
            Get
                Return CType(Me.Rows(index),SubFamiliasRow)
            End Get
        End Property

        Public Event SubFamiliasRowChanging As SubFamiliasRowChangeEventHandler

        Public Event SubFamiliasRowChanged As SubFamiliasRowChangeEventHandler

        Public Event SubFamiliasRowDeleting As SubFamiliasRowChangeEventHandler

        Public Event SubFamiliasRowDeleted As SubFamiliasRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewSubFamiliasRow on this table; if its Codigo is already present
        ''' or left unset, the key constraint fails and the row is not added.
        ''' </summary>
        Public Overloads Sub AddSubFamiliasRow(ByVal row As SubFamiliasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' This works because InitClass makes Codigo the primary key; it returns Nothing when no
        ''' row has that code, e.g. FindByCodigo(7D) on a table holding only codes 1 and 2.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As SubFamiliasRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),SubFamiliasRow)
        End Function

        ''' <summary>
        ''' As with the DataSet, the cloned table's column fields must be re-read from its own
        ''' Columns collection.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SubFamiliasDataTable = CType(MyBase.Clone,SubFamiliasDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base operations such as Clone create a SubFamiliasDataTable rather than a plain
        ''' DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SubFamiliasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        ''' <summary>
        ''' The True argument makes Constraint1 the primary key that FindByCodigo needs, and Codigo
        ''' is also kept non-null; Descripcion stays nullable.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' Returns a detached typed row; it joins the table only through AddSubFamiliasRow or
        ''' Rows.Add.
        ''' </summary>
        Public Function NewSubFamiliasRow() As SubFamiliasRow
            Return CType(Me.NewRow,SubFamiliasRow)
        End Function

        ''' <summary>
        ''' Every row the table builds is a SubFamiliasRow, which is what makes the CType casts in
        ''' Item and in the event overrides succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SubFamiliasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SubFamiliasRow)
        End Function

        ''' <summary>
        ''' The base handler runs first, then the typed event is raised with the same row and action
        ''' wrapped in SubFamiliasRowChangeEvent; the three overrides below follow the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SubFamiliasRowChanged(Me, New SubFamiliasRowChangeEvent(CType(e.Row,SubFamiliasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SubFamiliasRowChanging(Me, New SubFamiliasRowChangeEvent(CType(e.Row,SubFamiliasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SubFamiliasRowDeleted(Me, New SubFamiliasRowChangeEvent(CType(e.Row,SubFamiliasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SubFamiliasRowDeleting(Me, New SubFamiliasRowChangeEvent(CType(e.Row,SubFamiliasRow), e.Action))
        End Sub

        Public Sub RemoveSubFamiliasRow(ByVal row As SubFamiliasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SubFamiliasRow
        Inherits Global.System.Data.DataRow

        Private tableSubFamilias As SubFamiliasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSubFamilias = CType(Me.Table,SubFamiliasDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value makes the Decimal cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column; there is no IsCodigoNull, because the column
        ''' rejects DBNull.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSubFamilias.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'SubFamilias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubFamilias.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Call IsDescripcionNull first, because reading a DBNull description throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSubFamilias.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'SubFamilias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSubFamilias.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSubFamilias.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull; after that, IsDescripcionNull returns True and the Descripcion getter
        ''' throws.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableSubFamilias.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event data for the typed row events: the row involved and the DataRowAction the table
    ''' reported.
    ''' </summary>
    Public Class SubFamiliasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SubFamiliasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SubFamiliasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SubFamiliasRow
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
