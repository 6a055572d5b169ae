''' <summary>
''' Typed DataSet DsAcceso_Empleados, written from its
''' caller (zClsAcceso_Empleados: one row per employee access, saved to table Acceso_Empleados).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsAcceso_Empleados
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Building the set also builds its only table with all five columns. Callers can add rows at
    ''' once, without loading a schema first.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsAcceso_Empleados"
        ' The table is registered under the name Acceso_Empleados, and the Acceso_Empleados
        ' property finds it again by that exact name. Renaming it here or in the table constructor
        ' breaks that lookup.
        Me.Tables.Add(New Acceso_EmpleadosDataTable())
    End Sub

    ''' <summary>
    ''' The base Clone copies structure (tables, columns and constraints) but no rows. The cast
    ''' assumes the base call returns an instance of this derived class.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Return CType(MyBase.Clone, DsAcceso_Empleados)
    End Function

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property Acceso_Empleados() As Acceso_EmpleadosDataTable
        Get
            ' The table collection yields Nothing when no table has that name, and the cast then
            ' passes Nothing through instead of throwing.
            Return CType(Me.Tables("Acceso_Empleados"), Acceso_EmpleadosDataTable)
        End Get
    End Property

    Partial Public Class Acceso_EmpleadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Acceso_EmpleadosRow)

        ''' <summary>
        ''' No column sets AllowDBNull to False, a default value or a primary key. Every field
        ''' starts as DBNull until written, and duplicate rows are accepted.
        ''' </summary>
        Public Sub New()
            Me.TableName = "Acceso_Empleados"
            Me.Columns.Add("Cod_Empleado", GetType(Decimal))
            Me.Columns.Add("Nombre", GetType(String))
            Me.Columns.Add("Fecha", GetType(Date))
            Me.Columns.Add("Cod_Cliente", GetType(Decimal))
            Me.Columns.Add("Tipo_Doc", GetType(Integer))
        End Sub

        Public ReadOnly Property Cod_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Cod_Empleado")
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Nombre")
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Fecha")
            End Get
        End Property

        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Cod_Cliente")
            End Get
        End Property

        Public ReadOnly Property Tipo_DocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Tipo_Doc")
            End Get
        End Property

        ''' <summary>
        ''' The index is zero-based, in the order rows sit in the collection. An index outside 0 to
        ''' Count-1 throws from the row collection.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As Acceso_EmpleadosRow
            Get
                Return CType(Me.Rows(index), Acceso_EmpleadosRow)
            End Get
        End Property

        Public Overloads Sub AddAcceso_EmpleadosRow(ByVal row As Acceso_EmpleadosRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values are written by column name, so the order of the parameters does not have to match
        ''' the order of the columns. The row comes from NewRow, so it is already typed, and it is
        ''' attached to the table before it is returned.
        ''' </summary>
        Public Overloads Function AddAcceso_EmpleadosRow(ByVal Cod_Empleado As Decimal, ByVal Nombre As String, ByVal Fecha As Date, ByVal Cod_Cliente As Decimal, ByVal Tipo_Doc As Integer) As Acceso_EmpleadosRow
            Dim row As Acceso_EmpleadosRow = CType(Me.NewRow, Acceso_EmpleadosRow)
            row("Cod_Empleado") = Cod_Empleado
            row("Nombre") = Nombre
            row("Fecha") = Fecha
            row("Cod_Cliente") = Cod_Cliente
            row("Tipo_Doc") = Tipo_Doc
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' The returned row has this table's schema but is detached. It is not in Rows until it is
        ''' passed to AddAcceso_EmpleadosRow.
        ''' </summary>
        Public Function NewAcceso_EmpleadosRow() As Acceso_EmpleadosRow
            Return CType(Me.NewRow, Acceso_EmpleadosRow)
        End Function

        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so a later update sees no deleted row for it.
        ''' </summary>
        Public Sub RemoveAcceso_EmpleadosRow(ByVal row As Acceso_EmpleadosRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' DataTable calls this when cloning or copying the table, so the copy is this typed class
        ''' and not a plain DataTable.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Acceso_EmpleadosDataTable()
        End Function

        ''' <summary>
        ''' NewRow builds every row through this override. This is why the casts to
        ''' Acceso_EmpleadosRow in Item and NewAcceso_EmpleadosRow succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Acceso_EmpleadosRow(builder)
        End Function

        ''' <summary>
        ''' Lets the base class create row arrays of this type, such as the results of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Acceso_EmpleadosRow)
        End Function
    End Class

    Partial Public Class Acceso_EmpleadosRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend, so rows are made only by the table through NewRowFromBuilder and not by outside
        ''' code.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        ''' <summary>
        ''' The getter casts the stored object, and casting DBNull to Decimal throws
        ''' InvalidCastException. Call IsCod_EmpleadoNull before reading a field that may never have
        ''' been set.
        ''' </summary>
        Public Property Cod_Empleado() As Decimal
            Get
                Return CType(Me("Cod_Empleado"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Cod_Empleado") = value
            End Set
        End Property

        Public Function IsCod_EmpleadoNull() As Boolean
            Return Me.IsNull("Cod_Empleado")
        End Function

        Public Sub SetCod_EmpleadoNull()
            Me("Cod_Empleado") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Like the other typed getters, read this only after IsNombreNull returns False.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Return CType(Me("Nombre"), String)
            End Get
            Set(ByVal value As String)
                Me("Nombre") = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull("Nombre")
        End Function

        Public Sub SetNombreNull()
            Me("Nombre") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' A Fecha that was never set holds DBNull, not Date.MinValue, so this cast throws instead
        ''' of returning a default date.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Return CType(Me("Fecha"), Date)
            End Get
            Set(ByVal value As Date)
                Me("Fecha") = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull("Fecha")
        End Function

        ''' <summary>
        ''' This writes Convert.DBNull, the same value IsNull tests. A field cleared here makes
        ''' IsFechaNull return True.
        ''' </summary>
        Public Sub SetFechaNull()
            Me("Fecha") = Global.System.Convert.DBNull
        End Sub

        Public Property Cod_Cliente() As Decimal
            Get
                Return CType(Me("Cod_Cliente"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Cod_Cliente") = value
            End Set
        End Property

        Public Function IsCod_ClienteNull() As Boolean
            Return Me.IsNull("Cod_Cliente")
        End Function

        Public Sub SetCod_ClienteNull()
            Me("Cod_Cliente") = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' The Integer cast has the same rule: call IsTipo_DocNull first when the field may be
        ''' empty.
        ''' </summary>
        Public Property Tipo_Doc() As Integer
            Get
                Return CType(Me("Tipo_Doc"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Tipo_Doc") = value
            End Set
        End Property

        Public Function IsTipo_DocNull() As Boolean
            Return Me.IsNull("Tipo_Doc")
        End Function

        ''' <summary>
        ''' After this call the Tipo_Doc getter throws until a value is written again.
        ''' </summary>
        Public Sub SetTipo_DocNull()
            Me("Tipo_Doc") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
