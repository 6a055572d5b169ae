Option Strict Off
Option Explicit On

' Typed DataSet DsMotivosModificacion_ControlPresencia, written in the designer's own shape;
' its tables and columns are those the POS's PresenceControlReasonForm bind and read.

Partial Public Class DsMotivosModificacion_ControlPresencia
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the single table, which the typed property hands out; InitVars refreshes
    ''' it after a Clone or after a table is removed from the collection.
    ''' </summary>
    Private tableMotivosModificacion_ControlPresencia As MotivosModificacion_ControlPresenciaDataTable

    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode, so the mode lives here rather than
    ''' in the base DataSet and Clone has to copy it by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' Hooked only after InitClass has added the table, so building the schema does not run the
        ' handler; from here on, removing a table or relation re-syncs the cached field through
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MotivosModificacion_ControlPresencia() As MotivosModificacion_ControlPresenciaDataTable
        Get
            Return Me.tableMotivosModificacion_ControlPresencia
        End Get
    End Property

    ''' <summary>
    ''' Reads and writes only the private field, so the base DataSet's own value is never consulted.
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
    ''' Shadows the base member but returns the same collection object, so adding or removing tables
    ''' through it still raises CollectionChanged and reaches SchemaChanged.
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
    ''' Rebuilds the schema through InitClass inside a BeginInit/EndInit pair like the constructor,
    ''' but does not attach the CollectionChanged handlers.
    ''' </summary>
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' The base Clone builds a new instance whose cached table field does not point at the copied
    ''' table, so InitVars rebinds it by name; the serialization mode is copied separately because
    ''' it sits in a private field the base Clone does not see.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsMotivosModificacion_ControlPresencia = CType(MyBase.Clone,DsMotivosModificacion_ControlPresencia)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by its name; if it is absent the field becomes Nothing and the column
    ''' refresh is skipped. Passing False refreshes only the DataSet's own field and leaves the
    ''' table's cached columns alone.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMotivosModificacion_ControlPresencia = CType(MyBase.Tables("MotivosModificacion_ControlPresencia"),MotivosModificacion_ControlPresenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMotivosModificacion_ControlPresencia) Is Nothing) Then
                Me.tableMotivosModificacion_ControlPresencia.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsMotivosModificacion_ControlPresencia"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsMotivosModificacion_ControlPresencia.xsd"
        ' With constraints enforced, the unique primary key on Codigo rejects a duplicate code as
        ' soon as the row is added.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMotivosModificacion_ControlPresencia = New MotivosModificacion_ControlPresenciaDataTable()
        MyBase.Tables.Add(Me.tableMotivosModificacion_ControlPresencia)
    End Sub

    ''' <summary>
    ''' Only Remove actions matter: after the table is removed, the lookup in InitVars returns
    ''' Nothing, so the typed property returns Nothing instead of a detached table. Add and Refresh
    ''' actions are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    ''' <summary>
    ''' Signature shared by the four typed row events; the arguments carry the row already cast to
    ''' the typed row class.
    ''' </summary>
    Public Delegate Sub MotivosModificacion_ControlPresenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As MotivosModificacion_ControlPresenciaRowChangeEvent)

    Partial Public Class MotivosModificacion_ControlPresenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of MotivosModificacion_ControlPresenciaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "MotivosModificacion_ControlPresencia"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies settings from another table. CaseSensitive, Locale and Namespace are set only
        ''' where the source differs from its DataSet, so in every other case they keep following
        ''' the owning DataSet's values. Columns are not built here.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString, not by object identity.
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
        ''' Casts the row at that position to the typed row; an index outside 0 to Count-1 throws
        ''' from the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As MotivosModificacion_ControlPresenciaRow
            Get
                Return CType(Me.Rows(index),MotivosModificacion_ControlPresenciaRow)
            End Get
        End Property

        ''' <summary>
        ''' The typed events fire from the OnRow overrides below, each after the base handler has
        ''' run.
        ''' </summary>
        Public Event MotivosModificacion_ControlPresenciaRowChanging As MotivosModificacion_ControlPresenciaRowChangeEventHandler

        Public Event MotivosModificacion_ControlPresenciaRowChanged As MotivosModificacion_ControlPresenciaRowChangeEventHandler

        Public Event MotivosModificacion_ControlPresenciaRowDeleting As MotivosModificacion_ControlPresenciaRowChangeEventHandler

        Public Event MotivosModificacion_ControlPresenciaRowDeleted As MotivosModificacion_ControlPresenciaRowChangeEventHandler

        Public Overloads Sub AddMotivosModificacion_ControlPresenciaRow(ByVal row As MotivosModificacion_ControlPresenciaRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values go into ItemArray by position, so their order must match the column order built
        ''' in InitClass (Codigo, then Descripcion). Example: calling this with (3, "A") and then
        ''' (3, "B") makes the second Rows.Add throw a ConstraintException, because Codigo is the
        ''' primary key.
        ''' </summary>
        Public Overloads Function AddMotivosModificacion_ControlPresenciaRow(ByVal Codigo As Decimal, ByVal Descripcion As String) As MotivosModificacion_ControlPresenciaRow
            Dim rowMotivosModificacion_ControlPresenciaRow As MotivosModificacion_ControlPresenciaRow = CType(Me.NewRow,MotivosModificacion_ControlPresenciaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion}
            rowMotivosModificacion_ControlPresenciaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMotivosModificacion_ControlPresenciaRow)
            Return rowMotivosModificacion_ControlPresenciaRow
        End Function

        ''' <summary>
        ''' Rows.Find searches on the primary key set in InitClass and returns Nothing when no row
        ''' has that code, so callers must check the result before using it.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As MotivosModificacion_ControlPresenciaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),MotivosModificacion_ControlPresenciaRow)
        End Function

        ''' <summary>
        ''' The base Clone copies the schema, but the cached column fields would still point at this
        ''' table's columns, so InitVars rebinds them to the clone's columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MotivosModificacion_ControlPresenciaDataTable = CType(MyBase.Clone,MotivosModificacion_ControlPresenciaDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' The base Clone and Copy create their new table through this override, so the copy keeps
        ''' the typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MotivosModificacion_ControlPresenciaDataTable()
        End Function

        ''' <summary>
        ''' Columns are found by name, so a renamed column would leave its field as Nothing.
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
            ' The True argument makes Codigo the primary key, which FindByCodigo depends on; the
            ' AllowDBNull and Unique settings that follow match what a primary key column already
            ' requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnCodigo.Unique = true
        End Sub

        ''' <summary>
        ''' Returns a detached row; it joins the table only through
        ''' AddMotivosModificacion_ControlPresenciaRow. Codigo must be set before adding it, because
        ''' the column rejects DBNull.
        ''' </summary>
        Public Function NewMotivosModificacion_ControlPresenciaRow() As MotivosModificacion_ControlPresenciaRow
            Return CType(Me.NewRow,MotivosModificacion_ControlPresenciaRow)
        End Function

        ''' <summary>
        ''' NewRow goes through this factory, which is why every row in the table is the typed row
        ''' class.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MotivosModificacion_ControlPresenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MotivosModificacion_ControlPresenciaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MotivosModificacion_ControlPresenciaRowChanged(Me, New MotivosModificacion_ControlPresenciaRowChangeEvent(CType(e.Row,MotivosModificacion_ControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MotivosModificacion_ControlPresenciaRowChanging(Me, New MotivosModificacion_ControlPresenciaRowChangeEvent(CType(e.Row,MotivosModificacion_ControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MotivosModificacion_ControlPresenciaRowDeleted(Me, New MotivosModificacion_ControlPresenciaRowChangeEvent(CType(e.Row,MotivosModificacion_ControlPresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MotivosModificacion_ControlPresenciaRowDeleting(Me, New MotivosModificacion_ControlPresenciaRowChangeEvent(CType(e.Row,MotivosModificacion_ControlPresenciaRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once, unlike Delete, which only marks it
        ''' as deleted until AcceptChanges.
        ''' </summary>
        Public Sub RemoveMotivosModificacion_ControlPresenciaRow(ByVal row As MotivosModificacion_ControlPresenciaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class MotivosModificacion_ControlPresenciaRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Owning table, cached at construction so each property can reach its column without a
        ''' lookup by name.
        ''' </summary>
        Private tableMotivosModificacion_ControlPresencia As MotivosModificacion_ControlPresenciaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMotivosModificacion_ControlPresencia = CType(Me.Table,MotivosModificacion_ControlPresenciaDataTable)
        End Sub

        ''' <summary>
        ''' Unlike the other columns, Codigo has no Try/Catch and no IsNull/SetNull pair, because
        ''' the column is a non-null primary key once the row is in the table.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableMotivosModificacion_ControlPresencia.CodigoColumn),Decimal)
            End Get
            Set
                Me(Me.tableMotivosModificacion_ControlPresencia.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value fails the cast to String with InvalidCastException, which is rethrown as
        ''' StrongTypingException; call IsDescripcionNull first when the description may be empty.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableMotivosModificacion_ControlPresencia.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'MotivosModificacion_ControlPresencia' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMotivosModificacion_ControlPresencia.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableMotivosModificacion_ControlPresencia.DescripcionColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull, which Descripcion allows; after this the getter throws until a string is
        ''' set again.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me(Me.tableMotivosModificacion_ControlPresencia.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    ''' <summary>
    ''' Event arguments for the four typed row events: the row involved and the DataRowAction passed
    ''' on from the base event.
    ''' </summary>
    Public Class MotivosModificacion_ControlPresenciaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As MotivosModificacion_ControlPresenciaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MotivosModificacion_ControlPresenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MotivosModificacion_ControlPresenciaRow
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
