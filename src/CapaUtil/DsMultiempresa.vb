''' <summary>
''' Typed DataSet DsMultiempresa, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsMultiempresa
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds the schema in code with a single table, added under the name "Empresas". The Empresas
    ''' property finds the table by that name.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsMultiempresa"
        Me.Tables.Add(New EmpresasDataTable())
    End Sub

    ''' <summary>
    ''' The base Clone copies the structure without rows. The cast holds because the copy is built
    ''' from the runtime type.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsMultiempresa = CType(MyBase.Clone, DsMultiempresa)
        Return cln
    End Function

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Empresas() As EmpresasDataTable
        Get
            Return CType(Me.Tables("Empresas"), EmpresasDataTable)
        End Get
    End Property

    Partial Public Class EmpresasDataTable
        Inherits Global.System.Data.TypedTableBase(Of EmpresasRow)

        ''' <summary>
        ''' Codigo is the primary key, so each company code must be unique and non-null once its row
        ''' is added.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Empresas"
            Me.Columns.Add("Codigo", GetType(Integer))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Codigo")}
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Codigo")
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Descripcion")
            End Get
        End Property

        ''' <summary>
        ''' The index is the row's position in Rows, not its Codigo.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As EmpresasRow
            Get
                Return CType(Me.Rows(index), EmpresasRow)
            End Get
        End Property

        Public Overloads Sub AddEmpresasRow(ByVal row As EmpresasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' A second row with Codigo 1 makes Rows.Add throw a ConstraintException, and the new row
        ''' is not added.
        ''' </summary>
        Public Overloads Function AddEmpresasRow(ByVal Codigo As Integer, ByVal Descripcion As String) As EmpresasRow
            Dim row As EmpresasRow = CType(Me.NewRow, EmpresasRow)
            row("Codigo") = Codigo
            row("Descripcion") = Descripcion
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Returns a detached row that is not in the table until it is passed to AddEmpresasRow.
        ''' </summary>
        Public Function NewEmpresasRow() As EmpresasRow
            Return CType(Me.NewRow, EmpresasRow)
        End Function

        ''' <summary>
        ''' Removes the row outright rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveEmpresasRow(ByVal row As EmpresasRow)
            Me.Rows.Remove(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EmpresasDataTable()
        End Function

        ''' <summary>
        ''' Makes NewRow produce EmpresasRow instances, which the casts in this table rely on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EmpresasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EmpresasRow)
        End Function
    End Class

    Partial Public Class EmpresasRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' Reading a null Codigo throws. Once the row is in the table, the key constraint keeps
        ''' Codigo from being null.
        ''' </summary>
        Public Property Codigo() As Integer
            Get
                Return CType(Me("Codigo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Codigo") = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull("Codigo")
        End Function

        Public Sub SetCodigoNull()
            Me("Codigo") = Global.System.Convert.DBNull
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

        ''' <summary>
        ''' Clears the description to null. Descripcion will then throw until a new value is set.
        ''' </summary>
        Public Sub SetDescripcionNull()
            Me("Descripcion") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
