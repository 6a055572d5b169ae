''' <summary>
''' Typed DataSet DsTipoCodigoBarras, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsTipoCodigoBarras
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsTipoCodigoBarras"
        Me.Tables.Add(New ModoDataTable())
        Me.Tables.Add(New CodigoDeBarrasDataTable())
        ' The relation is created with constraints turned off. Modo.Tipo therefore need not be
        ' unique, and a CodigoDeBarras row may hold a TipoParametros value that no Modo row has.
        ' Both navigation members look this relation up by its name, so renaming it here breaks
        ' them.
        Me.Relations.Add("Modo_CodigoDeBarras", Me.Tables("Modo").Columns("Tipo"), Me.Tables("CodigoDeBarras").Columns("TipoParametros"), False)
    End Sub

    ''' <summary>
    ''' The cast succeeds because the base Clone builds an instance of the runtime type. The copy
    ''' holds the tables and relation but no rows.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsTipoCodigoBarras = CType(MyBase.Clone, DsTipoCodigoBarras)
        Return cln
    End Function

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Modo() As ModoDataTable
        Get
            Return CType(Me.Tables("Modo"), ModoDataTable)
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property CodigoDeBarras() As CodigoDeBarrasDataTable
        Get
            Return CType(Me.Tables("CodigoDeBarras"), CodigoDeBarrasDataTable)
        End Get
    End Property

    Partial Public Class ModoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ModoRow)

        Public Sub New()
            Me.TableName = "Modo"
            ' Modo sets no primary key, so duplicate Tipo values are accepted and this table has
            ' no FindBy lookup.
            Me.Columns.Add("Tipo", GetType(Short))
            Me.Columns.Add("Modo", GetType(Integer))
            Me.Columns.Add("Descripcion", GetType(String))
        End Sub

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Tipo")
            End Get
        End Property

        Public ReadOnly Property ModoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Modo")
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Descripcion")
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because every row of this table is created through NewRowFromBuilder as a
        ''' ModoRow. An index outside 0 to Rows.Count - 1 throws.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As ModoRow
            Get
                Return CType(Me.Rows(index), ModoRow)
            End Get
        End Property

        Public Overloads Sub AddModoRow(ByVal row As ModoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddModoRow(ByVal Tipo As Short, ByVal Modo As Integer, ByVal Descripcion As String) As ModoRow
            ' NewRow goes through NewRowFromBuilder, which is why the result can be cast to
            ' ModoRow.
            Dim row As ModoRow = CType(Me.NewRow, ModoRow)
            row("Tipo") = Tipo
            row("Modo") = Modo
            row("Descripcion") = Descripcion
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' The row returned is detached. It joins the table only after it is passed to AddModoRow.
        ''' </summary>
        Public Function NewModoRow() As ModoRow
            Return CType(Me.NewRow, ModoRow)
        End Function

        Public Sub RemoveModoRow(ByVal row As ModoRow)
            ' Remove takes the row out at once instead of marking it deleted, so no deleted row is
            ' left for later change tracking.
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' DataTable.Clone and Copy call this method, so copies of the table keep the typed class.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ModoDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ModoRow(builder)
        End Function

        ''' <summary>
        ''' DataTable builds row arrays of this type. That is what allows GetChildRows results to be
        ''' cast to typed arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ModoRow)
        End Function
    End Class

    Partial Public Class ModoRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Tipo() As Short
            Get
                ' On a DBNull value this cast throws InvalidCastException, so callers check
                ' IsTipoNull first.
                Return CType(Me("Tipo"), Short)
            End Get
            Set(ByVal value As Short)
                Me("Tipo") = value
            End Set
        End Property

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull("Tipo")
        End Function

        Public Sub SetTipoNull()
            ' Storing DBNull is the only way to mark the column empty. The typed setter accepts
            ' only a Short.
            Me("Tipo") = Global.System.Convert.DBNull
        End Sub

        Public Property Modo() As Integer
            Get
                Return CType(Me("Modo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Modo") = value
            End Set
        End Property

        Public Function IsModoNull() As Boolean
            Return Me.IsNull("Modo")
        End Function

        Public Sub SetModoNull()
            Me("Modo") = Global.System.Convert.DBNull
        End Sub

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

        Public Function GetCodigoDeBarrasRows() As CodigoDeBarrasRow()
            ' With no matching child rows, GetChildRows gives an empty array rather than Nothing.
            ' The cast works because arrays are created with the CodigoDeBarrasRow type from
            ' GetRowType.
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Modo_CodigoDeBarras")), CodigoDeBarrasRow())
        End Function

    End Class

    Partial Public Class CodigoDeBarrasDataTable
        Inherits Global.System.Data.TypedTableBase(Of CodigoDeBarrasRow)

        Public Sub New()
            Me.TableName = "CodigoDeBarras"
            Me.Columns.Add("Tipo", GetType(Short))
            Me.Columns.Add("TipoParametros", GetType(Short))
            Me.Columns.Add("Descripcion", GetType(String))
            ' The key makes Tipo unique and non-null. For example, adding Tipo 3 a second time
            ' throws a ConstraintException.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Tipo")}
        End Sub

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Tipo")
            End Get
        End Property

        Public ReadOnly Property TipoParametrosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TipoParametros")
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Descripcion")
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As CodigoDeBarrasRow
            Get
                Return CType(Me.Rows(index), CodigoDeBarrasRow)
            End Get
        End Property

        Public Overloads Sub AddCodigoDeBarrasRow(ByVal row As CodigoDeBarrasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCodigoDeBarrasRow(ByVal Tipo As Short, ByVal parentModoRowByTipoParametros As ModoRow, ByVal Descripcion As String) As CodigoDeBarrasRow
            Dim row As CodigoDeBarrasRow = CType(Me.NewRow, CodigoDeBarrasRow)
            row("Tipo") = Tipo
            ' Only the parent's Tipo is copied, which is the value the relation matches on. With
            ' no parent, TipoParametros stays DBNull.
            If parentModoRowByTipoParametros IsNot Nothing Then row("TipoParametros") = parentModoRowByTipoParametros("Tipo")
            row("Descripcion") = Descripcion
            ' Rows.Add enforces the Tipo key, so a duplicate Tipo throws here and the row is not
            ' added.
            Me.Rows.Add(row)
            Return row
        End Function

        Public Function FindByTipo(ByVal Tipo As Short) As CodigoDeBarrasRow
            ' The lookup uses the primary key and returns Nothing when no row has that Tipo.
            Return CType(Me.Rows.Find(New Object() {Tipo}), CodigoDeBarrasRow)
        End Function

        Public Function NewCodigoDeBarrasRow() As CodigoDeBarrasRow
            Return CType(Me.NewRow, CodigoDeBarrasRow)
        End Function

        Public Sub RemoveCodigoDeBarrasRow(ByVal row As CodigoDeBarrasRow)
            Me.Rows.Remove(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CodigoDeBarrasDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CodigoDeBarrasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CodigoDeBarrasRow)
        End Function
    End Class

    Partial Public Class CodigoDeBarrasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Tipo() As Short
            Get
                Return CType(Me("Tipo"), Short)
            End Get
            Set(ByVal value As Short)
                Me("Tipo") = value
            End Set
        End Property

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull("Tipo")
        End Function

        Public Sub SetTipoNull()
            Me("Tipo") = Global.System.Convert.DBNull
        End Sub

        Public Property TipoParametros() As Short
            Get
                ' A row added without a parent Modo holds DBNull here, and this getter then
                ' throws. IsTipoParametrosNull is the check to make first.
                Return CType(Me("TipoParametros"), Short)
            End Get
            Set(ByVal value As Short)
                Me("TipoParametros") = value
            End Set
        End Property

        Public Function IsTipoParametrosNull() As Boolean
            Return Me.IsNull("TipoParametros")
        End Function

        Public Sub SetTipoParametrosNull()
            Me("TipoParametros") = Global.System.Convert.DBNull
        End Sub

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

        Public Property ModoRow() As ModoRow
            Get
                ' Gives Nothing when TipoParametros is null or matches no Modo.Tipo.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Modo_CodigoDeBarras")), ModoRow)
            End Get
            Set(ByVal value As ModoRow)
                ' SetParentRow writes the parent's Tipo into TipoParametros. Passing Nothing sets
                ' TipoParametros to DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("Modo_CodigoDeBarras"))
            End Set
        End Property

    End Class

End Class
