Option Strict Off
Option Explicit On

' The price server's configuration DataSet (its generated file is not among the files), in the
' designer's own shape, from its callers: the header (database server, application, company,
' UDP port, currency) and one line per price reader (IP, terminal, default price type).

Partial Public Class DsConfiguracion
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Holds the header table that InitClass creates. The LectorPrecio_Config_Cabecera property
    ''' returns this same instance, so rows added through the property are the rows the DataSet's
    ''' Tables collection holds and serializes.
    ''' </summary>
    Private tableLectorPrecio_Config_Cabecera As LectorPrecio_Config_CabeceraDataTable
    ''' <summary>
    ''' Holds the per-reader lines table, created in InitClass right after the header table. It is
    ''' assigned once and never replaced, so a reference a caller keeps stays valid for the
    ''' DataSet's whole life.
    ''' </summary>
    Private tableLectorPrecio_Config_Lineas As LectorPrecio_Config_LineasDataTable

    ''' <summary>
    ''' Builds both tables between BeginInit and EndInit so the schema is set up as one
    ''' initialization. Once New returns, both table properties are non-Nothing and Tables holds
    ''' exactly two tables: the header at index 0 and the lines at index 1.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Gives the same object as Tables("LectorPrecio_Config_Cabecera") but already typed, so
    ''' callers get FindByCodigo and typed rows without a cast.
    ''' </summary>
    Public ReadOnly Property LectorPrecio_Config_Cabecera() As LectorPrecio_Config_CabeceraDataTable
        Get
            Return Me.tableLectorPrecio_Config_Cabecera
        End Get
    End Property

    ''' <summary>
    ''' Gives typed access to the lines table, whose rows are keyed by the pair Codigo plus Linea.
    ''' </summary>
    Public ReadOnly Property LectorPrecio_Config_Lineas() As LectorPrecio_Config_LineasDataTable
        Get
            Return Me.tableLectorPrecio_Config_Lineas
        End Get
    End Property

    ''' <summary>
    ''' The order of the Tables.Add calls fixes each table's index. No DataRelation joins the two
    ''' tables, so nothing ties a line's Codigo to a header row: a line with Codigo 7 can be added
    ''' while no header has Codigo 7, and deleting a header leaves its lines in place.
    ''' </summary>
    Private Sub InitClass()
        ' The DataSet name becomes the root element when the set is written or read as XML, so
        ' renaming it breaks reading XML saved under the old name.
        Me.DataSetName = "DsConfiguracion"
        Me.tableLectorPrecio_Config_Cabecera = New LectorPrecio_Config_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableLectorPrecio_Config_Cabecera)
        Me.tableLectorPrecio_Config_Lineas = New LectorPrecio_Config_LineasDataTable()
        MyBase.Tables.Add(Me.tableLectorPrecio_Config_Lineas)
    End Sub

    Partial Public Class LectorPrecio_Config_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of LectorPrecio_Config_CabeceraRow)

        ''' <summary>
        ''' The column fields are assigned in InitClass and again by name in InitVars. The row class
        ''' reads and writes every value through these objects and never by column name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnAplicacion As Global.System.Data.DataColumn
        Private columnSQL_Nombre_Maquina As Global.System.Data.DataColumn
        Private columnSQL_Instancia As Global.System.Data.DataColumn
        Private columnSQL_Usuario As Global.System.Data.DataColumn
        Private columnSQL_Password As Global.System.Data.DataColumn
        Private columnNum_Empresa As Global.System.Data.DataColumn
        Private columnPuerto_UDP As Global.System.Data.DataColumn
        Private columnMoneda As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is assigned before InitClass, so the table already carries its name when the
        ''' DataSet adds it. XML written from the set uses this name for each row element, so saved
        ''' data depends on it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "LectorPrecio_Config_Cabecera"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Returns the column object itself rather than a value. Pass it to the row indexer, to
        ''' Select or to a DataView sort to address Codigo without hard-coding its name.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property AplicacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicacion
            End Get
        End Property

        Public ReadOnly Property SQL_Nombre_MaquinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQL_Nombre_Maquina
            End Get
        End Property

        Public ReadOnly Property SQL_InstanciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQL_Instancia
            End Get
        End Property

        Public ReadOnly Property SQL_UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQL_Usuario
            End Get
        End Property

        Public ReadOnly Property SQL_PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQL_Password
            End Get
        End Property

        Public ReadOnly Property Num_EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Empresa
            End Get
        End Property

        Public ReadOnly Property Puerto_UDPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuerto_UDP
            End Get
        End Property

        Public ReadOnly Property MonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoneda
            End Get
        End Property

        ''' <summary>
        ''' Counts every entry in Rows, including rows marked Deleted until AcceptChanges runs. If
        ''' one header is added and then deleted, Count stays 1 until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the untyped row at the given position. An index outside 0 to Count - 1 throws
        ''' IndexOutOfRangeException. A row in the Deleted state is still returned, but reading its
        ''' fields throws.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As LectorPrecio_Config_CabeceraRow
            Get
                Return CType(Me.Rows(index), LectorPrecio_Config_CabeceraRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events. The On... overrides below raise them with the
        ''' row already cast to LectorPrecio_Config_CabeceraRow.
        ''' </summary>
        Public Event LectorPrecio_Config_CabeceraRowChanging As LectorPrecio_Config_CabeceraRowChangeEventHandler

        Public Event LectorPrecio_Config_CabeceraRowChanged As LectorPrecio_Config_CabeceraRowChangeEventHandler

        Public Event LectorPrecio_Config_CabeceraRowDeleting As LectorPrecio_Config_CabeceraRowChangeEventHandler

        Public Event LectorPrecio_Config_CabeceraRowDeleted As LectorPrecio_Config_CabeceraRowChangeEventHandler

        ''' <summary>
        ''' Works because the constraint in InitClass makes Codigo the primary key. Rows.Find
        ''' returns Nothing when no row matches: with one header whose Codigo is 1, FindByCodigo(1)
        ''' returns that row and FindByCodigo(2) returns Nothing, so test for Nothing before reading
        ''' fields.
        ''' </summary>
        Public Function FindByCodigo(ByVal Codigo As Decimal) As LectorPrecio_Config_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}), LectorPrecio_Config_CabeceraRow)
        End Function

        ''' <summary>
        ''' Creates a detached row, fills it through ItemArray and adds it. ItemArray assigns by
        ''' position, so the arguments must follow the column order of InitClass. Rows.Add enforces
        ''' the table's rules: a second header with an existing Codigo raises ConstraintException,
        ''' and a Nothing SQL_Nombre_Maquina leaves a required column empty, so the add fails.
        ''' </summary>
        Public Overloads Function AddLectorPrecio_Config_CabeceraRow(ByVal Codigo As Decimal, ByVal Aplicacion As Short, ByVal SQL_Nombre_Maquina As String, ByVal SQL_Instancia As String, ByVal SQL_Usuario As String, ByVal SQL_Password As String, ByVal Num_Empresa As Short, ByVal Puerto_UDP As Integer, ByVal Moneda As String) As LectorPrecio_Config_CabeceraRow
            Dim rowLectorPrecio_Config_CabeceraRow As LectorPrecio_Config_CabeceraRow = CType(Me.NewRow, LectorPrecio_Config_CabeceraRow)
            rowLectorPrecio_Config_CabeceraRow.ItemArray = New Object() {Codigo, Aplicacion, SQL_Nombre_Maquina, SQL_Instancia, SQL_Usuario, SQL_Password, Num_Empresa, Puerto_UDP, Moneda}
            Me.Rows.Add(rowLectorPrecio_Config_CabeceraRow)
            Return rowLectorPrecio_Config_CabeceraRow
        End Function

        ''' <summary>
        ''' DataTable.Clone and Copy obtain their new table from CreateInstance. Overriding it makes
        ''' those copies typed tables instead of plain DataTables.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LectorPrecio_Config_CabeceraDataTable()
        End Function

        ''' <summary>
        ''' Looks up each column field again by name among the columns the table currently holds. If
        ''' a column is renamed in InitClass but not here, Columns returns Nothing for the old name,
        ''' and the matching ...Column property and row accessor stop working.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnAplicacion = MyBase.Columns("Aplicacion")
            Me.columnSQL_Nombre_Maquina = MyBase.Columns("SQL_Nombre_Maquina")
            Me.columnSQL_Instancia = MyBase.Columns("SQL_Instancia")
            Me.columnSQL_Usuario = MyBase.Columns("SQL_Usuario")
            Me.columnSQL_Password = MyBase.Columns("SQL_Password")
            Me.columnNum_Empresa = MyBase.Columns("Num_Empresa")
            Me.columnPuerto_UDP = MyBase.Columns("Puerto_UDP")
            Me.columnMoneda = MyBase.Columns("Moneda")
        End Sub

        ''' <summary>
        ''' Creates the nine columns in the fixed order that the ItemArray in
        ''' AddLectorPrecio_Config_CabeceraRow relies on, each mapped as an XML element. Codigo is
        ''' Decimal, Aplicacion and Num_Empresa are Short, Puerto_UDP is Integer, and the rest are
        ''' String.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnAplicacion = New Global.System.Data.DataColumn("Aplicacion", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicacion)
            Me.columnSQL_Nombre_Maquina = New Global.System.Data.DataColumn("SQL_Nombre_Maquina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQL_Nombre_Maquina)
            Me.columnSQL_Instancia = New Global.System.Data.DataColumn("SQL_Instancia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQL_Instancia)
            Me.columnSQL_Usuario = New Global.System.Data.DataColumn("SQL_Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQL_Usuario)
            Me.columnSQL_Password = New Global.System.Data.DataColumn("SQL_Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQL_Password)
            Me.columnNum_Empresa = New Global.System.Data.DataColumn("Num_Empresa", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Empresa)
            Me.columnPuerto_UDP = New Global.System.Data.DataColumn("Puerto_UDP", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuerto_UDP)
            Me.columnMoneda = New Global.System.Data.DataColumn("Moneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoneda)
            ' Passing True makes the unique constraint the primary key. That sets PrimaryKey, lets
            ' FindByCodigo use Rows.Find, and rejects a second row with the same Codigo.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            ' Codigo, Aplicacion, SQL_Nombre_Maquina, Num_Empresa and Puerto_UDP must hold a
            ' value. The four columns left nullable are the ones whose row getters catch the cast
            ' failure and that have IsXNull and SetXNull helpers.
            Me.columnCodigo.AllowDBNull = false
            Me.columnAplicacion.AllowDBNull = false
            Me.columnSQL_Nombre_Maquina.AllowDBNull = false
            Me.columnNum_Empresa.AllowDBNull = false
            Me.columnPuerto_UDP.AllowDBNull = false
        End Sub

        ''' <summary>
        ''' The returned row is detached: it has the table's schema but is not in Rows until
        ''' Rows.Add. Its columns start as DBNull, so reading Codigo before assigning it throws.
        ''' </summary>
        Public Function NewLectorPrecio_Config_CabeceraRow() As LectorPrecio_Config_CabeceraRow
            Return CType(Me.NewRow, LectorPrecio_Config_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base class calls this whenever it creates a row. That is why NewRow, adding values
        ''' and loading data all produce LectorPrecio_Config_CabeceraRow instances, which every
        ''' typed cast in this class depends on.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LectorPrecio_Config_CabeceraRow(builder)
        End Function

        ''' <summary>
        ''' Reports the concrete row type, so the row arrays the base class builds hold
        ''' LectorPrecio_Config_CabeceraRow.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LectorPrecio_Config_CabeceraRow)
        End Function

        ''' <summary>
        ''' The base call runs first, so handlers of the untyped RowChanged event fire before the
        ''' typed one. Both see the same row and the same DataRowAction, for example Add after
        ''' Rows.Add.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LectorPrecio_Config_CabeceraRowChanged(Me, New LectorPrecio_Config_CabeceraRowChangeEvent(CType(e.Row, LectorPrecio_Config_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Runs before the change takes effect, so typed handlers see the row's values as they were
        ''' before the action named in e.Action.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LectorPrecio_Config_CabeceraRowChanging(Me, New LectorPrecio_Config_CabeceraRowChangeEvent(CType(e.Row, LectorPrecio_Config_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires after the row is marked Deleted, so a handler here can no longer read the row's
        ''' current values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LectorPrecio_Config_CabeceraRowDeleted(Me, New LectorPrecio_Config_CabeceraRowChangeEvent(CType(e.Row, LectorPrecio_Config_CabeceraRow), e.Action))
        End Sub

        ''' <summary>
        ''' Fires before the deletion, while the row's fields can still be read.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LectorPrecio_Config_CabeceraRowDeleting(Me, New LectorPrecio_Config_CabeceraRowChangeEvent(CType(e.Row, LectorPrecio_Config_CabeceraRow), e.Action))
        End Sub
    End Class

    Partial Public Class LectorPrecio_Config_CabeceraRow
        Inherits Global.System.Data.DataRow

        ''' <summary>
        ''' Caches the owning table as its typed class, so each property reaches its column object
        ''' without casting Table on every access.
        ''' </summary>
        Private tableLectorPrecio_Config_Cabecera As LectorPrecio_Config_CabeceraDataTable

        ''' <summary>
        ''' The builder ties the row to its table before the cast runs. Only the table's
        ''' NewRowFromBuilder calls this constructor.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLectorPrecio_Config_Cabecera = CType(Me.Table, LectorPrecio_Config_CabeceraDataTable)
        End Sub

        ''' <summary>
        ''' Codigo is non-nullable, so the getter has no guard. Reading it on a fresh row before
        ''' assignment casts DBNull and throws a plain InvalidCastException.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.CodigoColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Aplicacion() As Short
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.AplicacionColumn), Short)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.AplicacionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A CType from DBNull to String throws, so this unguarded getter relies on the table's
        ''' non-null rule for the column.
        ''' </summary>
        Public Property SQL_Nombre_Maquina() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.SQL_Nombre_MaquinaColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.SQL_Nombre_MaquinaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' For a nullable column, a cast failure on DBNull is rethrown as StrongTypingException
        ''' naming the column. Callers that expect an unset instance should call IsSQL_InstanciaNull
        ''' first.
        ''' </summary>
        Public Property SQL_Instancia() As String
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.SQL_InstanciaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQL_Instancia' in table 'LectorPrecio_Config_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.SQL_InstanciaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same guarded pattern as SQL_Instancia. With no user stored, the getter throws
        ''' StrongTypingException; it does not return Nothing or an empty string.
        ''' </summary>
        Public Property SQL_Usuario() As String
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.SQL_UsuarioColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQL_Usuario' in table 'LectorPrecio_Config_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.SQL_UsuarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the column's string exactly as stored. The guarded getter throws
        ''' StrongTypingException when the column holds DBNull.
        ''' </summary>
        Public Property SQL_Password() As String
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.SQL_PasswordColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQL_Password' in table 'LectorPrecio_Config_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.SQL_PasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The setter takes a Short, so under Option Strict Off a value such as 40000 fails
        ''' converting to Short at the call, before the row is touched.
        ''' </summary>
        Public Property Num_Empresa() As Short
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.Num_EmpresaColumn), Short)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.Num_EmpresaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the stored Integer unchanged. Because the column is required, a DBNull here
        ''' throws a plain InvalidCastException.
        ''' </summary>
        Public Property Puerto_UDP() As Integer
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.Puerto_UDPColumn), Integer)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.Puerto_UDPColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Guarded like the other nullable strings. A header whose currency was never set throws
        ''' StrongTypingException here.
        ''' </summary>
        Public Property Moneda() As String
            Get
                Try
                    Return CType(Me(Me.tableLectorPrecio_Config_Cabecera.MonedaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Moneda' in table 'LectorPrecio_Config_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Cabecera.MonedaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Checks the column for DBNull without casting, so calling it before SQL_Instancia avoids
        ''' the exception.
        ''' </summary>
        Public Function IsSQL_InstanciaNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_Config_Cabecera.SQL_InstanciaColumn)
        End Function

        ''' <summary>
        ''' Writes DBNull, not Nothing or an empty string. Afterwards IsSQL_InstanciaNull returns
        ''' True, and the getter throws until a value is set again.
        ''' </summary>
        Public Sub SetSQL_InstanciaNull()
            Me(Me.tableLectorPrecio_Config_Cabecera.SQL_InstanciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSQL_UsuarioNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_Config_Cabecera.SQL_UsuarioColumn)
        End Function

        Public Sub SetSQL_UsuarioNull()
            Me(Me.tableLectorPrecio_Config_Cabecera.SQL_UsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSQL_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_Config_Cabecera.SQL_PasswordColumn)
        End Function

        Public Sub SetSQL_PasswordNull()
            Me(Me.tableLectorPrecio_Config_Cabecera.SQL_PasswordColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Pair with the Moneda getter: test this first, then read Moneda only when it returns
        ''' False.
        ''' </summary>
        Public Function IsMonedaNull() As Boolean
            Return Me.IsNull(Me.tableLectorPrecio_Config_Cabecera.MonedaColumn)
        End Function

        Public Sub SetMonedaNull()
            Me(Me.tableLectorPrecio_Config_Cabecera.MonedaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Handler signature shared by the four typed header events; sender is the table that raised
    ''' the event.
    ''' </summary>
    Public Delegate Sub LectorPrecio_Config_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As LectorPrecio_Config_CabeceraRowChangeEvent)

    ''' <summary>
    ''' Immutable event data: both fields are ReadOnly and are set only in the constructor.
    ''' </summary>
    Public Class LectorPrecio_Config_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As LectorPrecio_Config_CabeceraRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LectorPrecio_Config_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LectorPrecio_Config_CabeceraRow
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

    Partial Public Class LectorPrecio_Config_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of LectorPrecio_Config_LineasRow)

        ''' <summary>
        ''' Column fields for the lines table, set in InitClass and again by name in InitVars. The
        ''' lines row class reaches its values only through them.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnLinea As Global.System.Data.DataColumn
        Private columnIP As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnTipoPrecioDefecto As Global.System.Data.DataColumn

        ''' <summary>
        ''' Sets the table name first, as the header table does, then builds five columns and a
        ''' two-column key inside BeginInit/EndInit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "LectorPrecio_Config_Lineas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIP
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property TipoPrecioDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPrecioDefecto
            End Get
        End Property

        ''' <summary>
        ''' Includes rows marked Deleted until changes are accepted, like the header table's Count.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As LectorPrecio_Config_LineasRow
            Get
                Return CType(Me.Rows(index), LectorPrecio_Config_LineasRow)
            End Get
        End Property

        Public Event LectorPrecio_Config_LineasRowChanging As LectorPrecio_Config_LineasRowChangeEventHandler

        Public Event LectorPrecio_Config_LineasRowChanged As LectorPrecio_Config_LineasRowChangeEventHandler

        Public Event LectorPrecio_Config_LineasRowDeleting As LectorPrecio_Config_LineasRowChangeEventHandler

        Public Event LectorPrecio_Config_LineasRowDeleted As LectorPrecio_Config_LineasRowChangeEventHandler

        ''' <summary>
        ''' Assignment is positional, so the arguments follow the InitClass column order. The key is
        ''' Codigo plus Linea: lines (1, 1) and (1, 2) can coexist, but a second (1, 1) raises
        ''' ConstraintException, and a Nothing IP fails the add because IP is required.
        ''' </summary>
        Public Overloads Function AddLectorPrecio_Config_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal IP As String, ByVal Terminal As Decimal, ByVal TipoPrecioDefecto As Short) As LectorPrecio_Config_LineasRow
            Dim rowLectorPrecio_Config_LineasRow As LectorPrecio_Config_LineasRow = CType(Me.NewRow, LectorPrecio_Config_LineasRow)
            rowLectorPrecio_Config_LineasRow.ItemArray = New Object() {Codigo, Linea, IP, Terminal, TipoPrecioDefecto}
            Me.Rows.Add(rowLectorPrecio_Config_LineasRow)
            Return rowLectorPrecio_Config_LineasRow
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LectorPrecio_Config_LineasDataTable()
        End Function

        ''' <summary>
        ''' Looks up the five columns again by name. A name that does not match a column leaves its
        ''' field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnIP = MyBase.Columns("IP")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTipoPrecioDefecto = MyBase.Columns("TipoPrecioDefecto")
        End Sub

        ''' <summary>
        ''' Codigo, Linea and Terminal are Decimal, IP is String and TipoPrecioDefecto is Short,
        ''' created in the order the add method's array follows.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnIP = New Global.System.Data.DataColumn("IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIP)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTipoPrecioDefecto = New Global.System.Data.DataColumn("TipoPrecioDefecto", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPrecioDefecto)
            ' The two-column primary key sets PrimaryKey to Codigo and Linea. Rows.Find with a
            ' two-value array, Codigo first, uses it.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            ' Every column is required. That is why the lines row class has no IsXNull or SetXNull
            ' helpers and its getters have no StrongTypingException guard.
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnIP.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipoPrecioDefecto.AllowDBNull = false
        End Sub

        Public Function NewLectorPrecio_Config_LineasRow() As LectorPrecio_Config_LineasRow
            Return CType(Me.NewRow, LectorPrecio_Config_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LectorPrecio_Config_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LectorPrecio_Config_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LectorPrecio_Config_LineasRowChanged(Me, New LectorPrecio_Config_LineasRowChangeEvent(CType(e.Row, LectorPrecio_Config_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LectorPrecio_Config_LineasRowChanging(Me, New LectorPrecio_Config_LineasRowChangeEvent(CType(e.Row, LectorPrecio_Config_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LectorPrecio_Config_LineasRowDeleted(Me, New LectorPrecio_Config_LineasRowChangeEvent(CType(e.Row, LectorPrecio_Config_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LectorPrecio_Config_LineasRowDeleting(Me, New LectorPrecio_Config_LineasRowChangeEvent(CType(e.Row, LectorPrecio_Config_LineasRow), e.Action))
        End Sub
    End Class

    Partial Public Class LectorPrecio_Config_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableLectorPrecio_Config_Lineas As LectorPrecio_Config_LineasDataTable

        ''' <summary>
        ''' Caches the typed lines table once, so each property reaches its column object directly.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLectorPrecio_Config_Lineas = CType(Me.Table, LectorPrecio_Config_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Lineas.CodigoColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Lineas.LineaColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Lineas.LineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the address as the stored text, with no parsing or validation in this class.
        ''' </summary>
        Public Property IP() As String
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Lineas.IPColumn), String)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Lineas.IPColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Lineas.TerminalColumn), Decimal)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Lineas.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Short value. On a fresh row it throws InvalidCastException until assigned, because every
        ''' column starts as DBNull.
        ''' </summary>
        Public Property TipoPrecioDefecto() As Short
            Get
                Return CType(Me(Me.tableLectorPrecio_Config_Lineas.TipoPrecioDefectoColumn), Short)
            End Get
            Set
                Me(Me.tableLectorPrecio_Config_Lineas.TipoPrecioDefectoColumn) = value
            End Set
        End Property
    End Class

    Public Delegate Sub LectorPrecio_Config_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As LectorPrecio_Config_LineasRowChangeEvent)

    ''' <summary>
    ''' Carries the row and action for the typed lines events; its fields cannot change after
    ''' construction.
    ''' </summary>
    Public Class LectorPrecio_Config_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As LectorPrecio_Config_LineasRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As LectorPrecio_Config_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As LectorPrecio_Config_LineasRow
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
