' Members the typed DataSet's pieces lack (its generated code is not among the files): the
' tables the program keeps its schedule in (ScheduledCopiesForm reads and writes them to the
' program's folder): CP, one row with the screen's settings, and CP_Horas_<day>, the hours of
' each weekday. Their columns are those of the screen's controls.
Partial Public Class DsCopiasProg

    ''' <summary>
    ''' This holds the CP table created in InitClass. The seven hour tables get no field and are
    ''' reached through Tables by name.
    ''' </summary>
    Private tableCP As CPDataTable

    ''' <summary>
    ''' The whole schema is built on construction, so a new DsCopiasProg already holds all eight
    ''' tables, empty and ready for rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit are the DataSet's ISupportInitialize pair. They wrap InitClass so
        ' the tables and their constraints are set up as one initialization step.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' This returns the same table object every time. It cannot be Nothing after construction,
    ''' because the constructor always runs InitClass.
    ''' </summary>
    Public ReadOnly Property CP() As CPDataTable
        Get
            Return Me.tableCP
        End Get
    End Property

    ''' <summary>
    ''' Tables are added in a fixed order, CP first and then Monday to Sunday. So Tables(0) is CP
    ''' and Tables(7) is the Sunday table, and any code reading tables by index depends on this
    ''' order.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsCopiasProg"
        Me.tableCP = New CPDataTable()
        ' Adding a table whose name is already in the set throws DuplicateNameException, so each
        ' table must keep its own TableName.
        MyBase.Tables.Add(Me.tableCP)
        MyBase.Tables.Add(New CP_Horas_LunesDataTable())
        MyBase.Tables.Add(New CP_Horas_MartesDataTable())
        MyBase.Tables.Add(New CP_Horas_MiercolesDataTable())
        MyBase.Tables.Add(New CP_Horas_JuevesDataTable())
        MyBase.Tables.Add(New CP_Horas_ViernesDataTable())
        MyBase.Tables.Add(New CP_Horas_SabadoDataTable())
        MyBase.Tables.Add(New CP_Horas_DomingoDataTable())
    End Sub

    Partial Public Class CPDataTable

        ''' <summary>
        ''' Columns are added one by one, and this order is the column order of every row. For
        ''' example, Servidor is column 0, EnviarFTP is column 10 and Domingo is column 17.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CP"
            ' No default value is given and AllowDBNull stays on, so a new row holds DBNull in
            ' every column until each one is set.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Servidor", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Instancia", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Directorio", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("UsuarioFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("PasswordFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("ServidorFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("DirectorioFTP", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("BasesDatos", GetType(String), Nothing, Global.System.Data.MappingType.Element))
            ' The Boolean columns also start as DBNull, not False. A row added without setting
            ' them holds no value in them.
            MyBase.Columns.Add(New Global.System.Data.DataColumn("EnviarFTP", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            ' The seven day flags have no typed property in CPRow, so they are read and written
            ' through the row's indexer by name, for example row("Lunes").
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Lunes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Martes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Miercoles", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Jueves", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Viernes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Sabado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
            MyBase.Columns.Add(New Global.System.Data.DataColumn("Domingo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element))
        End Sub

        ''' <summary>
        ''' This casts the row at that position. Any index outside 0 to Rows.Count - 1, including
        ''' any index on an empty table, throws IndexOutOfRangeException.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal index As Integer) As CPRow
            Get
                Return CType(Me.Rows(index), CPRow)
            End Get
        End Property

        ''' <summary>
        ''' NewRow creates its row through NewRowFromBuilder below, so this cast always succeeds.
        ''' The row has every column of CP but stays detached, and it is not in Rows until AddCPRow.
        ''' </summary>
        Public Function NewCPRow() As CPRow
            Return CType(Me.NewRow, CPRow)
        End Function

        ''' <summary>
        ''' A row that already belongs to a table throws ArgumentException, so a row from NewCPRow
        ''' can be added only once.
        ''' </summary>
        Public Sub AddCPRow(ByVal row As CPRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' DataTable calls this whenever it creates a row, both from NewRow and while loading data,
        ''' so every row in CP is a CPRow. Without this override the casts in Item and NewCPRow
        ''' would fail.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CPRow(builder)
        End Function

        ''' <summary>
        ''' This reports CPRow as the row type, which DataTable uses when it builds arrays of rows,
        ''' such as the result of Select.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CPRow)
        End Function
    End Class

    Partial Public Class CPRow

        ''' <summary>
        ''' The constructor is Friend, so outside the assembly rows can only be made through the
        ''' table, which passes the builder that ties the row to it.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property Servidor() As String
            Get
                ' A DBNull field makes CType throw InvalidCastException. Read a property like this
                ' only after its column has a value, or test IsNull("Servidor") first; the same
                ' holds for every string property below.
                Return CType(Me("Servidor"), String)
            End Get
            Set
                Me("Servidor") = value
            End Set
        End Property

        Public Property Instancia() As String
            Get
                Return CType(Me("Instancia"), String)
            End Get
            Set
                Me("Instancia") = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Return CType(Me("Usuario"), String)
            End Get
            Set
                Me("Usuario") = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Return CType(Me("Password"), String)
            End Get
            Set
                Me("Password") = value
            End Set
        End Property

        Public Property Directorio() As String
            Get
                Return CType(Me("Directorio"), String)
            End Get
            Set
                Me("Directorio") = value
            End Set
        End Property

        Public Property UsuarioFTP() As String
            Get
                Return CType(Me("UsuarioFTP"), String)
            End Get
            Set
                Me("UsuarioFTP") = value
            End Set
        End Property

        Public Property PasswordFTP() As String
            Get
                Return CType(Me("PasswordFTP"), String)
            End Get
            Set
                Me("PasswordFTP") = value
            End Set
        End Property

        Public Property ServidorFTP() As String
            Get
                Return CType(Me("ServidorFTP"), String)
            End Get
            Set
                Me("ServidorFTP") = value
            End Set
        End Property

        Public Property DirectorioFTP() As String
            Get
                Return CType(Me("DirectorioFTP"), String)
            End Get
            Set
                Me("DirectorioFTP") = value
            End Set
        End Property

        Public Property BasesDatos() As String
            Get
                Return CType(Me("BasesDatos"), String)
            End Get
            Set
                Me("BasesDatos") = value
            End Set
        End Property

        ''' <summary>
        ''' EnviarFTP is the only typed Boolean property. The day flags next to it in the table have
        ''' none.
        ''' </summary>
        Public Property EnviarFTP() As Boolean
            Get
                ' CType unboxes the value, so a row whose EnviarFTP was never set throws
                ' InvalidCastException here rather than returning False.
                Return CType(Me("EnviarFTP"), Boolean)
            End Get
            Set
                Me("EnviarFTP") = value
            End Set
        End Property

    End Class

    Partial Public Class CP_Horas_LunesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_Horas_LunesRow)

        ''' <summary>
        ''' Each weekday table has the same shape: one String column, Hora, which is also the
        ''' primary key, so a day's hours are a set of distinct strings.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CP_Horas_Lunes"
            ' Hora is stored as text, so uniqueness compares strings. For example, "9:00" and
            ' "09:00" count as two different hours.
            Dim columnHora As New Global.System.Data.DataColumn("Hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnHora)
            ' The last argument, True, makes this constraint the primary key, which also turns
            ' AllowDBNull off on Hora. Adding a row whose Hora is already present throws
            ' ConstraintException, and adding a row with no Hora is refused as well.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnHora}, true))
        End Sub

        ''' <summary>
        ''' This makes every row of the Monday table a CP_Horas_LunesRow, which matches the
        ''' TypedTableBase type argument, so enumerating the table as typed rows does not fail on a
        ''' cast.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_Horas_LunesRow(builder)
        End Function

        ''' <summary>
        ''' This must name the same type that NewRowFromBuilder creates, or the table would report
        ''' one row type while building another.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_Horas_LunesRow)
        End Function
    End Class

    Partial Public Class CP_Horas_LunesRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' The row has no typed members, so the hour is read as row("Hora") or row(0), since Hora
        ''' is its only column.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class CP_Horas_MartesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_Horas_MartesRow)

        ''' <summary>
        ''' The layout is the same as the Monday table; only TableName and the row type differ.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CP_Horas_Martes"
            Dim columnHora As New Global.System.Data.DataColumn("Hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnHora)
            ' Because Hora is the primary key, Rows.Find("08:00") looks an hour up directly
            ' instead of scanning the rows, and Rows.Contains works the same way.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnHora}, true))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_Horas_MartesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_Horas_MartesRow)
        End Function
    End Class

    Partial Public Class CP_Horas_MartesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class CP_Horas_MiercolesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_Horas_MiercolesRow)

        ''' <summary>
        ''' Rows stay in the order they were added, not sorted by Hora. Listing them in order needs
        ''' a DataView sorted on Hora, and that order is textual, so "10:00" comes before "9:00".
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CP_Horas_Miercoles"
            Dim columnHora As New Global.System.Data.DataColumn("Hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnHora)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnHora}, true))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_Horas_MiercolesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_Horas_MiercolesRow)
        End Function
    End Class

    Partial Public Class CP_Horas_MiercolesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class CP_Horas_JuevesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_Horas_JuevesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "CP_Horas_Jueves"
            Dim columnHora As New Global.System.Data.DataColumn("Hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnHora)
            ' An empty string is not null, so it passes the key's null check and can be stored
            ' once as an hour.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnHora}, true))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_Horas_JuevesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_Horas_JuevesRow)
        End Function
    End Class

    Partial Public Class CP_Horas_JuevesRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class CP_Horas_ViernesDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_Horas_ViernesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "CP_Horas_Viernes"
            Dim columnHora As New Global.System.Data.DataColumn("Hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnHora)
            ' The key is also checked when an existing row changes. Editing a row's Hora to a
            ' value already in the table throws ConstraintException while EnforceConstraints is
            ' on.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnHora}, true))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_Horas_ViernesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_Horas_ViernesRow)
        End Function
    End Class

    Partial Public Class CP_Horas_ViernesRow
        ''' <summary>
        ''' Only the Friday table's NewRowFromBuilder creates these rows, passing the builder that
        ''' links each one to that table.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class CP_Horas_SabadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_Horas_SabadoRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "CP_Horas_Sabado"
            Dim columnHora As New Global.System.Data.DataColumn("Hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnHora)
            ' A deleted row still counts against the key until AcceptChanges removes it, so
            ' re-adding the same hour right after Delete throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnHora}, true))
        End Sub

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_Horas_SabadoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_Horas_SabadoRow)
        End Function
    End Class

    Partial Public Class CP_Horas_SabadoRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

    Partial Public Class CP_Horas_DomingoDataTable
        Inherits Global.System.Data.TypedTableBase(Of CP_Horas_DomingoRow)

        ''' <summary>
        ''' This is the last table InitClass adds, so it sits at Tables(7).
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "CP_Horas_Domingo"
            Dim columnHora As New Global.System.Data.DataColumn("Hora", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(columnHora)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {columnHora}, true))
        End Sub

        ''' <summary>
        ''' A loop over this table typed as CP_Horas_DomingoRow receives the rows created here.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CP_Horas_DomingoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CP_Horas_DomingoRow)
        End Function
    End Class

    Partial Public Class CP_Horas_DomingoRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Like the other day rows, it adds no members, so its single Hora value is reached through
        ''' the indexer.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class

End Class
