''' <summary>
''' Typed DataSet DsMonitorDeEntrega, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsMonitorDeEntrega
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Both tables must be added before the relation, because the relation names them. The relation
    ''' joins Estado.id to ComandaEstado.estado, and both columns are Integer, as a relation
    ''' requires. The last argument, False, creates the relation without constraints. A
    ''' ComandaEstado row can therefore hold an estado value with no matching Estado row, and
    ''' removing an Estado row leaves its ComandaEstado rows untouched.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsMonitorDeEntrega"
        Me.Tables.Add(New EstadoDataTable())
        Me.Tables.Add(New ComandaEstadoDataTable())
        Me.Relations.Add("Estado_ComandaEstado", Me.Tables("Estado").Columns("id"), Me.Tables("ComandaEstado").Columns("estado"), False)
    End Sub

    ''' <summary>
    ''' The base Clone copies both tables and the relation but no rows. The cast holds because the
    ''' copy is built from the runtime type.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsMonitorDeEntrega = CType(MyBase.Clone, DsMonitorDeEntrega)
        Return cln
    End Function

    ''' <summary>
    ''' Looks the Estado table up by name on every call.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Estado() As EstadoDataTable
        Get
            Return CType(Me.Tables("Estado"), EstadoDataTable)
        End Get
    End Property

    ''' <summary>
    ''' Looks the ComandaEstado table up by name on every call.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property ComandaEstado() As ComandaEstadoDataTable
        Get
            Return CType(Me.Tables("ComandaEstado"), ComandaEstadoDataTable)
        End Get
    End Property

    Partial Public Class EstadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EstadoRow)

        ''' <summary>
        ''' id is the primary key, so it must be unique and non-null once a row is added. Visible is
        ''' written only through the AddEstadoRow overload, and no typed property covers it, so
        ''' callers read it by column name.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Estado"
            Me.Columns.Add("id", GetType(Integer))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.Columns.Add("Visible", GetType(Boolean))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("id")}
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("id")
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Descripcion")
            End Get
        End Property

        ''' <summary>
        ''' The index is the position in Rows, not the id. Use FindByid to look a row up by key.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As EstadoRow
            Get
                Return CType(Me.Rows(index), EstadoRow)
            End Get
        End Property

        Public Overloads Sub AddEstadoRow(ByVal row As EstadoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The row is added only after all three columns are set. A duplicate id makes Rows.Add
        ''' throw, and the row stays out of the table.
        ''' </summary>
        Public Overloads Function AddEstadoRow(ByVal id As Integer, ByVal Descripcion As String, ByVal Visible As Boolean) As EstadoRow
            Dim row As EstadoRow = CType(Me.NewRow, EstadoRow)
            row("id") = id
            row("Descripcion") = Descripcion
            row("Visible") = Visible
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Rows.Find searches the primary key index set in the constructor and returns Nothing when
        ''' there is no match. After AddEstadoRow(3, "Listo", True), FindByid(3) returns that row
        ''' and FindByid(4) returns Nothing.
        ''' </summary>
        Public Function FindByid(ByVal id As Integer) As EstadoRow
            Return CType(Me.Rows.Find(New Object() {id}), EstadoRow)
        End Function

        ''' <summary>
        ''' Returns a detached EstadoRow that is not in the table until it is added.
        ''' </summary>
        Public Function NewEstadoRow() As EstadoRow
            Return CType(Me.NewRow, EstadoRow)
        End Function

        ''' <summary>
        ''' Removes the row outright. Because the relation has no constraints, its ComandaEstado
        ''' children stay behind, and their EstadoRow becomes Nothing.
        ''' </summary>
        Public Sub RemoveEstadoRow(ByVal row As EstadoRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Lets the base class clone or copy the table as an EstadoDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EstadoDataTable()
        End Function

        ''' <summary>
        ''' Makes NewRow return EstadoRow instances, which the casts in this class depend on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EstadoRow(builder)
        End Function

        ''' <summary>
        ''' Gives the element type for row arrays that the base class builds for this table.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EstadoRow)
        End Function
    End Class

    Partial Public Class EstadoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows are made only through the table's NewRow, never directly by callers.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Reading a null id throws, so use IsidNull on a detached row first.
        ''' </summary>
        Public Property id() As Integer
            Get
                Return CType(Me("id"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("id") = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull("id")
        End Function

        Public Sub SetidNull()
            Me("id") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null Descripcion throws on read instead of returning Nothing, so check
        ''' IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Return CType(Me("Descripcion"), String)
            End Get
            Set(ByVal value As String)
                Me("Descripcion") = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull("Descripcion")
        End Function

        Public Sub SetDescripcionNull()
            Me("Descripcion") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns the ComandaEstado rows whose estado equals this row's id, and an empty array
        ''' when there are none. The relation is found by the name given in the dataset constructor.
        ''' The cast to ComandaEstadoRow() works because the child table builds the array with the
        ''' row type from its GetRowType.
        ''' </summary>
        Public Function GetComandaEstadoRows() As ComandaEstadoRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Estado_ComandaEstado")), ComandaEstadoRow())
        End Function

    End Class

    Partial Public Class ComandaEstadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComandaEstadoRow)

        ''' <summary>
        ''' id is a Guid and the primary key, so each row needs a distinct, non-null Guid. estado is
        ''' Integer to match Estado.id for the relation.
        ''' </summary>
        Public Sub New()
            Me.TableName = "ComandaEstado"
            Me.Columns.Add("id", GetType(Guid))
            Me.Columns.Add("numComanda", GetType(String))
            Me.Columns.Add("estado", GetType(Integer))
            Me.Columns.Add("numTerminalCocina", GetType(Integer))
            Me.Columns.Add("numComandaCocina", GetType(Integer))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("id")}
        End Sub

        ''' <summary>
        ''' Each column accessor looks its column up by name on every call.
        ''' </summary>
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("id")
            End Get
        End Property

        Public ReadOnly Property numComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("numComanda")
            End Get
        End Property

        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("estado")
            End Get
        End Property

        Public ReadOnly Property numTerminalCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("numTerminalCocina")
            End Get
        End Property

        Public ReadOnly Property numComandaCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("numComandaCocina")
            End Get
        End Property

        ''' <summary>
        ''' The index is the position in Rows, not the Guid key.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As ComandaEstadoRow
            Get
                Return CType(Me.Rows(index), ComandaEstadoRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must come from NewComandaEstadoRow on this table and not already be added.
        ''' </summary>
        Public Overloads Sub AddComandaEstadoRow(ByVal row As ComandaEstadoRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Only the parent's id is copied into estado. For a parent whose id is 2, estado becomes
        ''' 2. When the parent is Nothing, estado stays null, and reading estado later throws.
        ''' </summary>
        Public Overloads Function AddComandaEstadoRow(ByVal id As Guid, ByVal numComanda As String, ByVal parentEstadoRowByestado As EstadoRow, ByVal numTerminalCocina As Integer, ByVal numComandaCocina As Integer) As ComandaEstadoRow
            Dim row As ComandaEstadoRow = CType(Me.NewRow, ComandaEstadoRow)
            row("id") = id
            row("numComanda") = numComanda
            If parentEstadoRowByestado IsNot Nothing Then row("estado") = parentEstadoRowByestado("id")
            row("numTerminalCocina") = numTerminalCocina
            row("numComandaCocina") = numComandaCocina
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Returns a detached row. estado is empty until it is set directly or through EstadoRow.
        ''' </summary>
        Public Function NewComandaEstadoRow() As ComandaEstadoRow
            Return CType(Me.NewRow, ComandaEstadoRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted. The parent Estado row is not
        ''' affected.
        ''' </summary>
        Public Sub RemoveComandaEstadoRow(ByVal row As ComandaEstadoRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Lets the base class clone or copy the table as a ComandaEstadoDataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComandaEstadoDataTable()
        End Function

        ''' <summary>
        ''' Makes NewRow, and so both AddComandaEstadoRow overloads, produce ComandaEstadoRow
        ''' instances.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComandaEstadoRow(builder)
        End Function

        ''' <summary>
        ''' Gives the element type used when arrays of these rows are built, including the array
        ''' GetComandaEstadoRows casts.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComandaEstadoRow)
        End Function
    End Class

    Partial Public Class ComandaEstadoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows are made only through the table's NewRow, never directly by callers.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' id is the primary key. Reading it while null, which is possible only on a detached row,
        ''' throws.
        ''' </summary>
        Public Property id() As Guid
            Get
                Return CType(Me("id"), Guid)
            End Get
            Set(ByVal value As Guid)
                Me("id") = value
            End Set
        End Property

        Public Function IsidNull() As Boolean
            Return Me.IsNull("id")
        End Function

        Public Sub SetidNull()
            Me("id") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null numComanda throws on read, so check IsnumComandaNull first.
        ''' </summary>
        Public Property numComanda() As String
            Get
                Return CType(Me("numComanda"), String)
            End Get
            Set(ByVal value As String)
                Me("numComanda") = value
            End Set
        End Property

        Public Function IsnumComandaNull() As Boolean
            Return Me.IsNull("numComanda")
        End Function

        Public Sub SetnumComandaNull()
            Me("numComanda") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' estado is null when the row was added with no parent Estado row, and reading it then
        ''' throws. Use IsestadoNull first.
        ''' </summary>
        Public Property estado() As Integer
            Get
                Return CType(Me("estado"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("estado") = value
            End Set
        End Property

        Public Function IsestadoNull() As Boolean
            Return Me.IsNull("estado")
        End Function

        Public Sub SetestadoNull()
            Me("estado") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null numTerminalCocina throws on read, so check IsnumTerminalCocinaNull first.
        ''' </summary>
        Public Property numTerminalCocina() As Integer
            Get
                Return CType(Me("numTerminalCocina"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("numTerminalCocina") = value
            End Set
        End Property

        Public Function IsnumTerminalCocinaNull() As Boolean
            Return Me.IsNull("numTerminalCocina")
        End Function

        Public Sub SetnumTerminalCocinaNull()
            Me("numTerminalCocina") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A null numComandaCocina throws on read, so check IsnumComandaCocinaNull first.
        ''' </summary>
        Public Property numComandaCocina() As Integer
            Get
                Return CType(Me("numComandaCocina"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("numComandaCocina") = value
            End Set
        End Property

        Public Function IsnumComandaCocinaNull() As Boolean
            Return Me.IsNull("numComandaCocina")
        End Function

        Public Sub SetnumComandaCocinaNull()
            Me("numComandaCocina") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The getter returns Nothing when estado is null or no Estado row has that id, which the
        ''' unconstrained relation allows. The setter copies the parent's id into estado, and
        ''' passing Nothing clears estado to null.
        ''' </summary>
        Public Property EstadoRow() As EstadoRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Estado_ComandaEstado")), EstadoRow)
            End Get
            Set(ByVal value As EstadoRow)
                Me.SetParentRow(value, Me.Table.ParentRelations("Estado_ComandaEstado"))
            End Set
        End Property

    End Class

End Class
