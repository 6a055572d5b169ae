Option Strict Off
Option Explicit On

' The message server's DataSet (its generated file is not among the files), in the designer's
' own shape, from its callers and grids: the connected users (id given on connection, name)
' and the messages (date and time, sender, text, recipients).

Partial Public Class DsServidorMensajes
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Only InitClass assigns these fields, during construction. The read-only properties hand them
    ''' out as they are, so callers get the same table objects that sit in Tables.
    ''' </summary>
    Private tableUsuarios_Conectados As Usuarios_ConectadosDataTable
    Private tableMensaje As MensajeDataTable

    ''' <summary>
    ''' InitClass runs between BeginInit and EndInit, so the DataSet treats the table setup as
    ''' initialization and completes it in EndInit. After the constructor both tables exist with
    ''' their columns and keys, and neither holds any rows.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public ReadOnly Property Usuarios_Conectados() As Usuarios_ConectadosDataTable
        Get
            Return Me.tableUsuarios_Conectados
        End Get
    End Property

    Public ReadOnly Property Mensaje() As MensajeDataTable
        Get
            Return Me.tableMensaje
        End Get
    End Property

    ''' <summary>
    ''' The tables are added in a fixed order, so by position Tables(0) is the users table and
    ''' Tables(1) the messages table. No relation or constraint links the two, so a message's
    ''' Remitente or Destinatario is never checked against the connected users.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsServidorMensajes"
        Me.tableUsuarios_Conectados = New Usuarios_ConectadosDataTable()
        MyBase.Tables.Add(Me.tableUsuarios_Conectados)
        Me.tableMensaje = New MensajeDataTable()
        MyBase.Tables.Add(Me.tableMensaje)
    End Sub

    Partial Public Class Usuarios_ConectadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Usuarios_ConectadosRow)

        Private columnid As Global.System.Data.DataColumn
        Private columnNombre As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table name is set before InitClass, so the table is already named when its columns
        ''' and primary-key constraint are added. BeginInit and EndInit wrap the column setup the
        ''' same way they do in the data set.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "Usuarios_Conectados"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        ''' <summary>
        ''' Mirrors Rows.Count, which also counts rows marked Deleted until changes are accepted.
        ''' </summary>
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at that position to the typed row; the cast holds because
        ''' NewRowFromBuilder creates this table's rows. An index outside 0 to Count - 1 throws from
        ''' the Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As Usuarios_ConectadosRow
            Get
                Return CType(Me.Rows(index), Usuarios_ConectadosRow)
            End Get
        End Property

        ''' <summary>
        ''' The four typed events are raised by the On... overrides at the end of the class. Each
        ''' one follows the matching plain DataTable event and carries the row already cast.
        ''' </summary>
        Public Event Usuarios_ConectadosRowChanging As Usuarios_ConectadosRowChangeEventHandler

        Public Event Usuarios_ConectadosRowChanged As Usuarios_ConectadosRowChangeEventHandler

        Public Event Usuarios_ConectadosRowDeleting As Usuarios_ConectadosRowChangeEventHandler

        Public Event Usuarios_ConectadosRowDeleted As Usuarios_ConectadosRowChangeEventHandler

        ''' <summary>
        ''' Rows.Find searches through the primary key that InitClass puts on id, returning the
        ''' matching row or Nothing. Example: after two AddUsuarios_ConectadosRow calls on a freshly
        ''' built table, FindByid(2) returns the second row and FindByid(3) returns Nothing.
        ''' </summary>
        Public Function FindByid(ByVal id As Integer) As Usuarios_ConectadosRow
            Return CType(Me.Rows.Find(New Object() {id}), Usuarios_ConectadosRow)
        End Function

        ''' <summary>
        ''' Nothing in the id slot of ItemArray lets the auto-increment counter supply id (1, then
        ''' 2, 3 and so on) instead of the caller. A Nombre of Nothing is stored as the column
        ''' default, DBNull, after which the Nombre getter throws.
        ''' </summary>
        Public Overloads Function AddUsuarios_ConectadosRow(ByVal Nombre As String) As Usuarios_ConectadosRow
            Dim rowUsuarios_ConectadosRow As Usuarios_ConectadosRow = CType(Me.NewRow, Usuarios_ConectadosRow)
            rowUsuarios_ConectadosRow.ItemArray = New Object() {Nothing, Nombre}
            Me.Rows.Add(rowUsuarios_ConectadosRow)
            Return rowUsuarios_ConectadosRow
        End Function

        ''' <summary>
        ''' DataTable calls this when it needs another instance of this table, for example in Clone
        ''' or Copy. The copy is therefore again a Usuarios_ConectadosDataTable with typed rows.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Usuarios_ConectadosDataTable()
        End Function

        ''' <summary>
        ''' Re-reads the column fields from Columns by name and assumes id and Nombre are present. A
        ''' name that is missing leaves its field Nothing, after which idColumn or NombreColumn
        ''' return Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub

        ''' <summary>
        ''' The UniqueConstraint with True as its last argument makes id the primary key, which
        ''' FindByid relies on. id may not be null and counts up from 1 in steps of 1. Nombre keeps
        ''' the column defaults, so it may hold DBNull and may repeat across rows.
        ''' </summary>
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = 1
            Me.columnid.AutoIncrementStep = 1
        End Sub

        ''' <summary>
        ''' Returns a detached row that is not in Rows until the caller passes it to Rows.Add. A
        ''' Nombre left unset stays DBNull.
        ''' </summary>
        Public Function NewUsuarios_ConectadosRow() As Usuarios_ConectadosRow
            Return CType(Me.NewRow, Usuarios_ConectadosRow)
        End Function

        ''' <summary>
        ''' DataTable calls this for each NewRow. That is why the CType casts in
        ''' AddUsuarios_ConectadosRow, NewUsuarios_ConectadosRow and Item succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Usuarios_ConectadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Usuarios_ConectadosRow)
        End Function

        ''' <summary>
        ''' MyBase raises the plain RowChanged event first, and the typed event follows with the
        ''' same action. If a plain handler throws, the typed event is not raised.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Usuarios_ConectadosRowChanged(Me, New Usuarios_ConectadosRowChangeEvent(CType(e.Row, Usuarios_ConectadosRow), e.Action))
        End Sub

        ''' <summary>
        ''' Same order for RowChanging: plain handlers run first, then typed ones. Both fire before
        ''' the change takes effect.
        ''' </summary>
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Usuarios_ConectadosRowChanging(Me, New Usuarios_ConectadosRowChangeEvent(CType(e.Row, Usuarios_ConectadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Usuarios_ConectadosRowDeleted(Me, New Usuarios_ConectadosRowChangeEvent(CType(e.Row, Usuarios_ConectadosRow), e.Action))
        End Sub

        ''' <summary>
        ''' The Deleting pair fires before the row is marked Deleted and the Deleted pair
        ''' afterwards. In each pair the base event again comes first.
        ''' </summary>
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Usuarios_ConectadosRowDeleting(Me, New Usuarios_ConectadosRowChangeEvent(CType(e.Row, Usuarios_ConectadosRow), e.Action))
        End Sub
    End Class

    Partial Public Class Usuarios_ConectadosRow
        Inherits Global.System.Data.DataRow

        Private tableUsuarios_Conectados As Usuarios_ConectadosDataTable

        ''' <summary>
        ''' Keeps the owning table cast to its typed class, so the accessors below reach column
        ''' objects through idColumn and NombreColumn rather than by name.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUsuarios_Conectados = CType(Me.Table, Usuarios_ConectadosDataTable)
        End Sub

        ''' <summary>
        ''' No Try block here because id cannot be null and gets a generated value. Setting it to a
        ''' value another row in the table already has breaks the primary key and throws.
        ''' </summary>
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableUsuarios_Conectados.idColumn), Integer)
            End Get
            Set
                Me(Me.tableUsuarios_Conectados.idColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull in the column fails the CType with InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column. Check IsNombreNull first when a user's name may
        ''' be unset.
        ''' </summary>
        Public Property Nombre() As String
            Get
                Try
                    Return CType(Me(Me.tableUsuarios_Conectados.NombreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Usuarios_Conectados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUsuarios_Conectados.NombreColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableUsuarios_Conectados.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableUsuarios_Conectados.NombreColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Signature shared by the four typed events of Usuarios_ConectadosDataTable; sender is the
    ''' table.
    ''' </summary>
    Public Delegate Sub Usuarios_ConectadosRowChangeEventHandler(ByVal sender As Object, ByVal e As Usuarios_ConectadosRowChangeEvent)

    ''' <summary>
    ''' Event data built by the table overrides: the already-cast row and the DataRowAction reported
    ''' by the base event, such as Add, Change or Delete. Both values are fixed at construction.
    ''' </summary>
    Public Class Usuarios_ConectadosRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As Usuarios_ConectadosRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Usuarios_ConectadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Usuarios_ConectadosRow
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

    Partial Public Class MensajeDataTable
        Inherits Global.System.Data.TypedTableBase(Of MensajeRow)

        ''' <summary>
        ''' Column fields in the order InitClass adds them, which is also the order the ItemArray in
        ''' AddMensajeRow must follow.
        ''' </summary>
        Private columnid As Global.System.Data.DataColumn
        Private columnFechaYHora As Global.System.Data.DataColumn
        Private columnRemitente As Global.System.Data.DataColumn
        Private columnMensaje As Global.System.Data.DataColumn
        Private columnDestinatario As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Mensaje"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property

        Public ReadOnly Property FechaYHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaYHora
            End Get
        End Property

        Public ReadOnly Property RemitenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemitente
            End Get
        End Property

        Public ReadOnly Property MensajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMensaje
            End Get
        End Property

        Public ReadOnly Property DestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinatario
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Same cast as in the users table: it holds because NewRowFromBuilder creates MensajeRow,
        ''' and a bad index throws from Rows.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As MensajeRow
            Get
                Return CType(Me.Rows(index), MensajeRow)
            End Get
        End Property

        Public Event MensajeRowChanging As MensajeRowChangeEventHandler

        Public Event MensajeRowChanged As MensajeRowChangeEventHandler

        Public Event MensajeRowDeleting As MensajeRowChangeEventHandler

        Public Event MensajeRowDeleted As MensajeRowChangeEventHandler

        ''' <summary>
        ''' Values go into ItemArray by position: id, FechaYHora, Remitente, Mensaje, Destinatario.
        ''' id gets Nothing so the counter supplies it; the first message added to a freshly built
        ''' table gets id 1 and the next gets 2. Destinatario is stored as one string, exactly as
        ''' given.
        ''' </summary>
        Public Overloads Function AddMensajeRow(ByVal FechaYHora As Date, ByVal Remitente As String, ByVal Mensaje As String, ByVal Destinatario As String) As MensajeRow
            Dim rowMensajeRow As MensajeRow = CType(Me.NewRow, MensajeRow)
            rowMensajeRow.ItemArray = New Object() {Nothing, FechaYHora, Remitente, Mensaje, Destinatario}
            Me.Rows.Add(rowMensajeRow)
            Return rowMensajeRow
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MensajeDataTable()
        End Function

        ''' <summary>
        ''' Same name-based rebinding as in the users table; each of the five names must exist or
        ''' its field stays Nothing.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnFechaYHora = MyBase.Columns("FechaYHora")
            Me.columnRemitente = MyBase.Columns("Remitente")
            Me.columnMensaje = MyBase.Columns("Mensaje")
            Me.columnDestinatario = MyBase.Columns("Destinatario")
        End Sub

        ''' <summary>
        ''' Same key setup as the users table: id is the primary key, cannot be null and counts from
        ''' 1 in steps of 1. The four data columns keep their defaults, so they accept DBNull and
        ''' repeated values.
        ''' </summary>
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnFechaYHora = New Global.System.Data.DataColumn("FechaYHora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaYHora)
            Me.columnRemitente = New Global.System.Data.DataColumn("Remitente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemitente)
            Me.columnMensaje = New Global.System.Data.DataColumn("Mensaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMensaje)
            Me.columnDestinatario = New Global.System.Data.DataColumn("Destinatario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinatario)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AllowDBNull = false
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = 1
            Me.columnid.AutoIncrementStep = 1
        End Sub

        ''' <summary>
        ''' Returns a detached row that stays out of Rows until Rows.Add. Its FechaYHora and text
        ''' columns stay DBNull until set.
        ''' </summary>
        Public Function NewMensajeRow() As MensajeRow
            Return CType(Me.NewRow, MensajeRow)
        End Function

        ''' <summary>
        ''' Makes NewRow produce MensajeRow, so the casts in AddMensajeRow, NewMensajeRow and Item
        ''' succeed.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MensajeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MensajeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MensajeRowChanged(Me, New MensajeRowChangeEvent(CType(e.Row, MensajeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MensajeRowChanging(Me, New MensajeRowChangeEvent(CType(e.Row, MensajeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MensajeRowDeleted(Me, New MensajeRowChangeEvent(CType(e.Row, MensajeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MensajeRowDeleting(Me, New MensajeRowChangeEvent(CType(e.Row, MensajeRow), e.Action))
        End Sub
    End Class

    Partial Public Class MensajeRow
        Inherits Global.System.Data.DataRow

        Private tableMensaje As MensajeDataTable

        ''' <summary>
        ''' Caches the typed table so the accessors use column objects instead of name lookups.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMensaje = CType(Me.Table, MensajeDataTable)
        End Sub

        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableMensaje.idColumn), Integer)
            End Get
            Set
                Me(Me.tableMensaje.idColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Date is a value type, so a DBNull here cannot be returned and the failed cast becomes
        ''' StrongTypingException. Check IsFechaYHoraNull first for rows made with NewMensajeRow
        ''' that were never given a date.
        ''' </summary>
        Public Property FechaYHora() As Date
            Get
                Try
                    Return CType(Me(Me.tableMensaje.FechaYHoraColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaYHora' in table 'Mensaje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMensaje.FechaYHoraColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The three string columns follow the same pattern: DBNull makes the getter throw
        ''' StrongTypingException. Pair each read with its Is...Null check when the value may be
        ''' missing.
        ''' </summary>
        Public Property Remitente() As String
            Get
                Try
                    Return CType(Me(Me.tableMensaje.RemitenteColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remitente' in table 'Mensaje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMensaje.RemitenteColumn) = value
            End Set
        End Property

        Public Property Mensaje() As String
            Get
                Try
                    Return CType(Me(Me.tableMensaje.MensajeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mensaje' in table 'Mensaje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMensaje.MensajeColumn) = value
            End Set
        End Property

        Public Property Destinatario() As String
            Get
                Try
                    Return CType(Me(Me.tableMensaje.DestinatarioColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destinatario' in table 'Mensaje' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMensaje.DestinatarioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null and Set...Null pair works on one column. Set...Null writes DBNull, and
        ''' the matching getter then throws until a value is set again.
        ''' </summary>
        Public Function IsFechaYHoraNull() As Boolean
            Return Me.IsNull(Me.tableMensaje.FechaYHoraColumn)
        End Function

        Public Sub SetFechaYHoraNull()
            Me(Me.tableMensaje.FechaYHoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRemitenteNull() As Boolean
            Return Me.IsNull(Me.tableMensaje.RemitenteColumn)
        End Function

        Public Sub SetRemitenteNull()
            Me(Me.tableMensaje.RemitenteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMensajeNull() As Boolean
            Return Me.IsNull(Me.tableMensaje.MensajeColumn)
        End Function

        Public Sub SetMensajeNull()
            Me(Me.tableMensaje.MensajeColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDestinatarioNull() As Boolean
            Return Me.IsNull(Me.tableMensaje.DestinatarioColumn)
        End Function

        Public Sub SetDestinatarioNull()
            Me(Me.tableMensaje.DestinatarioColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Delegate Sub MensajeRowChangeEventHandler(ByVal sender As Object, ByVal e As MensajeRowChangeEvent)

    ''' <summary>
    ''' Same shape as the users event data: the cast MensajeRow and the base event's action, both
    ''' fixed when constructed.
    ''' </summary>
    Public Class MensajeRowChangeEvent
        Inherits Global.System.EventArgs

        Private ReadOnly eventRow As MensajeRow
        Private ReadOnly eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As MensajeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As MensajeRow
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
