Option Strict Off
Option Explicit On

' Typed DataSet DsTermLineControl, written in the designer's own shape;
' its tables and columns are those the POS's terminal grids (SendTerminalSalesForm, TerminalSelectionForm,
' InstantSalesReceptionForm, ButtonPanelForm, ConfigurationForm) bind and read.
' One row a terminal; Codigo is the line (head office destination) it sends through, shared by terminals.

Partial Public Class DsTermLineControl
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Typed handle on the one table in this set. InitClass sets it on construction. InitVars looks
    ''' it up again by name after a Clone or a removal, so it stays pointed at the instance actually
    ''' held in Tables.
    ''' </summary>
    Private tableTermLineControl As TermLineControlDataTable

    ''' <summary>
    ''' Starts as IncludeSchema, so the serialized set carries its full table and column schema.
    ''' Clone copies whatever value is current onto the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' InitClass builds the table inside BeginInit/EndInit. Only after that are the
    ''' collection-changed handlers attached, so adding the table itself never reaches
    ''' SchemaChanged. Later removals of tables or relations do reach it and re-bind the typed
    ''' field.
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
    Public ReadOnly Property TermLineControl() As TermLineControlDataTable
        Get
            Return Me.tableTermLineControl
        End Get
    End Property

    ''' <summary>
    ''' Kept in a private field so the getter returns the value last set here. InitClass and Clone
    ''' both write through this setter.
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
    ''' Returns the base collection unchanged. Looking up "TermLineControl" by name gives the same
    ''' object as the typed TermLineControl property.
    ''' </summary>
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Returns the base relation collection; InitClass adds no relations to it.
    ''' </summary>
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Base DataSet hook that rebuilds the schema through the same InitClass path as the
    ''' constructor. It does not attach the SchemaChanged handlers the constructor adds.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema but not the typed fields. InitVars then finds the copy's
    ''' own table by name and refreshes its column fields, so accessors on the copy never touch this
    ''' set's table. The schema mode is copied explicitly afterwards.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTermLineControl = CType(MyBase.Clone,DsTermLineControl)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that rebinds the table and also its cached column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' The table is looked up by its fixed name. If no table has that name, the field becomes
    ''' Nothing and the column refresh is skipped. If a table has that name but is not a
    ''' TermLineControlDataTable, the CType throws.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTermLineControl = CType(MyBase.Tables("TermLineControl"),TermLineControlDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTermLineControl) Is Nothing) Then
                Me.tableTermLineControl.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' EnforceConstraints is on, so the unique key on Terminal is checked on every add and every
    ''' edit of a row, not only when a load finishes.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsTermLineControl"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTermLineControl.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTermLineControl = New TermLineControlDataTable()
        MyBase.Tables.Add(Me.tableTermLineControl)
    End Sub

    ''' <summary>
    ''' Only removals act here. Once the table has been removed, InitVars finds nothing by name and
    ''' the typed field becomes Nothing. Adds and refreshes are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Shared signature for the four typed row events the table raises, each carrying the row
    ''' already cast to TermLineControlRow.
    ''' </summary>
    Public Delegate Sub TermLineControlRowChangeEventHandler(ByVal sender As Object, ByVal e As TermLineControlRowChangeEvent)

    Partial Public Class TermLineControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of TermLineControlRow)

        ''' <summary>
        ''' Column objects are cached in fields so each typed row accessor avoids a lookup by name.
        ''' InitClass creates them, and InitVars re-reads them from Columns after a copy.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLocal As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnConexion As Global.System.Data.DataColumn

        Private columnIp As Global.System.Data.DataColumn

        ''' <summary>
        ''' Builds an empty table with all six columns and the Terminal key in place.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "TermLineControl"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from another table, and builds no columns or rows. Case
        ''' sensitivity, locale and namespace are taken only where they differ from the source's
        ''' DataSet, so they otherwise follow whatever set this table joins. The source must belong
        ''' to a DataSet, because its DataSet is read directly.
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

        Public ReadOnly Property LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocal
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property ConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConexion
            End Get
        End Property

        Public ReadOnly Property IpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIp
            End Get
        End Property

        ''' <summary>
        ''' Same as Rows.Count, and hidden from the property browser.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Index runs from 0 to Count-1, in row-collection order. An index outside that range
        ''' throws from Rows rather than returning Nothing.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As TermLineControlRow
            Get
                Return CType(Me.Rows(index),TermLineControlRow)
            End Get
        End Property

        Public Event TermLineControlRowChanging As TermLineControlRowChangeEventHandler

        Public Event TermLineControlRowChanged As TermLineControlRowChangeEventHandler

        Public Event TermLineControlRowDeleting As TermLineControlRowChangeEventHandler

        Public Event TermLineControlRowDeleted As TermLineControlRowChangeEventHandler

        ''' <summary>
        ''' The row must come from NewTermLineControlRow on this table. A row whose Terminal already
        ''' exists in the table fails the unique key and is not added.
        ''' </summary>
        Public Overloads Sub AddTermLineControlRow(ByVal row As TermLineControlRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The array order must match the order of the column adds in InitClass: Codigo, Local,
        ''' Terminal, Descripcion, Conexion, Ip. For example, terminals 3 and 4 may both be added
        ''' with Codigo 1, since Codigo has no constraint. A second row with Terminal 3 throws a
        ''' ConstraintException and leaves the table unchanged.
        ''' </summary>
        Public Overloads Function AddTermLineControlRow(ByVal Codigo As Decimal, ByVal Local As Decimal, ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Conexion As String, ByVal Ip As String) As TermLineControlRow
            Dim rowTermLineControlRow As TermLineControlRow = CType(Me.NewRow,TermLineControlRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Local, Terminal, Descripcion, Conexion, Ip}
            rowTermLineControlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTermLineControlRow)
            Return rowTermLineControlRow
        End Function

        ''' <summary>
        ''' Rows.Find works because Constraint1 makes Terminal the primary key. FindByTerminal(4)
        ''' returns the row for terminal 4, or Nothing when no row has that value.
        ''' </summary>
        Public Function FindByTerminal(ByVal Terminal As Decimal) As TermLineControlRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),TermLineControlRow)
        End Function

        ''' <summary>
        ''' Without InitVars, the copy's column fields would stay Nothing, and its rows' typed
        ''' accessors would fail.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TermLineControlDataTable = CType(MyBase.Clone,TermLineControlDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Base hook used when the table is copied, so copies are typed tables rather than plain
        ''' DataTables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TermLineControlDataTable()
        End Function

        ''' <summary>
        ''' Columns are matched by name. A missing column leaves its field Nothing, and the matching
        ''' row property then fails on access.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLocal = MyBase.Columns("Local")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnConexion = MyBase.Columns("Conexion")
            Me.columnIp = MyBase.Columns("Ip")
        End Sub

        ''' <summary>
        ''' The order of these adds fixes the ItemArray positions used by AddTermLineControlRow.
        ''' Only Terminal is constrained: it may not be null and is unique, and Constraint1 with
        ''' isPrimaryKey true makes it the key FindByTerminal relies on. Codigo, Local and the three
        ''' strings accept nulls and duplicates.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLocal = New Global.System.Data.DataColumn("Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocal)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnConexion = New Global.System.Data.DataColumn("Conexion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConexion)
            Me.columnIp = New Global.System.Data.DataColumn("Ip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIp)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnTerminal.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row that already has this schema. It joins the table only through
        ''' AddTermLineControlRow.
        ''' </summary>
        Public Function NewTermLineControlRow() As TermLineControlRow
            Return CType(Me.NewRow,TermLineControlRow)
        End Function

        ''' <summary>
        ''' The base calls this for every row it creates. That keeps every row in Rows a
        ''' TermLineControlRow, so the casts in Item and in the event methods hold.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TermLineControlRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TermLineControlRow)
        End Function

        ''' <summary>
        ''' The base handlers run first; the typed event then wraps the same row and the same
        ''' action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TermLineControlRowChanged(Me, New TermLineControlRowChangeEvent(CType(e.Row,TermLineControlRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before the change takes effect, with the row and the pending action.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TermLineControlRowChanging(Me, New TermLineControlRowChangeEvent(CType(e.Row,TermLineControlRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised once the row is marked deleted. Its current values can no longer be read, so
        ''' handlers should rely on the action only.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TermLineControlRowDeleted(Me, New TermLineControlRowChangeEvent(CType(e.Row,TermLineControlRow), e.Action))
        End Sub

        ''' <summary>
        ''' Raised before deletion, while the row's current values can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TermLineControlRowDeleting(Me, New TermLineControlRowChangeEvent(CType(e.Row,TermLineControlRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row from the collection at once. Unlike row.Delete, it leaves no
        ''' Deleted row behind for change tracking.
        ''' </summary>
        Public Sub RemoveTermLineControlRow(ByVal row As TermLineControlRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TermLineControlRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The owning table is captured once at construction. Every property reads its column
        ''' objects from it.
        ''' </summary>
        Private tableTermLineControl As TermLineControlDataTable

        ''' <summary>
        ''' Only NewRowFromBuilder reaches this. The table cast always holds because rows are
        ''' created by the table itself.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTermLineControl = CType(Me.Table,TermLineControlDataTable)
        End Sub

        ''' <summary>
        ''' A DBNull value fails the Decimal cast, and that failure is reported as a
        ''' StrongTypingException naming the column. Callers should test IsCodigoNull first.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTermLineControl.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TermLineControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermLineControl.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern as Codigo. Check IsLocalNull before reading a row that may lack a value.
        ''' </summary>
        Public Property Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTermLineControl.LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Local' in table 'TermLineControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermLineControl.LocalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' There is no DBNull handling here, because the table rejects rows without a Terminal. On
        ''' a detached row that has not been given one yet, the cast fails with a plain
        ''' InvalidCastException.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableTermLineControl.TerminalColumn),Decimal)
            End Get
            Set
                Me(Me.tableTermLineControl.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value surfaces as a StrongTypingException. Use IsDescripcionNull to test first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTermLineControl.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'TermLineControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermLineControl.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern; IsConexionNull guards the read.
        ''' </summary>
        Public Property Conexion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTermLineControl.ConexionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Conexion' in table 'TermLineControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermLineControl.ConexionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same pattern; IsIpNull guards the read.
        ''' </summary>
        Public Property Ip() As String
            Get
                Try 
                    Return CType(Me(Me.tableTermLineControl.IpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ip' in table 'TermLineControl' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTermLineControl.IpColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each nullable column gets an Is…Null and Set…Null pair. Terminal has none, because it
        ''' cannot hold DBNull inside the table.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableTermLineControl.CodigoColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull, so a later read of Codigo throws until a value is set again.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableTermLineControl.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLocalNull() As Boolean
            Return Me.IsNull(Me.tableTermLineControl.LocalColumn)
        End Function

        ''' <summary>
        ''' Afterwards the Local getter throws until a new value is assigned.
        ''' </summary>
        Public Sub SetLocalNull()
            Me(Me.tableTermLineControl.LocalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTermLineControl.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableTermLineControl.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsConexionNull() As Boolean
            Return Me.IsNull(Me.tableTermLineControl.ConexionColumn)
        End Function

        Public Sub SetConexionNull()
            Me(Me.tableTermLineControl.ConexionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIpNull() As Boolean
            Return Me.IsNull(Me.tableTermLineControl.IpColumn)
        End Function

        Public Sub SetIpNull()
            Me(Me.tableTermLineControl.IpColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the four typed row events, carrying the row together with the
    ''' DataRowAction reported by the base event.
    ''' </summary>
    Public Class TermLineControlRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TermLineControlRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TermLineControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TermLineControlRow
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
