Option Strict Off
Option Explicit On

'Members of the typed DataSet DsEnviosPendientesPDF that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsEnviosPendientesPDF
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Cached reference to the set's only table. The constructor fills it, and InitVars re-reads it
    ''' from Tables by the name "EnviosPendientesPDF", so a table under any other name leaves this
    ''' field Nothing.
    ''' </summary>
    Private tableEnviosPendientesPDF As EnviosPendientesPDFDataTable

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit so the table and its columns are added as
    ''' one initialization step; a new instance already holds an empty EnviosPendientesPDF table
    ''' ready to be filled.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EnviosPendientesPDF() As EnviosPendientesPDFDataTable
        Get
            ' Returns the cached field rather than looking the table up, so it reflects whatever
            ' InitClass or the last InitVars stored.
            Return Me.tableEnviosPendientesPDF
        End Get
    End Property

    ''' <summary>
    ''' The base Clone copies the schema, then InitVars re-points the copy's cached table and column
    ''' fields at the tables the copy actually holds, found by name. The serialization mode is
    ''' copied explicitly so the copy carries the same setting.
    ''' </summary>
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsEnviosPendientesPDF = CType(MyBase.Clone,DsEnviosPendientesPDF)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Shorthand that refreshes both the table field and that table's cached column fields.
    ''' </summary>
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    ''' <summary>
    ''' Looks the table up by name. When initTable is False only the table field is refreshed and
    ''' the table's column fields are left as they were. If no table of that name exists the cast
    ''' yields Nothing and the column refresh is skipped, so no exception is raised here.
    ''' </summary>
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableEnviosPendientesPDF = CType(MyBase.Tables("EnviosPendientesPDF"),EnviosPendientesPDFDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEnviosPendientesPDF) Is Nothing) Then
                Me.tableEnviosPendientesPDF.InitVars
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the set-level names and the enforcement flag, then creates and adds the single table.
    ''' The table's own InitClass adds no constraints, so with EnforceConstraints True there is
    ''' still nothing to check: every column accepts DBNull and duplicate values.
    ''' </summary>
    Private Sub InitClass()
        Me.DataSetName = "DsEnviosPendientesPDF"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsEnviosPendientesPDF.xsd"
        Me.EnforceConstraints = true
        ' IncludeSchema makes serialization of the set carry the full schema along with the data.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableEnviosPendientesPDF = New EnviosPendientesPDFDataTable()
        MyBase.Tables.Add(Me.tableEnviosPendientesPDF)
    End Sub

    ''' <summary>
    ''' Signature shared by the table's four row events; the argument carries the typed row and the
    ''' DataRowAction reported by the base table.
    ''' </summary>
    Public Delegate Sub EnviosPendientesPDFRowChangeEventHandler(ByVal sender As Object, ByVal e As EnviosPendientesPDFRowChangeEvent)

    Partial Public Class EnviosPendientesPDFDataTable
        Inherits Global.System.Data.TypedTableBase(Of EnviosPendientesPDFRow)
        ''' <summary>
        ''' Column fields cached by InitClass and rebound by name in InitVars; the row properties
        ''' index values through them, so each must be non-Nothing while rows are read or written.
        ''' </summary>
        Private columnIdEnvio As Global.System.Data.DataColumn
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnEmail_Cliente As Global.System.Data.DataColumn
        Private columnAsunto As Global.System.Data.DataColumn
        Private columnRutaFichero As Global.System.Data.DataColumn

        ''' <summary>
        ''' The table is named before InitClass runs, so its columns are added to a table already
        ''' called EnviosPendientesPDF, the name the set's InitVars uses to find it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.TableName = "EnviosPendientesPDF"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        ''' <summary>
        ''' Copies table-level settings from an untyped table. CaseSensitive, Locale and Namespace
        ''' are taken only where they differ from the owning DataSet, so values inherited from the
        ''' set are not fixed on this table. The source table must belong to a DataSet, since that
        ''' set's settings are read, and no columns are created here.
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
        ''' Column accessors return the cached fields so the row properties can index values without
        ''' a lookup by name.
        ''' </summary>
        Public ReadOnly Property IdEnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdEnvio
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Email_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Cliente
            End Get
        End Property

        Public ReadOnly Property AsuntoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsunto
            End Get
        End Property

        Public ReadOnly Property RutaFicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRutaFichero
            End Get
        End Property

        ''' <summary>
        ''' Rows.Count includes rows marked Deleted that are still in the collection until
        ''' AcceptChanges removes them; the attribute hides this property from property browsers.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' Casts the row at a zero-based position; an index outside 0 to Count-1 throws from the
        ''' Rows collection.
        ''' </summary>
        Public Default ReadOnly Property Item(ByVal index As Integer) As EnviosPendientesPDFRow
            Get
                Return CType(Me.Rows(index),EnviosPendientesPDFRow)
            End Get
        End Property

        ''' <summary>
        ''' Raised from OnRowChanging after the base handling, while a change is being applied; the
        ''' typed argument wraps the same row and action as the base event.
        ''' </summary>
        Public Event EnviosPendientesPDFRowChanging As EnviosPendientesPDFRowChangeEventHandler

        Public Event EnviosPendientesPDFRowChanged As EnviosPendientesPDFRowChangeEventHandler

        Public Event EnviosPendientesPDFRowDeleting As EnviosPendientesPDFRowChangeEventHandler

        Public Event EnviosPendientesPDFRowDeleted As EnviosPendientesPDFRowChangeEventHandler

        ''' <summary>
        ''' Adds a row made by NewEnviosPendientesPDFRow; Rows.Add rejects a row that belongs to
        ''' another table or is already in one.
        ''' </summary>
        Public Overloads Sub AddEnviosPendientesPDFRow(ByVal row As EnviosPendientesPDFRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' Creates, fills and adds a row in one call. ItemArray assigns by position, so this array
        ''' must follow the column order built in InitClass: for example, the second value goes to
        ''' Terminal and the third to Fecha. Reordering either list moves values into other columns
        ''' or fails on type conversion.
        ''' </summary>
        Public Overloads Function AddEnviosPendientesPDFRow( _
                    ByVal IdEnvio As String,  _
                    ByVal Terminal As Decimal,  _
                    ByVal Fecha As Date,  _
                    ByVal Email_Cliente As String,  _
                    ByVal Asunto As String,  _
                    ByVal RutaFichero As String) As EnviosPendientesPDFRow
            Dim rowEnviosPendientesPDFRow As EnviosPendientesPDFRow = CType(Me.NewRow,EnviosPendientesPDFRow)
            Dim columnValuesArray() As Object = New Object() {IdEnvio, Terminal, Fecha, Email_Cliente, Asunto, RutaFichero}
            rowEnviosPendientesPDFRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEnviosPendientesPDFRow)
            Return rowEnviosPendientesPDFRow
        End Function

        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance and copies its structure; InitVars
        ''' then rebinds the copy's column fields by name so its accessors point at its own columns.
        ''' </summary>
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EnviosPendientesPDFDataTable = CType(MyBase.Clone,EnviosPendientesPDFDataTable)
            cln.InitVars
            Return cln
        End Function

        ''' <summary>
        ''' Lets the base class create copies of this typed table instead of a plain DataTable,
        ''' which keeps the cast in Clone valid.
        ''' </summary>
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EnviosPendientesPDFDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each cached column by name; a name that is not present leaves its field Nothing,
        ''' after which the matching row property fails.
        ''' </summary>
        Friend Sub InitVars()
            Me.columnIdEnvio = MyBase.Columns("IdEnvio")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnEmail_Cliente = MyBase.Columns("Email_Cliente")
            Me.columnAsunto = MyBase.Columns("Asunto")
            Me.columnRutaFichero = MyBase.Columns("RutaFichero")
        End Sub

        ''' <summary>
        ''' Creation order fixes the position each value takes in ItemArray. IdEnvio, Email_Cliente,
        ''' Asunto and RutaFichero are String, Terminal is Decimal and Fecha is Date. No column is
        ''' made non-null or unique and no key is declared, so Rows.Find cannot be used on this
        ''' table.
        ''' </summary>
        Private Sub InitClass()
            Me.columnIdEnvio = New Global.System.Data.DataColumn("IdEnvio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdEnvio)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnEmail_Cliente = New Global.System.Data.DataColumn("Email_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail_Cliente)
            Me.columnAsunto = New Global.System.Data.DataColumn("Asunto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsunto)
            Me.columnRutaFichero = New Global.System.Data.DataColumn("RutaFichero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRutaFichero)
        End Sub

        ''' <summary>
        ''' Returns a detached row with this table's schema; it joins the table only after being
        ''' filled and passed to AddEnviosPendientesPDFRow.
        ''' </summary>
        Public Function NewEnviosPendientesPDFRow() As EnviosPendientesPDFRow
            Return CType(Me.NewRow,EnviosPendientesPDFRow)
        End Function

        ''' <summary>
        ''' Base NewRow calls this, so the rows the table creates are typed EnviosPendientesPDFRow
        ''' instances; the casts in Item and NewEnviosPendientesPDFRow depend on it.
        ''' </summary>
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EnviosPendientesPDFRow(builder)
        End Function

        ''' <summary>
        ''' Tells the base table which row class it holds, matching what NewRowFromBuilder creates.
        ''' </summary>
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EnviosPendientesPDFRow)
        End Function

        ''' <summary>
        ''' Base handling runs first, then the typed event is raised with the row cast to its typed
        ''' class; the three overrides below keep the same order.
        ''' </summary>
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent EnviosPendientesPDFRowChanged(Me, New EnviosPendientesPDFRowChangeEvent(CType(e.Row,EnviosPendientesPDFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent EnviosPendientesPDFRowChanging(Me, New EnviosPendientesPDFRowChangeEvent(CType(e.Row,EnviosPendientesPDFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent EnviosPendientesPDFRowDeleted(Me, New EnviosPendientesPDFRowChangeEvent(CType(e.Row,EnviosPendientesPDFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent EnviosPendientesPDFRowDeleting(Me, New EnviosPendientesPDFRowChangeEvent(CType(e.Row,EnviosPendientesPDFRow), e.Action))
        End Sub

        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted, so no
        ''' pending change remains for it.
        ''' </summary>
        Public Sub RemoveEnviosPendientesPDFRow(ByVal row As EnviosPendientesPDFRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class EnviosPendientesPDFRow
        Inherits Global.System.Data.DataRow
        ''' <summary>
        ''' Typed table captured when the row is built, so each property reaches its column through
        ''' a typed field instead of casting Table on every access.
        ''' </summary>
        Private tableEnviosPendientesPDF As EnviosPendientesPDFDataTable

        ''' <summary>
        ''' Rows are built by the table's NewRowFromBuilder, so Table is already an
        ''' EnviosPendientesPDFDataTable when this cast runs.
        ''' </summary>
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEnviosPendientesPDF = CType(Me.Table,EnviosPendientesPDFDataTable)
        End Sub

        ''' <summary>
        ''' Reading DBNull makes the cast throw InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column; call IsIdEnvioNull first when the value may be
        ''' missing. The setter stores the value directly.
        ''' </summary>
        Public Property IdEnvio() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnviosPendientesPDF.IdEnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdEnvio' in table 'EnviosPendientesPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnviosPendientesPDF.IdEnvioColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Terminal is a Decimal value type, so a missing terminal has no in-band value: the getter
        ''' throws as for IdEnvio, and IsTerminalNull is the way to test for it.
        ''' </summary>
        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEnviosPendientesPDF.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'EnviosPendientesPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnviosPendientesPDF.TerminalColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A missing date raises StrongTypingException rather than returning a default Date, so
        ''' check IsFechaNull before reading.
        ''' </summary>
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEnviosPendientesPDF.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'EnviosPendientesPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnviosPendientesPDF.FechaColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' An empty string stored here reads back normally; only DBNull makes the getter throw.
        ''' </summary>
        Public Property Email_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnviosPendientesPDF.Email_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_Cliente' in table 'EnviosPendientesPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnviosPendientesPDF.Email_ClienteColumn) = value
            End Set
        End Property

        Public Property Asunto() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnviosPendientesPDF.AsuntoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Asunto' in table 'EnviosPendientesPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnviosPendientesPDF.AsuntoColumn) = value
            End Set
        End Property

        Public Property RutaFichero() As String
            Get
                Try 
                    Return CType(Me(Me.tableEnviosPendientesPDF.RutaFicheroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RutaFichero' in table 'EnviosPendientesPDF' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEnviosPendientesPDF.RutaFicheroColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' True when the column holds DBNull, which is the state of each column in a row from
        ''' NewEnviosPendientesPDFRow until it is set, because no column has a default value.
        ''' </summary>
        Public Function IsIdEnvioNull() As Boolean
            Return Me.IsNull(Me.tableEnviosPendientesPDF.IdEnvioColumn)
        End Function

        ''' <summary>
        ''' Stores DBNull so the row can be kept without an IdEnvio; afterwards the IdEnvio getter
        ''' throws until a value is assigned again.
        ''' </summary>
        Public Sub SetIdEnvioNull()
            Me(Me.tableEnviosPendientesPDF.IdEnvioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableEnviosPendientesPDF.TerminalColumn)
        End Function

        ''' <summary>
        ''' After this call the Terminal getter throws; IsTerminalNull reports the same state
        ''' without an exception.
        ''' </summary>
        Public Sub SetTerminalNull()
            Me(Me.tableEnviosPendientesPDF.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableEnviosPendientesPDF.FechaColumn)
        End Function

        ''' <summary>
        ''' After this call the Fecha getter throws until a new date is assigned.
        ''' </summary>
        Public Sub SetFechaNull()
            Me(Me.tableEnviosPendientesPDF.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmail_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableEnviosPendientesPDF.Email_ClienteColumn)
        End Function

        Public Sub SetEmail_ClienteNull()
            Me(Me.tableEnviosPendientesPDF.Email_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAsuntoNull() As Boolean
            Return Me.IsNull(Me.tableEnviosPendientesPDF.AsuntoColumn)
        End Function

        Public Sub SetAsuntoNull()
            Me(Me.tableEnviosPendientesPDF.AsuntoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRutaFicheroNull() As Boolean
            Return Me.IsNull(Me.tableEnviosPendientesPDF.RutaFicheroColumn)
        End Function

        Public Sub SetRutaFicheroNull()
            Me(Me.tableEnviosPendientesPDF.RutaFicheroColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    ''' <summary>
    ''' Argument of the four typed row events, pairing the row with the action the base table
    ''' reported.
    ''' </summary>
    Public Class EnviosPendientesPDFRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EnviosPendientesPDFRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Row and action are fixed here and exposed only through read-only properties.
        ''' </summary>
        Public Sub New(ByVal row As EnviosPendientesPDFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As EnviosPendientesPDFRow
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
