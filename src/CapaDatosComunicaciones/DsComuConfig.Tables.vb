Option Strict Off
Option Explicit On

'Members of the typed DataSet DsComuConfig that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsComuConfig
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached references to the two tables InitClass adds. The ComuConfig and ComuConfig_LineasLC
    ''' properties return these fields directly, and InitVars refreshes each one by its table name.
    ''' </summary>
    Private tableComuConfig As ComuConfigDataTable
    Private tableComuConfig_LineasLC As ComuConfig_LineasLCDataTable

    ''' <summary>
    ''' Both tables are created inside BeginInit/EndInit, so the set counts as initializing while
    ''' InitClass adds them.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than searching Tables, so it is as current as the last
    ''' InitVars. Clone runs InitVars on the copy before returning it.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComuConfig() As ComuConfigDataTable
        Get
            Return Me.tableComuConfig
        End Get
    End Property

    ''' <summary>
    ''' InitClass declares no relation between the two tables, so nothing links a
    ''' ComuConfig_LineasLC row to a ComuConfig row at the DataSet level.
    ''' </summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ComuConfig_LineasLC() As ComuConfig_LineasLCDataTable
        Get
            Return Me.tableComuConfig_LineasLC
        End Get
    End Property

    ''' <summary>
    ''' The base Clone fills a new DsComuConfig with cloned tables that replace the ones its
    ''' constructor cached. InitVars therefore re-reads both table fields and their column fields by
    ''' name, and SchemaSerializationMode is copied explicitly.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsComuConfig = CType(MyBase.Clone,DsComuConfig)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Both tables follow the same steps: look the table up by name, then rebind its columns when
    ''' initTable is True and the table was found. A name missing from Tables sets only that field
    ''' to Nothing and skips its column rebind, without affecting the other table. With initTable
    ''' False only the two set-level fields change.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableComuConfig = CType(MyBase.Tables("ComuConfig"),ComuConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComuConfig) Is Nothing) Then
                Me.tableComuConfig.InitVars
            End If
        End If
        Me.tableComuConfig_LineasLC = CType(MyBase.Tables("ComuConfig_LineasLC"),ComuConfig_LineasLCDataTable)
        If (initTable = true) Then
            If (Not (Me.tableComuConfig_LineasLC) Is Nothing) Then
                Me.tableComuConfig_LineasLC.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Table order fixes each table's index in Tables: ComuConfig at 0 and ComuConfig_LineasLC at
    ''' 1. EnforceConstraints True applies to whatever constraints the tables carry; neither table's
    ''' InitClass declares one.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsComuConfig"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsComuConfig.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableComuConfig = New ComuConfigDataTable()
        MyBase.Tables.Add(Me.tableComuConfig)
        Me.tableComuConfig_LineasLC = New ComuConfig_LineasLCDataTable()
        MyBase.Tables.Add(Me.tableComuConfig_LineasLC)
    End Sub

    ''' <summary>
    ''' Handler signature for the four ComuConfig events. e carries the row already cast to
    ''' ComuConfigRow, plus the DataRowAction.
    ''' </summary>
    Public Delegate Sub ComuConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As ComuConfigRowChangeEvent)

    ''' <summary>
    ''' Same pattern for the ComuConfig_LineasLC events, typed to ComuConfig_LineasLCRow.
    ''' </summary>
    Public Delegate Sub ComuConfig_LineasLCRowChangeEventHandler(ByVal sender As Object, ByVal e As ComuConfig_LineasLCRowChangeEvent)

    Partial Public Class ComuConfigDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComuConfigRow)
        ''' <summary>
        ''' Twenty-two column fields, assigned by InitClass when the table is built and by InitVars
        ''' after a clone, whose DataColumn objects are new and must be found by name.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnTipo As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnUsuario As Global.System.Data.DataColumn
        Private columnPassword As Global.System.Data.DataColumn
        Private columnServidorPop3 As Global.System.Data.DataColumn
        Private columnPuertoPop3 As Global.System.Data.DataColumn
        Private columnServidorSmtp As Global.System.Data.DataColumn
        Private columnPuertoSmtp As Global.System.Data.DataColumn
        Private columnEmail As Global.System.Data.DataColumn
        Private columnUsuarioAut As Global.System.Data.DataColumn
        Private columnPasswordAut As Global.System.Data.DataColumn
        Private columnServidorFtp As Global.System.Data.DataColumn
        Private columnDirectorioFtp As Global.System.Data.DataColumn
        Private columnSmtpAut As Global.System.Data.DataColumn
        Private columnDirectorioLocal As Global.System.Data.DataColumn
        Private columnEmailRemoto As Global.System.Data.DataColumn
        Private columnDirectorioFtpRemoto As Global.System.Data.DataColumn
        Private columnUsuarioFtp As Global.System.Data.DataColumn
        Private columnPasswordFtp As Global.System.Data.DataColumn
        Private columnTipoSeguridadEntrada As Global.System.Data.DataColumn
        Private columnTipoSeguridadSalida As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set before InitClass so the table already carries the name that
        ''' DsComuConfig.InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ComuConfig"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Adopts an existing table's settings without creating columns, so every column field
        ''' stays Nothing until InitVars runs. CaseSensitive, Locale and Namespace are set only
        ''' where they differ from the owning set's, because assigning them stops the table from
        ''' following the set. table.DataSet is read in each test and must be set.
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

        ''' <summary>
        ''' The column properties return the objects the row properties index with; use them for
        ''' binding, sorting or filtering instead of name strings. For a table made through
        ''' New(table) they return Nothing until InitVars runs.
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property ServidorPop3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorPop3
            End Get
        End Property

        Public ReadOnly Property PuertoPop3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoPop3
            End Get
        End Property

        Public ReadOnly Property ServidorSmtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorSmtp
            End Get
        End Property

        Public ReadOnly Property PuertoSmtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoSmtp
            End Get
        End Property

        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property

        Public ReadOnly Property UsuarioAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioAut
            End Get
        End Property

        Public ReadOnly Property PasswordAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordAut
            End Get
        End Property

        Public ReadOnly Property ServidorFtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorFtp
            End Get
        End Property

        Public ReadOnly Property DirectorioFtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorioFtp
            End Get
        End Property

        Public ReadOnly Property SmtpAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmtpAut
            End Get
        End Property

        Public ReadOnly Property DirectorioLocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorioLocal
            End Get
        End Property

        Public ReadOnly Property EmailRemotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailRemoto
            End Get
        End Property

        Public ReadOnly Property DirectorioFtpRemotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirectorioFtpRemoto
            End Get
        End Property

        Public ReadOnly Property UsuarioFtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioFtp
            End Get
        End Property

        Public ReadOnly Property PasswordFtpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordFtp
            End Get
        End Property

        Public ReadOnly Property TipoSeguridadEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSeguridadEntrada
            End Get
        End Property

        Public ReadOnly Property TipoSeguridadSalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSeguridadSalida
            End Get
        End Property

        ''' <summary>
        ''' Same value as Rows.Count; hidden from design-time property browsing.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The cast holds because NewRowFromBuilder makes each row a ComuConfigRow. An index
        ''' outside 0 to Count - 1 makes Rows throw IndexOutOfRangeException.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ComuConfigRow
            Get
                Return CType(Me.Rows(index),ComuConfigRow)
            End Get
        End Property

        ''' <summary>
        ''' The typed events are raised from the On* overrides below, each one after its base event,
        ''' with the row already cast.
        ''' </summary>
        Public Event ComuConfigRowChanging As ComuConfigRowChangeEventHandler

        Public Event ComuConfigRowChanged As ComuConfigRowChangeEventHandler

        Public Event ComuConfigRowDeleting As ComuConfigRowChangeEventHandler

        Public Event ComuConfigRowDeleted As ComuConfigRowChangeEventHandler

        ''' <summary>
        ''' Expects a detached row from NewComuConfigRow. Rows.Add throws if the row already belongs
        ''' to a table.
        ''' </summary>
        Public Overloads Sub AddComuConfigRow(ByVal row As ComuConfigRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values enter ItemArray by position, so their order must match InitClass: Codigo, Tipo,
        ''' Descripcion, Usuario, Password, ServidorPop3, PuertoPop3, ServidorSmtp, PuertoSmtp,
        ''' Email, UsuarioAut, PasswordAut, ServidorFtp, DirectorioFtp, SmtpAut, DirectorioLocal,
        ''' EmailRemoto, DirectorioFtpRemoto, UsuarioFtp, PasswordFtp, TipoSeguridadEntrada,
        ''' TipoSeguridadSalida.
        ''' </summary>
        Public Overloads Function AddComuConfigRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Tipo As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal Usuario As String,  _
                    ByVal Password As String,  _
                    ByVal ServidorPop3 As String,  _
                    ByVal PuertoPop3 As Decimal,  _
                    ByVal ServidorSmtp As String,  _
                    ByVal PuertoSmtp As Decimal,  _
                    ByVal Email As String,  _
                    ByVal UsuarioAut As String,  _
                    ByVal PasswordAut As String,  _
                    ByVal ServidorFtp As String,  _
                    ByVal DirectorioFtp As String,  _
                    ByVal SmtpAut As Decimal,  _
                    ByVal DirectorioLocal As String,  _
                    ByVal EmailRemoto As String,  _
                    ByVal DirectorioFtpRemoto As String,  _
                    ByVal UsuarioFtp As String,  _
                    ByVal PasswordFtp As String,  _
                    ByVal TipoSeguridadEntrada As Decimal,  _
                    ByVal TipoSeguridadSalida As Decimal) As ComuConfigRow
            Dim rowComuConfigRow As ComuConfigRow = CType(Me.NewRow,ComuConfigRow)
            ' Decimal arguments are value types, so the seven Decimal columns always receive a
            ' number, 0 included, and never DBNull. A String argument of Nothing is skipped by
            ' ItemArray and stays DBNull. Example: Descripcion passed as Nothing leaves
            ' IsDescripcionNull True after the add, while PuertoSmtp passed as 0 leaves
            ' IsPuertoSmtpNull False.
            Dim columnValuesArray() As Object = New Object() {Codigo, Tipo, Descripcion, Usuario, Password, ServidorPop3, PuertoPop3, ServidorSmtp, PuertoSmtp, Email, UsuarioAut, PasswordAut, ServidorFtp, DirectorioFtp, SmtpAut, DirectorioLocal, EmailRemoto, DirectorioFtpRemoto, UsuarioFtp, PasswordFtp, TipoSeguridadEntrada, TipoSeguridadSalida}
            rowComuConfigRow.ItemArray = columnValuesArray
            ' InitClass declares no key or unique constraint, so a second row with the same Codigo
            ' is accepted.
            Me.Rows.Add(rowComuConfigRow)
            Return rowComuConfigRow
        End Function

        ''' <summary>
        ''' The base clone creates a new table through CreateInstance and gives it copied columns,
        ''' so the column fields are re-read by name before the clone is returned.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComuConfigDataTable = CType(MyBase.Clone,ComuConfigDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets base copy and clone operations create this typed table, which the CType in Clone
        ''' relies on.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComuConfigDataTable()
        End Function

        ''' <summary>
        ''' Each lookup is by name. A missing column yields Nothing for that field, and row
        ''' properties that use the field then fail.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnServidorPop3 = MyBase.Columns("ServidorPop3")
            Me.columnPuertoPop3 = MyBase.Columns("PuertoPop3")
            Me.columnServidorSmtp = MyBase.Columns("ServidorSmtp")
            Me.columnPuertoSmtp = MyBase.Columns("PuertoSmtp")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnUsuarioAut = MyBase.Columns("UsuarioAut")
            Me.columnPasswordAut = MyBase.Columns("PasswordAut")
            Me.columnServidorFtp = MyBase.Columns("ServidorFtp")
            Me.columnDirectorioFtp = MyBase.Columns("DirectorioFtp")
            Me.columnSmtpAut = MyBase.Columns("SmtpAut")
            Me.columnDirectorioLocal = MyBase.Columns("DirectorioLocal")
            Me.columnEmailRemoto = MyBase.Columns("EmailRemoto")
            Me.columnDirectorioFtpRemoto = MyBase.Columns("DirectorioFtpRemoto")
            Me.columnUsuarioFtp = MyBase.Columns("UsuarioFtp")
            Me.columnPasswordFtp = MyBase.Columns("PasswordFtp")
            Me.columnTipoSeguridadEntrada = MyBase.Columns("TipoSeguridadEntrada")
            Me.columnTipoSeguridadSalida = MyBase.Columns("TipoSeguridadSalida")
        End Sub

        ''' <summary>
        ''' Column order here is the ItemArray order the typed Add overload relies on. No column
        ''' sets AllowDBNull False and no constraint is added, so every column, Codigo included,
        ''' accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnServidorPop3 = New Global.System.Data.DataColumn("ServidorPop3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidorPop3)
            Me.columnPuertoPop3 = New Global.System.Data.DataColumn("PuertoPop3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoPop3)
            Me.columnServidorSmtp = New Global.System.Data.DataColumn("ServidorSmtp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidorSmtp)
            Me.columnPuertoSmtp = New Global.System.Data.DataColumn("PuertoSmtp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoSmtp)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnUsuarioAut = New Global.System.Data.DataColumn("UsuarioAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioAut)
            Me.columnPasswordAut = New Global.System.Data.DataColumn("PasswordAut", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordAut)
            Me.columnServidorFtp = New Global.System.Data.DataColumn("ServidorFtp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServidorFtp)
            Me.columnDirectorioFtp = New Global.System.Data.DataColumn("DirectorioFtp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorioFtp)
            Me.columnSmtpAut = New Global.System.Data.DataColumn("SmtpAut", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmtpAut)
            Me.columnDirectorioLocal = New Global.System.Data.DataColumn("DirectorioLocal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorioLocal)
            Me.columnEmailRemoto = New Global.System.Data.DataColumn("EmailRemoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmailRemoto)
            Me.columnDirectorioFtpRemoto = New Global.System.Data.DataColumn("DirectorioFtpRemoto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirectorioFtpRemoto)
            Me.columnUsuarioFtp = New Global.System.Data.DataColumn("UsuarioFtp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuarioFtp)
            Me.columnPasswordFtp = New Global.System.Data.DataColumn("PasswordFtp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasswordFtp)
            Me.columnTipoSeguridadEntrada = New Global.System.Data.DataColumn("TipoSeguridadEntrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSeguridadEntrada)
            Me.columnTipoSeguridadSalida = New Global.System.Data.DataColumn("TipoSeguridadSalida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSeguridadSalida)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull; fill the wanted columns, then add it
        ''' with AddComuConfigRow(row). Decimal columns left unset stay DBNull, a state the
        ''' positional Add overload cannot produce.
        ''' </summary>
        Public Function NewComuConfigRow() As ComuConfigRow
            Return CType(Me.NewRow,ComuConfigRow)
        End Function

        ''' <summary>
        ''' Called by NewRow and when rows are loaded, which is why every row of this table is a
        ''' ComuConfigRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComuConfigRow(builder)
        End Function

        ''' <summary>
        ''' Row type the base table uses when it allocates typed row arrays.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComuConfigRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, so subscribers to the untyped RowChanged see the change before
        ''' ComuConfigRowChanged fires with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ComuConfigRowChanged(Me, New ComuConfigRowChangeEvent(CType(e.Row,ComuConfigRow), e.Action))
        End Sub

        ''' <summary>
        ''' Changing fires before the new value is committed. An exception from a handler of either
        ''' the base event or the typed event stops the change.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ComuConfigRowChanging(Me, New ComuConfigRowChangeEvent(CType(e.Row,ComuConfigRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted fires after the row is marked Deleted, so its current values can no longer be
        ''' read there; handlers that need them should use ComuConfigRowDeleting.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ComuConfigRowDeleted(Me, New ComuConfigRowChangeEvent(CType(e.Row,ComuConfigRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleting fires while the row still holds its values.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ComuConfigRowDeleting(Me, New ComuConfigRowChangeEvent(CType(e.Row,ComuConfigRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove detaches the row rather than marking it Deleted, so nothing remains for a
        ''' later update to delete.
        ''' </summary>
        Public Sub RemoveComuConfigRow(ByVal row As ComuConfigRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ComuConfigRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached once in the constructor; the typed properties take their column objects from it.
        ''' </summary>
        Private tableComuConfig As ComuConfigDataTable

        ''' <summary>
        ''' Built only by NewRowFromBuilder, so Me.Table is a ComuConfigDataTable and the cast
        ''' holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComuConfig = CType(Me.Table,ComuConfigDataTable)
        End Sub

        ''' <summary>
        ''' Codigo here allows DBNull. Unlike the key in DsCapturador, its getter turns the
        ''' InvalidCastException from casting DBNull into a StrongTypingException naming the column,
        ''' so check IsCodigoNull first.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting goes through the row indexer, so ComuConfigRowChanging and
                ' ComuConfigRowChanged fire unless the row is inside a BeginEdit. With no unique
                ' rule, a Codigo already used by another row is accepted.
                Me(Me.tableComuConfig.CodigoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Tipo, second in the positional Add array, is a Decimal column. A DBNull value makes the
        ''' getter throw StrongTypingException, while IsTipoNull returns True.
        ''' </summary>
        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.TipoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Descripcion is the third column. Reading it when it is DBNull throws
        ''' StrongTypingException instead of returning Nothing, so callers that display it should
        ''' test IsDescripcionNull first.
        ''' </summary>
        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Usuario, the fourth column, follows the same DBNull rule as every String property here:
        ''' the cast to String fails on DBNull and is rethrown as StrongTypingException.
        ''' </summary>
        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.UsuarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Password, the fifth column, is stored and returned exactly as assigned; the row applies
        ''' no transformation.
        ''' </summary>
        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.PasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ServidorPop3 is the sixth column and a String. After SetServidorPop3Null the getter
        ''' throws until a new value is assigned.
        ''' </summary>
        Public Property ServidorPop3() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.ServidorPop3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorPop3' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.ServidorPop3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' PuertoPop3 is the seventh column and a Decimal. Example: assigning 110 makes the getter
        ''' return 110D and IsPuertoPop3Null False; after SetPuertoPop3Null the getter throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property PuertoPop3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.PuertoPop3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoPop3' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.PuertoPop3Column) = value
            End Set
        End Property

        ''' <summary>
        ''' ServidorSmtp, the eighth column, follows the String pattern: DBNull reads throw, so test
        ''' IsServidorSmtpNull first.
        ''' </summary>
        Public Property ServidorSmtp() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.ServidorSmtpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorSmtp' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.ServidorSmtpColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PuertoSmtp is the ninth column. Since the positional Add overload takes a Decimal, a row
        ''' built that way always holds a number here, 0 if the caller passed 0, so IsPuertoSmtpNull
        ''' is False for it.
        ''' </summary>
        Public Property PuertoSmtp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.PuertoSmtpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoSmtp' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.PuertoSmtpColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Email, the tenth column, is a String; DBNull reads throw StrongTypingException.
        ''' </summary>
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.EmailColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UsuarioAut and PasswordAut are the eleventh and twelfth columns. Each is a String with
        ''' its own null test, so one can be DBNull while the other holds a value.
        ''' </summary>
        Public Property UsuarioAut() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.UsuarioAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioAut' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.UsuarioAutColumn) = value
            End Set
        End Property

        Public Property PasswordAut() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.PasswordAutColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordAut' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.PasswordAutColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' ServidorFtp and DirectorioFtp are the thirteenth and fourteenth columns, both Strings
        ''' with the same DBNull rule.
        ''' </summary>
        Public Property ServidorFtp() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.ServidorFtpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorFtp' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.ServidorFtpColumn) = value
            End Set
        End Property

        Public Property DirectorioFtp() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.DirectorioFtpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DirectorioFtp' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.DirectorioFtpColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' SmtpAut, the fifteenth column, is a Decimal, and the row only stores the number.
        ''' Example: assigning 1 reads back as 1D; after SetSmtpAutNull, IsSmtpAutNull returns True.
        ''' </summary>
        Public Property SmtpAut() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.SmtpAutColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SmtpAut' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.SmtpAutColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' DirectorioLocal, EmailRemoto and DirectorioFtpRemoto are the sixteenth to eighteenth
        ''' columns, all Strings read through the same cast-and-rethrow getter.
        ''' </summary>
        Public Property DirectorioLocal() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.DirectorioLocalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DirectorioLocal' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.DirectorioLocalColumn) = value
            End Set
        End Property

        Public Property EmailRemoto() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.EmailRemotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailRemoto' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.EmailRemotoColumn) = value
            End Set
        End Property

        Public Property DirectorioFtpRemoto() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.DirectorioFtpRemotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DirectorioFtpRemoto' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.DirectorioFtpRemotoColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' UsuarioFtp and PasswordFtp are the nineteenth and twentieth columns. Like the other
        ''' String properties, they throw on DBNull rather than returning Nothing.
        ''' </summary>
        Public Property UsuarioFtp() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.UsuarioFtpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioFtp' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.UsuarioFtpColumn) = value
            End Set
        End Property

        Public Property PasswordFtp() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.PasswordFtpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordFtp' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.PasswordFtpColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' TipoSeguridadEntrada and TipoSeguridadSalida, the last two columns, are Decimals. The
        ''' positional Add overload always fills both with numbers, while a row from
        ''' NewComuConfigRow leaves them DBNull until assigned.
        ''' </summary>
        Public Property TipoSeguridadEntrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.TipoSeguridadEntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoSeguridadEntrada' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning a Decimal stores it as is: a value of 2 reads back as 2D, and
                ' IsTipoSeguridadEntradaNull becomes False.
                Me(Me.tableComuConfig.TipoSeguridadEntradaColumn) = value
            End Set
        End Property

        Public Property TipoSeguridadSalida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig.TipoSeguridadSalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoSeguridadSalida' in table 'ComuConfig' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig.TipoSeguridadSalidaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull reads the row's default version, so during BeginEdit it reports the proposed
        ''' value rather than the stored one.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.CodigoColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull through the same indexer as the setter, so the change events fire. Since
        ''' no rule forbids nulls on Codigo, the assignment is accepted.
        ''' </summary>
        Public Sub SetCodigoNull()
            Me(Me.tableComuConfig.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True for a row from NewComuConfigRow until Tipo is assigned. Rows from the
        ''' positional Add overload always give False.
        ''' </summary>
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableComuConfig.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' For the String columns, this test is the only way to detect DBNull, because the getter
        ''' throws rather than returning Nothing.
        ''' </summary>
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableComuConfig.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.UsuarioColumn)
        End Function

        Public Sub SetUsuarioNull()
            Me(Me.tableComuConfig.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Test this before reading Password, whose getter throws on DBNull.
        ''' </summary>
        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.PasswordColumn)
        End Function

        Public Sub SetPasswordNull()
            Me(Me.tableComuConfig.PasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsServidorPop3Null() As Boolean
            Return Me.IsNull(Me.tableComuConfig.ServidorPop3Column)
        End Function

        Public Sub SetServidorPop3Null()
            Me(Me.tableComuConfig.ServidorPop3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPuertoPop3Null() As Boolean
            Return Me.IsNull(Me.tableComuConfig.PuertoPop3Column)
        End Function

        Public Sub SetPuertoPop3Null()
            Me(Me.tableComuConfig.PuertoPop3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsServidorSmtpNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.ServidorSmtpColumn)
        End Function

        Public Sub SetServidorSmtpNull()
            Me(Me.tableComuConfig.ServidorSmtpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPuertoSmtpNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.PuertoSmtpColumn)
        End Function

        ''' <summary>
        ''' After SetPuertoSmtpNull, PuertoSmtp throws StrongTypingException until a number is
        ''' assigned again.
        ''' </summary>
        Public Sub SetPuertoSmtpNull()
            Me(Me.tableComuConfig.PuertoSmtpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmailNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.EmailColumn)
        End Function

        Public Sub SetEmailNull()
            Me(Me.tableComuConfig.EmailColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioAutNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.UsuarioAutColumn)
        End Function

        Public Sub SetUsuarioAutNull()
            Me(Me.tableComuConfig.UsuarioAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordAutNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.PasswordAutColumn)
        End Function

        Public Sub SetPasswordAutNull()
            Me(Me.tableComuConfig.PasswordAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsServidorFtpNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.ServidorFtpColumn)
        End Function

        Public Sub SetServidorFtpNull()
            Me(Me.tableComuConfig.ServidorFtpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDirectorioFtpNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.DirectorioFtpColumn)
        End Function

        Public Sub SetDirectorioFtpNull()
            Me(Me.tableComuConfig.DirectorioFtpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSmtpAutNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.SmtpAutColumn)
        End Function

        ''' <summary>
        ''' SetSmtpAutNull makes IsSmtpAutNull True, a state the positional Add overload cannot
        ''' produce.
        ''' </summary>
        Public Sub SetSmtpAutNull()
            Me(Me.tableComuConfig.SmtpAutColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDirectorioLocalNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.DirectorioLocalColumn)
        End Function

        Public Sub SetDirectorioLocalNull()
            Me(Me.tableComuConfig.DirectorioLocalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmailRemotoNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.EmailRemotoColumn)
        End Function

        Public Sub SetEmailRemotoNull()
            Me(Me.tableComuConfig.EmailRemotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDirectorioFtpRemotoNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.DirectorioFtpRemotoColumn)
        End Function

        Public Sub SetDirectorioFtpRemotoNull()
            Me(Me.tableComuConfig.DirectorioFtpRemotoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioFtpNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.UsuarioFtpColumn)
        End Function

        Public Sub SetUsuarioFtpNull()
            Me(Me.tableComuConfig.UsuarioFtpColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordFtpNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.PasswordFtpColumn)
        End Function

        Public Sub SetPasswordFtpNull()
            Me(Me.tableComuConfig.PasswordFtpColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Rows from the positional Add overload give False here and in IsTipoSeguridadSalidaNull,
        ''' since both arguments are Decimals.
        ''' </summary>
        Public Function IsTipoSeguridadEntradaNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.TipoSeguridadEntradaColumn)
        End Function

        Public Sub SetTipoSeguridadEntradaNull()
            Me(Me.tableComuConfig.TipoSeguridadEntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoSeguridadSalidaNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig.TipoSeguridadSalidaColumn)
        End Function

        ''' <summary>
        ''' Each Set...Null call raises the same RowChanging/RowChanged events as an ordinary
        ''' assignment.
        ''' </summary>
        Public Sub SetTipoSeguridadSalidaNull()
            Me(Me.tableComuConfig.TipoSeguridadSalidaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Immutable carrier for the ComuConfig events: the row and action are fixed in the constructor
    ''' and can only be read afterwards.
    ''' </summary>
    Public Class ComuConfigRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ComuConfigRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As ComuConfigRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ComuConfigRow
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

    Partial Public Class ComuConfig_LineasLCDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComuConfig_LineasLCRow)
        ''' <summary>
        ''' Twelve column fields, set by InitClass when the table is built and by InitVars after a
        ''' clone.
        ''' </summary>
        Private columnCodigo As Global.System.Data.DataColumn
        Private columnNlinea As Global.System.Data.DataColumn
        Private columnCodigo_Terminal As Global.System.Data.DataColumn
        Private columnDescripcion As Global.System.Data.DataColumn
        Private columnIpDatos As Global.System.Data.DataColumn
        Private columnPuertoDatos As Global.System.Data.DataColumn
        Private columnIpWcf As Global.System.Data.DataColumn
        Private columnPuertoWcf As Global.System.Data.DataColumn
        Private columnInstanciaSQL As Global.System.Data.DataColumn
        Private columnUsuario As Global.System.Data.DataColumn
        Private columnPassword As Global.System.Data.DataColumn
        Private columnDesc_Conexion As Global.System.Data.DataColumn

        ''' <summary>
        ''' TableName is set first so the table joins the set under the name that
        ''' DsComuConfig.InitVars looks up.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "ComuConfig_LineasLC"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Same rules as the ComuConfig table: no columns are created, and CaseSensitive, Locale
        ''' and Namespace are copied only where they differ from the owning set's.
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

        ''' <summary>
        ''' As with ComuConfig, these return the DataColumn objects the row properties use, or
        ''' Nothing before InitVars on a table built through New(table).
        ''' </summary>
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property NlineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNlinea
            End Get
        End Property

        Public ReadOnly Property Codigo_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Terminal
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property IpDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIpDatos
            End Get
        End Property

        Public ReadOnly Property PuertoDatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoDatos
            End Get
        End Property

        Public ReadOnly Property IpWcfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIpWcf
            End Get
        End Property

        Public ReadOnly Property PuertoWcfColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoWcf
            End Get
        End Property

        Public ReadOnly Property InstanciaSQLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanciaSQL
            End Get
        End Property

        Public ReadOnly Property UsuarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuario
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        Public ReadOnly Property Desc_ConexionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc_Conexion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' An index outside 0 to Count - 1 makes Rows throw; the cast relies on NewRowFromBuilder
        ''' below.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As ComuConfig_LineasLCRow
            Get
                Return CType(Me.Rows(index),ComuConfig_LineasLCRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from the On* overrides after the base events, with the row already cast to
        ''' ComuConfig_LineasLCRow.
        ''' </summary>
        Public Event ComuConfig_LineasLCRowChanging As ComuConfig_LineasLCRowChangeEventHandler

        Public Event ComuConfig_LineasLCRowChanged As ComuConfig_LineasLCRowChangeEventHandler

        Public Event ComuConfig_LineasLCRowDeleting As ComuConfig_LineasLCRowChangeEventHandler

        Public Event ComuConfig_LineasLCRowDeleted As ComuConfig_LineasLCRowChangeEventHandler

        ''' <summary>
        ''' Expects a detached row from NewComuConfig_LineasLCRow.
        ''' </summary>
        Public Overloads Sub AddComuConfig_LineasLCRow(ByVal row As ComuConfig_LineasLCRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Values enter ItemArray by position, in InitClass order: Codigo, Nlinea, Codigo_Terminal,
        ''' Descripcion, IpDatos, PuertoDatos, IpWcf, PuertoWcf, InstanciaSQL, Usuario, Password,
        ''' Desc_Conexion. The five Decimal arguments always give numbers, and a Nothing String
        ''' stays DBNull.
        ''' </summary>
        Public Overloads Function AddComuConfig_LineasLCRow( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nlinea As Decimal,  _
                    ByVal Codigo_Terminal As Decimal,  _
                    ByVal Descripcion As String,  _
                    ByVal IpDatos As String,  _
                    ByVal PuertoDatos As Decimal,  _
                    ByVal IpWcf As String,  _
                    ByVal PuertoWcf As Decimal,  _
                    ByVal InstanciaSQL As String,  _
                    ByVal Usuario As String,  _
                    ByVal Password As String,  _
                    ByVal Desc_Conexion As String) As ComuConfig_LineasLCRow
            Dim rowComuConfig_LineasLCRow As ComuConfig_LineasLCRow = CType(Me.NewRow,ComuConfig_LineasLCRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nlinea, Codigo_Terminal, Descripcion, IpDatos, PuertoDatos, IpWcf, PuertoWcf, InstanciaSQL, Usuario, Password, Desc_Conexion}
            rowComuConfig_LineasLCRow.ItemArray = columnValuesArray
            ' No key or unique constraint exists, so rows repeating a Codigo and Nlinea pair are
            ' all accepted; for example, two rows with Codigo 1 and Nlinea 1 both land in the
            ' table.
            Me.Rows.Add(rowComuConfig_LineasLCRow)
            Return rowComuConfig_LineasLCRow
        End Function

        ''' <summary>
        ''' The base clone builds the table through CreateInstance with copied columns, so the
        ''' twelve column fields are rebound by name.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComuConfig_LineasLCDataTable = CType(MyBase.Clone,ComuConfig_LineasLCDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Gives base copy and clone operations the typed table that the CType in Clone expects.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComuConfig_LineasLCDataTable()
        End Function

        ''' <summary>
        ''' A name missing from Columns leaves that field Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNlinea = MyBase.Columns("Nlinea")
            Me.columnCodigo_Terminal = MyBase.Columns("Codigo_Terminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnIpDatos = MyBase.Columns("IpDatos")
            Me.columnPuertoDatos = MyBase.Columns("PuertoDatos")
            Me.columnIpWcf = MyBase.Columns("IpWcf")
            Me.columnPuertoWcf = MyBase.Columns("PuertoWcf")
            Me.columnInstanciaSQL = MyBase.Columns("InstanciaSQL")
            Me.columnUsuario = MyBase.Columns("Usuario")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnDesc_Conexion = MyBase.Columns("Desc_Conexion")
        End Sub

        ''' <summary>
        ''' Column order here is the positional order of the typed Add overload. None of the columns
        ''' sets AllowDBNull False, so each one accepts DBNull.
        ''' </summary>
        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNlinea = New Global.System.Data.DataColumn("Nlinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNlinea)
            Me.columnCodigo_Terminal = New Global.System.Data.DataColumn("Codigo_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Terminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnIpDatos = New Global.System.Data.DataColumn("IpDatos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIpDatos)
            Me.columnPuertoDatos = New Global.System.Data.DataColumn("PuertoDatos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoDatos)
            Me.columnIpWcf = New Global.System.Data.DataColumn("IpWcf", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIpWcf)
            Me.columnPuertoWcf = New Global.System.Data.DataColumn("PuertoWcf", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuertoWcf)
            Me.columnInstanciaSQL = New Global.System.Data.DataColumn("InstanciaSQL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstanciaSQL)
            Me.columnUsuario = New Global.System.Data.DataColumn("Usuario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsuario)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnDesc_Conexion = New Global.System.Data.DataColumn("Desc_Conexion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesc_Conexion)
        End Sub

        ''' <summary>
        ''' Returns a detached row with every column DBNull, to be filled and then added with
        ''' AddComuConfig_LineasLCRow(row).
        ''' </summary>
        Public Function NewComuConfig_LineasLCRow() As ComuConfig_LineasLCRow
            Return CType(Me.NewRow,ComuConfig_LineasLCRow)
        End Function

        ''' <summary>
        ''' Makes every row created by NewRow or by loading a ComuConfig_LineasLCRow.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComuConfig_LineasLCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComuConfig_LineasLCRow)
        End Function

        ''' <summary>
        ''' Base handlers run first, then the typed event fires with the same row and action.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ComuConfig_LineasLCRowChanged(Me, New ComuConfig_LineasLCRowChangeEvent(CType(e.Row,ComuConfig_LineasLCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ComuConfig_LineasLCRowChanging(Me, New ComuConfig_LineasLCRowChangeEvent(CType(e.Row,ComuConfig_LineasLCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Deleted fires after the row is marked Deleted; read values in
        ''' ComuConfig_LineasLCRowDeleting instead.
        ''' </summary>
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ComuConfig_LineasLCRowDeleted(Me, New ComuConfig_LineasLCRowChangeEvent(CType(e.Row,ComuConfig_LineasLCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ComuConfig_LineasLCRowDeleting(Me, New ComuConfig_LineasLCRowChangeEvent(CType(e.Row,ComuConfig_LineasLCRow), e.Action))
        End Sub

        ''' <summary>
        ''' Detaches the row rather than marking it Deleted.
        ''' </summary>
        Public Sub RemoveComuConfig_LineasLCRow(ByVal row As ComuConfig_LineasLCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ComuConfig_LineasLCRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Cached typed table from the constructor; every property below takes its column from it.
        ''' </summary>
        Private tableComuConfig_LineasLC As ComuConfig_LineasLCDataTable

        ''' <summary>
        ''' Built only through NewRowFromBuilder, so the cast to ComuConfig_LineasLCDataTable holds.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComuConfig_LineasLC = CType(Me.Table,ComuConfig_LineasLCDataTable)
        End Sub

        ''' <summary>
        ''' Codigo and Nlinea are the first two columns, both Decimal and both nullable. The getter
        ''' turns a DBNull cast failure into a StrongTypingException.
        ''' </summary>
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                ' With no unique rule, any value, repeated or not, is accepted, and the change
                ' events fire as for any assignment.
                Me(Me.tableComuConfig_LineasLC.CodigoColumn) = value
            End Set
        End Property

        Public Property Nlinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.NlineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nlinea' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.NlineaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Codigo_Terminal, the third column, is a Decimal. Example: assigning 12 reads back as
        ''' 12D, and after SetCodigo_TerminalNull the getter throws.
        ''' </summary>
        Public Property Codigo_Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.Codigo_TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Terminal' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.Codigo_TerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.DescripcionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IpDatos is a String held as entered; the row does no parsing or validation of its text.
        ''' </summary>
        Public Property IpDatos() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.IpDatosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IpDatos' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.IpDatosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' PuertoDatos, the sixth column, is a Decimal, so a value such as 8000.5 is stored without
        ''' rounding; nothing here restricts its range.
        ''' </summary>
        Public Property PuertoDatos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.PuertoDatosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoDatos' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.PuertoDatosColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IpWcf and PuertoWcf, the seventh and eighth columns, mirror IpDatos and PuertoDatos: a
        ''' String and a Decimal, each with its own null test.
        ''' </summary>
        Public Property IpWcf() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.IpWcfColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IpWcf' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.IpWcfColumn) = value
            End Set
        End Property

        Public Property PuertoWcf() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.PuertoWcfColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoWcf' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.PuertoWcfColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' InstanciaSQL, Usuario and Password are the ninth to eleventh columns, all Strings with
        ''' the same cast-and-rethrow getter.
        ''' </summary>
        Public Property InstanciaSQL() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.InstanciaSQLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanciaSQL' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.InstanciaSQLColumn) = value
            End Set
        End Property

        Public Property Usuario() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.UsuarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Usuario' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.UsuarioColumn) = value
            End Set
        End Property

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.PasswordColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Desc_Conexion, the last column, is a String; reading it when it is DBNull throws
        ''' StrongTypingException.
        ''' </summary>
        Public Property Desc_Conexion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComuConfig_LineasLC.Desc_ConexionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc_Conexion' in table 'ComuConfig_LineasLC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComuConfig_LineasLC.Desc_ConexionColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' IsNull reads the row's default version, so during an edit it sees the proposed value.
        ''' </summary>
        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableComuConfig_LineasLC.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Returns True for a new row until Nlinea is set; the positional Add overload always sets
        ''' it.
        ''' </summary>
        Public Function IsNlineaNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.NlineaColumn)
        End Function

        ''' <summary>
        ''' After SetNlineaNull the row keeps its Codigo; only Nlinea becomes DBNull, and no
        ''' constraint rejects it.
        ''' </summary>
        Public Sub SetNlineaNull()
            Me(Me.tableComuConfig_LineasLC.NlineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_TerminalNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.Codigo_TerminalColumn)
        End Function

        Public Sub SetCodigo_TerminalNull()
            Me(Me.tableComuConfig_LineasLC.Codigo_TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableComuConfig_LineasLC.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIpDatosNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.IpDatosColumn)
        End Function

        Public Sub SetIpDatosNull()
            Me(Me.tableComuConfig_LineasLC.IpDatosColumn) = Global.System.Convert.DBNull
        End Sub

        ''' <summary>
        ''' Rows from the positional Add overload give False here, since PuertoDatos is passed as a
        ''' Decimal.
        ''' </summary>
        Public Function IsPuertoDatosNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.PuertoDatosColumn)
        End Function

        Public Sub SetPuertoDatosNull()
            Me(Me.tableComuConfig_LineasLC.PuertoDatosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIpWcfNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.IpWcfColumn)
        End Function

        Public Sub SetIpWcfNull()
            Me(Me.tableComuConfig_LineasLC.IpWcfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPuertoWcfNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.PuertoWcfColumn)
        End Function

        Public Sub SetPuertoWcfNull()
            Me(Me.tableComuConfig_LineasLC.PuertoWcfColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInstanciaSQLNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.InstanciaSQLColumn)
        End Function

        Public Sub SetInstanciaSQLNull()
            Me(Me.tableComuConfig_LineasLC.InstanciaSQLColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUsuarioNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.UsuarioColumn)
        End Function

        Public Sub SetUsuarioNull()
            Me(Me.tableComuConfig_LineasLC.UsuarioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.PasswordColumn)
        End Function

        Public Sub SetPasswordNull()
            Me(Me.tableComuConfig_LineasLC.PasswordColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc_ConexionNull() As Boolean
            Return Me.IsNull(Me.tableComuConfig_LineasLC.Desc_ConexionColumn)
        End Function

        ''' <summary>
        ''' Each Set...Null assignment raises the same change events as an ordinary set.
        ''' </summary>
        Public Sub SetDesc_ConexionNull()
            Me(Me.tableComuConfig_LineasLC.Desc_ConexionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Immutable carrier for the ComuConfig_LineasLC events, with the row and action fixed at
    ''' construction.
    ''' </summary>
    Public Class ComuConfig_LineasLCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ComuConfig_LineasLCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As ComuConfig_LineasLCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As ComuConfig_LineasLCRow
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
