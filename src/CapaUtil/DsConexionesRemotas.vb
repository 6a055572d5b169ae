''' <summary>
''' Typed DataSet DsConexionesRemotas, written from its callers
''' (tables, columns and members they use).
''' </summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategory("code"), Global.System.ComponentModel.ToolboxItem(True)>
Partial Public Class DsConexionesRemotas
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Builds the set with its only table already attached, so the ConexionesRemotas property can
    ''' be read straight after construction. No rows are loaded here, and nothing else in this class
    ''' fills the table.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "DsConexionesRemotas"
        ' The table names itself "ConexionesRemotas" in its own constructor, and the
        ' ConexionesRemotas property finds it by that exact name. Renaming the table in one place
        ' without the other makes that property return Nothing.
        Me.Tables.Add(New ConexionesRemotasDataTable())
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast holds because the base clone builds a new instance of the runtime type, this
        ' class. It then fills that instance with table copies made through CreateInstance. The
        ' result has the same schema and constraints but none of the rows.
        Dim cln As DsConexionesRemotas = CType(MyBase.Clone, DsConexionesRemotas)
        Return cln
    End Function

    <Global.System.ComponentModel.Browsable(False)>
    Public ReadOnly Property ConexionesRemotas() As ConexionesRemotasDataTable
        Get
            ' This is a lookup by name on every call, not a cached field. If the table has been
            ' removed from Tables, the result is Nothing and callers will fail on first use.
            Return CType(Me.Tables("ConexionesRemotas"), ConexionesRemotasDataTable)
        End Get
    End Property

    Partial Public Class ConexionesRemotasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConexionesRemotasRow)

        ''' <summary>
        ''' The order of the Columns.Add calls fixes each column's ordinal. Code that reads a row by
        ''' position instead of by name depends on this order, so new columns belong at the end.
        ''' </summary>
        Public Sub New()
            Me.TableName = "ConexionesRemotas"
            Me.Columns.Add("Codigo", GetType(Integer))
            Me.Columns.Add("Descripcion", GetType(String))
            Me.Columns.Add("IpDatos", GetType(String))
            Me.Columns.Add("PuertoDatos", GetType(Integer))
            Me.Columns.Add("IpWcf", GetType(String))
            Me.Columns.Add("PuertoWcf", GetType(Integer))
            Me.Columns.Add("InstanciaSQL", GetType(String))
            Me.Columns.Add("Usuario", GetType(String))
            Me.Columns.Add("Password", GetType(String))
            Me.Columns.Add("PuertoBroadcast", GetType(Integer))
            Me.Columns.Add("TipoConexionDatos", GetType(Integer))
            ' Making Codigo the primary key adds a unique constraint and disallows null in that
            ' column. Two rows with the same Codigo can never both be in the table, and Rows.Find
            ' searches by Codigo.
            Me.PrimaryKey = New Global.System.Data.DataColumn() {Me.Columns("Codigo")}
        End Sub

        ''' <summary>
        ''' Each column accessor resolves the column by name when called. It returns the DataColumn
        ''' itself, for sorting, filtering or binding, not a value from any row.
        ''' </summary>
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

        Public ReadOnly Property IpDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("IpDatos")
            End Get
        End Property

        Public ReadOnly Property PuertoDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PuertoDatos")
            End Get
        End Property

        Public ReadOnly Property IpWcfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("IpWcf")
            End Get
        End Property

        Public ReadOnly Property PuertoWcfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PuertoWcf")
            End Get
        End Property

        Public ReadOnly Property InstanciaSQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("InstanciaSQL")
            End Get
        End Property

        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Usuario")
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("Password")
            End Get
        End Property

        Public ReadOnly Property PuertoBroadcastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("PuertoBroadcast")
            End Get
        End Property

        Public ReadOnly Property TipoConexionDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TipoConexionDatos")
            End Get
        End Property

        ''' <summary>
        ''' Index is the position in Rows, in insertion order. A value outside 0 to Count - 1 throws
        ''' instead of returning Nothing.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As ConexionesRemotasRow
            Get
                Return CType(Me.Rows(index), ConexionesRemotasRow)
            End Get
        End Property

        ''' <summary>
        ''' The row must have been created by NewConexionesRemotasRow on this same table and not yet
        ''' added. A row already in a table, or created by another table, is rejected by Rows.Add.
        ''' </summary>
        Public Overloads Sub AddConexionesRemotasRow(ByVal row As ConexionesRemotasRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and attaches a row in one call. The integer parameters are value types,
        ''' so this overload never leaves the port or type columns null. For a row with null
        ''' columns, use NewConexionesRemotasRow with the SetXxxNull methods and then the
        ''' single-argument overload.
        ''' </summary>
        Public Overloads Function AddConexionesRemotasRow(ByVal Codigo As Integer, ByVal Descripcion As String, ByVal IpDatos As String, ByVal PuertoDatos As Integer, ByVal IpWcf As String, ByVal PuertoWcf As Integer, ByVal InstanciaSQL As String, ByVal Usuario As String, ByVal Password As String, ByVal PuertoBroadcast As Integer, ByVal TipoConexionDatos As Integer) As ConexionesRemotasRow
            Dim row As ConexionesRemotasRow = CType(Me.NewRow, ConexionesRemotasRow)
            row("Codigo") = Codigo
            row("Descripcion") = Descripcion
            row("IpDatos") = IpDatos
            row("PuertoDatos") = PuertoDatos
            row("IpWcf") = IpWcf
            row("PuertoWcf") = PuertoWcf
            row("InstanciaSQL") = InstanciaSQL
            row("Usuario") = Usuario
            row("Password") = Password
            row("PuertoBroadcast") = PuertoBroadcast
            row("TipoConexionDatos") = TipoConexionDatos
            ' If Codigo is already present, this Add throws a ConstraintException. The new row
            ' stays detached and nothing is returned, so the table is left as it was.
            Me.Rows.Add(row)
            Return row
        End Function

        ''' <summary>
        ''' Returns a detached row with every column DBNull, since no defaults are defined. The
        ''' caller must set Codigo before adding it, because the key rejects null. The cast works
        ''' because NewRowFromBuilder produces this row type.
        ''' </summary>
        Public Function NewConexionesRemotasRow() As ConexionesRemotasRow
            Return CType(Me.NewRow, ConexionesRemotasRow)
        End Function

        Public Sub RemoveConexionesRemotasRow(ByVal row As ConexionesRemotasRow)
            ' Remove takes the row out of the collection at once instead of marking it Deleted.
            ' The removal therefore leaves no change record in the table.
            Me.Rows.Remove(row)
        End Sub

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it clones or copies the table. Without it the copy
            ' would be a plain DataTable, and the casts in the ConexionesRemotas property and in
            ' Clone would fail.
            Return New ConexionesRemotasDataTable()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row the table creates through NewRow passes through here, which is why NewRow
            ' can be cast to ConexionesRemotasRow throughout this class.
            Return New ConexionesRemotasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base table which element type to use when it builds row arrays, so arrays
            ' returned for this table hold ConexionesRemotasRow objects.
            Return GetType(ConexionesRemotasRow)
        End Function
    End Class

    Partial Public Class ConexionesRemotasRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Friend access means callers outside the assembly cannot construct rows directly. Rows
        ''' come from the table's NewRow path, which supplies the builder.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Codigo() As Integer
            Get
                ' When the column holds DBNull, this CType throws InvalidCastException. Test
                ' IsCodigoNull first. The same holds for every typed getter in this row class.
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
            ' Codigo is the primary key column and does not allow nulls, so the table rejects this
            ' assignment.
            Me("Codigo") = Global.System.Convert.DBNull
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

        Public Property IpDatos() As String
            Get
                ' DBNull is not turned into Nothing or an empty string here. A row whose IpDatos
                ' was never set throws on read.
                Return CType(Me("IpDatos"), String)
            End Get
            Set(ByVal value As String)
                Me("IpDatos") = value
            End Set
        End Property

        Public Function IsIpDatosNull() As Boolean
            Return Me.IsNull("IpDatos")
        End Function

        Public Sub SetIpDatosNull()
            Me("IpDatos") = Global.System.Convert.DBNull
        End Sub

        Public Property PuertoDatos() As Integer
            Get
                ' Ports are plain Integers with no range check in this class. Any value, including
                ' negative ones, is stored as given.
                Return CType(Me("PuertoDatos"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PuertoDatos") = value
            End Set
        End Property

        Public Function IsPuertoDatosNull() As Boolean
            Return Me.IsNull("PuertoDatos")
        End Function

        Public Sub SetPuertoDatosNull()
            Me("PuertoDatos") = Global.System.Convert.DBNull
        End Sub

        Public Property IpWcf() As String
            Get
                Return CType(Me("IpWcf"), String)
            End Get
            Set(ByVal value As String)
                Me("IpWcf") = value
            End Set
        End Property

        Public Function IsIpWcfNull() As Boolean
            Return Me.IsNull("IpWcf")
        End Function

        Public Sub SetIpWcfNull()
            Me("IpWcf") = Global.System.Convert.DBNull
        End Sub

        Public Property PuertoWcf() As Integer
            Get
                Return CType(Me("PuertoWcf"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PuertoWcf") = value
            End Set
        End Property

        Public Function IsPuertoWcfNull() As Boolean
            Return Me.IsNull("PuertoWcf")
        End Function

        Public Sub SetPuertoWcfNull()
            Me("PuertoWcf") = Global.System.Convert.DBNull
        End Sub

        Public Property InstanciaSQL() As String
            Get
                Return CType(Me("InstanciaSQL"), String)
            End Get
            Set(ByVal value As String)
                Me("InstanciaSQL") = value
            End Set
        End Property

        Public Function IsInstanciaSQLNull() As Boolean
            Return Me.IsNull("InstanciaSQL")
        End Function

        Public Sub SetInstanciaSQLNull()
            Me("InstanciaSQL") = Global.System.Convert.DBNull
        End Sub

        Public Property Usuario() As String
            Get
                Return CType(Me("Usuario"), String)
            End Get
            Set(ByVal value As String)
                Me("Usuario") = value
            End Set
        End Property

        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull("Usuario")
        End Function

        Public Sub SetUsuarioNull()
            Me("Usuario") = Global.System.Convert.DBNull
        End Sub

        Public Property Password() As String
            Get
                Return CType(Me("Password"), String)
            End Get
            Set(ByVal value As String)
                Me("Password") = value
            End Set
        End Property

        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull("Password")
        End Function

        Public Sub SetPasswordNull()
            Me("Password") = Global.System.Convert.DBNull
        End Sub

        Public Property PuertoBroadcast() As Integer
            Get
                Return CType(Me("PuertoBroadcast"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PuertoBroadcast") = value
            End Set
        End Property

        Public Function IsPuertoBroadcastNull() As Boolean
            Return Me.IsNull("PuertoBroadcast")
        End Function

        Public Sub SetPuertoBroadcastNull()
            Me("PuertoBroadcast") = Global.System.Convert.DBNull
        End Sub

        Public Property TipoConexionDatos() As Integer
            Get
                ' The number is stored and returned as is. Nothing in this class maps it to a
                ' meaning or restricts it to a set of values.
                Return CType(Me("TipoConexionDatos"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TipoConexionDatos") = value
            End Set
        End Property

        Public Function IsTipoConexionDatosNull() As Boolean
            Return Me.IsNull("TipoConexionDatos")
        End Function

        Public Sub SetTipoConexionDatosNull()
            Me("TipoConexionDatos") = Global.System.Convert.DBNull
        End Sub

    End Class

End Class
