Option Strict Off
Option Explicit On

' Typed DataSet DsTerminalesTAC, written in the designer's own shape;
' its tables and columns are those FormsBasicos's PlantillaTacForm bind and read.

Partial Public Class DsTerminalesTAC
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the only table this DataSet holds. InitClass creates it and InitVars
    ''' re-reads it by name, so it becomes Nothing once no table named TerminalesTAC is left in
    ''' Tables.
    ''' </summary>
    Private tableTerminalesTAC As TerminalesTACDataTable

    ''' <summary>
    ''' Starts as IncludeSchema. Clone copies the current value, so a clone serializes its schema
    ''' the same way as its source.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then attaches SchemaChanged to both the
    ''' Tables and Relations collections. The handlers are attached after InitClass, so the Add that
    ''' InitClass makes is never seen by them.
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

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TerminalesTAC() As TerminalesTACDataTable
        Get
            ' Returns the cached field instead of looking the table up again. InitVars keeps it
            ' current after a clone or a removal.
            Return Me.tableTerminalesTAC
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
    ''' Rebuilds the schema with the same steps as the constructor, but it does not attach the
    ''' SchemaChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone returns an instance of this type with the same schema. InitVars then
        ' points the clone's cached table and column fields at the clone's own objects.
        Dim cln As DsTerminalesTAC = CType(MyBase.Clone,DsTerminalesTAC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        ' The parameterless form always refreshes the column fields as well as the table field.
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' With initTable False, only the table field is refreshed and the column fields keep their old
    ''' values. A name lookup that finds no table yields Nothing, and the check below skips the
    ''' column refresh in that case.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTerminalesTAC = CType(MyBase.Tables("TerminalesTAC"),TerminalesTACDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminalesTAC) Is Nothing) Then
                Me.tableTerminalesTAC.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTerminalesTAC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTerminalesTAC.xsd"
        ' Constraints are enforced, so the primary key that the table's InitClass puts on Codigo
        ' is checked on every add and change. A second row with the same Codigo throws
        ' ConstraintException.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTerminalesTAC = New TerminalesTACDataTable()
        MyBase.Tables.Add(Me.tableTerminalesTAC)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals are handled. After a table or relation is removed, InitVars re-reads the
        ' table by name, so the cached field never keeps pointing at a table that has left the
        ' collection. Adds and refreshes are ignored.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events. Handlers receive the typed row and the
    ''' DataRowAction that the base event reported.
    ''' </summary>
    Public Delegate Sub TerminalesTACRowChangeEventHandler(ByVal sender As Object, ByVal e As TerminalesTACRowChangeEvent)

    Partial Public Class TerminalesTACDataTable
        Inherits Global.System.Data.TypedTableBase(Of TerminalesTACRow)

        ''' <summary>
        ''' The column fields are filled by InitClass at construction and re-read by name in
        ''' InitVars after cloning. The column properties below only return them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCod_Comu As Global.System.Data.DataColumn

        Private columnRuta_Dest As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass, so the table already has its name when its columns
        ''' and constraint are created.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "TerminalesTAC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from another table, but not its columns or rows.
        ''' CaseSensitive, Locale and Namespace are taken only when they differ from the owning
        ''' DataSet's, so a setting the table merely inherits stays inherited. table.DataSet must
        ''' not be Nothing, or these comparisons throw NullReferenceException.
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

        Public ReadOnly Property Cod_ComuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Comu
            End Get
        End Property

        Public ReadOnly Property Ruta_DestColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Dest
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same value as Rows.Count. That count includes rows marked Deleted whose deletion
                ' has not been accepted yet.
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TerminalesTACRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table a
                ' TerminalesTACRow. An index outside 0 to Count - 1 throws from Rows.
                Return CType(Me.Rows(index),TerminalesTACRow)
            End Get
        End Property

        Public Event TerminalesTACRowChanging As TerminalesTACRowChangeEventHandler

        Public Event TerminalesTACRowChanged As TerminalesTACRowChangeEventHandler

        Public Event TerminalesTACRowDeleting As TerminalesTACRowChangeEventHandler

        Public Event TerminalesTACRowDeleted As TerminalesTACRowChangeEventHandler

        Public Overloads Sub AddTerminalesTACRow(ByVal row As TerminalesTACRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray by position, so the argument order must match the column order
        ''' in InitClass: Codigo, Descripcion, Cod_Comu, Ruta_Dest. For example,
        ''' AddTerminalesTACRow(7, "A", 1, "B") succeeds, but a following AddTerminalesTACRow(7,
        ''' "C", 2, "D") fails at Rows.Add with ConstraintException because Codigo 7 is already
        ''' taken.
        ''' </summary>
        Public Overloads Function AddTerminalesTACRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal Cod_Comu As Decimal, ByVal Ruta_Dest As String) As TerminalesTACRow
            Dim rowTerminalesTACRow As TerminalesTACRow = CType(Me.NewRow,TerminalesTACRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, Cod_Comu, Ruta_Dest}
            rowTerminalesTACRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminalesTACRow)
            Return rowTerminalesTACRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As TerminalesTACRow
            ' Rows.Find works because the constraint on Codigo is created as the primary key. It
            ' returns Nothing when no row has that Codigo.
            Return CType(Me.Rows.Find(New Object() {Codigo}),TerminalesTACRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars binds the clone's column fields to the clone's own columns. Without it they
            ' would stay unset.
            Dim cln As TerminalesTACDataTable = CType(MyBase.Clone,TerminalesTACDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base cloning and copying create a TerminalesTACDataTable instead of a plain
            ' DataTable.
            Return New TerminalesTACDataTable()
        End Function

        Friend Sub InitVars()
            ' Columns are looked up by name. A column that is missing from the table leaves its
            ' field Nothing.
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCod_Comu = MyBase.Columns("Cod_Comu")
            Me.columnRuta_Dest = MyBase.Columns("Ruta_Dest")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCod_Comu = New Global.System.Data.DataColumn("Cod_Comu", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Comu)
            Me.columnRuta_Dest = New Global.System.Data.DataColumn("Ruta_Dest", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Dest)
            ' The final True makes this constraint the table's primary key, which FindByCodigo
            ' depends on. AllowDBNull False keeps every row in the table holding a Codigo.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        Public Function NewTerminalesTACRow() As TerminalesTACRow
            ' The row is detached. It has no Codigo and belongs to no collection until it is
            ' passed to AddTerminalesTACRow.
            Return CType(Me.NewRow,TerminalesTACRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by NewRow. This override is what makes every row of the table a
            ' TerminalesTACRow.
            Return New TerminalesTACRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TerminalesTACRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base method runs first, so subscribers to DataTable.RowChanged are notified
            ' before subscribers to the typed event. Both receive the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent TerminalesTACRowChanged(Me, New TerminalesTACRowChangeEvent(CType(e.Row,TerminalesTACRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TerminalesTACRowChanging(Me, New TerminalesTACRowChangeEvent(CType(e.Row,TerminalesTACRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TerminalesTACRowDeleted(Me, New TerminalesTACRowChangeEvent(CType(e.Row,TerminalesTACRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Runs before the deletion completes, so handlers can still read the row's current
            ' values.
            MyBase.OnRowDeleting(e)
            RaiseEvent TerminalesTACRowDeleting(Me, New TerminalesTACRowChangeEvent(CType(e.Row,TerminalesTACRow), e.Action))
        End Sub

        Public Sub RemoveTerminalesTACRow(ByVal row As TerminalesTACRow)
            ' Rows.Remove takes the row out of the collection at once. Delete, by contrast, marks
            ' the row Deleted until the changes are accepted.
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TerminalesTACRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table, cached once in the constructor so each property reaches its column
        ''' without a lookup.
        ''' </summary>
        Private tableTerminalesTAC As TerminalesTACDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminalesTAC = CType(Me.Table,TerminalesTACDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                ' Unlike the other columns there is no Try here. On a new row whose Codigo is not
                ' set yet, the value is DBNull and the cast throws InvalidCastException directly.
                Return CType(Me(Me.tableTerminalesTAC.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableTerminalesTAC.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    ' A DBNull value fails this cast, and the Catch rethrows it as
                    ' StrongTypingException. Callers should test IsDescripcionNull before reading.
                    Return CType(Me(Me.tableTerminalesTAC.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'TerminalesTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesTAC.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cod_Comu() As Decimal
            Get
                Try 
                    ' Cod_Comu has no null rule, so rows may hold DBNull here. Test IsCod_ComuNull
                    ' first to avoid the StrongTypingException below.
                    Return CType(Me(Me.tableTerminalesTAC.Cod_ComuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Comu' in table 'TerminalesTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesTAC.Cod_ComuColumn) = value
            End Set
        End Property

        Public Property Ruta_Dest() As String
            Get
                Try 
                    ' Ruta_Dest follows the same DBNull rule, checked with IsRuta_DestNull.
                    Return CType(Me(Me.tableTerminalesTAC.Ruta_DestColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Dest' in table 'TerminalesTAC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesTAC.Ruta_DestColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            ' Returns True while the column holds DBNull, which is what a new row has in this
            ' column until it is assigned.
            Return Me.IsNull(Me.tableTerminalesTAC.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            ' Stores DBNull, the value that IsDescripcionNull tests for and that makes the
            ' Descripcion getter throw.
            Me(Me.tableTerminalesTAC.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_ComuNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesTAC.Cod_ComuColumn)
        End Function

        Public Sub SetCod_ComuNull()
            Me(Me.tableTerminalesTAC.Cod_ComuColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRuta_DestNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesTAC.Ruta_DestColumn)
        End Function

        Public Sub SetRuta_DestNull()
            Me(Me.tableTerminalesTAC.Ruta_DestColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class TerminalesTACRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The row and action are captured when the event is raised and are only readable
        ''' afterwards.
        ''' </summary>
        Private eventRow As TerminalesTACRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TerminalesTACRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TerminalesTACRow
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
