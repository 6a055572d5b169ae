Option Strict Off
Option Explicit On

' The typed DataSet DsConfigWordpress: a terminal's online shop server settings, as ConfigWordpressForm binds them.
Partial Public Class DsConfigWordpress
    Inherits Global.System.Data.DataSet

    Private tableConfigWordpress As ConfigWordpressDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConfigWordpress() As ConfigWordpressDataTable
        Get
            Return Me.tableConfigWordpress
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsConfigWordpress = CType(MyBase.Clone,DsConfigWordpress)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfigWordpress = CType(MyBase.Tables("ConfigWordpress"),ConfigWordpressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfigWordpress) Is Nothing) Then
                Me.tableConfigWordpress.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigWordpress"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigWordpress.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfigWordpress = New ConfigWordpressDataTable()
        MyBase.Tables.Add(Me.tableConfigWordpress)
    End Sub

    Public Delegate Sub ConfigWordpressRowChangeEventHandler(ByVal sender As Object, ByVal e As ConfigWordpressRowChangeEvent)

    Partial Public Class ConfigWordpressDataTable
        Inherits Global.System.Data.TypedTableBase(Of ConfigWordpressRow)
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnLineaServidor As Global.System.Data.DataColumn
        Private columnURL As Global.System.Data.DataColumn
        Private columnLogin As Global.System.Data.DataColumn
        Private columnPassword As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ConfigWordpress"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property LineaServidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineaServidor
            End Get
        End Property

        Public ReadOnly Property URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property

        Public ReadOnly Property LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogin
            End Get
        End Property

        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ConfigWordpressRow
            Get
                Return CType(Me.Rows(index),ConfigWordpressRow)
            End Get
        End Property

        Public Event ConfigWordpressRowChanging As ConfigWordpressRowChangeEventHandler

        Public Event ConfigWordpressRowChanged As ConfigWordpressRowChangeEventHandler

        Public Event ConfigWordpressRowDeleting As ConfigWordpressRowChangeEventHandler

        Public Event ConfigWordpressRowDeleted As ConfigWordpressRowChangeEventHandler

        Public Overloads Sub AddConfigWordpressRow(ByVal row As ConfigWordpressRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfigWordpressRow(ByVal Terminal As Decimal, ByVal LineaServidor As Decimal, ByVal URL As String, ByVal Login As String, ByVal Password As String) As ConfigWordpressRow
            Dim rowConfigWordpressRow As ConfigWordpressRow = CType(Me.NewRow,ConfigWordpressRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, LineaServidor, URL, Login, Password}
            rowConfigWordpressRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfigWordpressRow)
            Return rowConfigWordpressRow
        End Function

        Public Function FindByTerminalLineaServidor(ByVal Terminal As Decimal, ByVal LineaServidor As Decimal) As ConfigWordpressRow
            Return CType(Me.Rows.Find(New Object() {Terminal, LineaServidor}),ConfigWordpressRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ConfigWordpressDataTable = CType(MyBase.Clone,ConfigWordpressDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ConfigWordpressDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLineaServidor = MyBase.Columns("LineaServidor")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnLogin = MyBase.Columns("Login")
            Me.columnPassword = MyBase.Columns("Password")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLineaServidor = New Global.System.Data.DataColumn("LineaServidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineaServidor)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnLogin = New Global.System.Data.DataColumn("Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogin)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnLineaServidor}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnLineaServidor.AllowDBNull = false
        End Sub

        Public Function NewConfigWordpressRow() As ConfigWordpressRow
            Return CType(Me.NewRow,ConfigWordpressRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ConfigWordpressRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ConfigWordpressRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ConfigWordpressRowChanged(Me, New ConfigWordpressRowChangeEvent(CType(e.Row,ConfigWordpressRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ConfigWordpressRowChanging(Me, New ConfigWordpressRowChangeEvent(CType(e.Row,ConfigWordpressRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ConfigWordpressRowDeleted(Me, New ConfigWordpressRowChangeEvent(CType(e.Row,ConfigWordpressRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ConfigWordpressRowDeleting(Me, New ConfigWordpressRowChangeEvent(CType(e.Row,ConfigWordpressRow), e.Action))
        End Sub

        Public Sub RemoveConfigWordpressRow(ByVal row As ConfigWordpressRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ConfigWordpressRow
        Inherits Global.System.Data.DataRow
        Private tableConfigWordpress As ConfigWordpressDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfigWordpress = CType(Me.Table,ConfigWordpressDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfigWordpress.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ConfigWordpress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigWordpress.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfigWordpress.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableConfigWordpress.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property LineaServidor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfigWordpress.LineaServidorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineaServidor' in table 'ConfigWordpress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigWordpress.LineaServidorColumn) = value
            End Set
        End Property

        Public Function IsLineaServidorNull() As Boolean
            Return Me.IsNull(Me.tableConfigWordpress.LineaServidorColumn)
        End Function

        Public Sub SetLineaServidorNull()
            Me(Me.tableConfigWordpress.LineaServidorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigWordpress.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URL' in table 'ConfigWordpress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigWordpress.URLColumn) = value
            End Set
        End Property

        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableConfigWordpress.URLColumn)
        End Function

        Public Sub SetURLNull()
            Me(Me.tableConfigWordpress.URLColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Login() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigWordpress.LoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Login' in table 'ConfigWordpress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigWordpress.LoginColumn) = value
            End Set
        End Property

        Public Function IsLoginNull() As Boolean
            Return Me.IsNull(Me.tableConfigWordpress.LoginColumn)
        End Function

        Public Sub SetLoginNull()
            Me(Me.tableConfigWordpress.LoginColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfigWordpress.PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password' in table 'ConfigWordpress' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfigWordpress.PasswordColumn) = value
            End Set
        End Property

        Public Function IsPasswordNull() As Boolean
            Return Me.IsNull(Me.tableConfigWordpress.PasswordColumn)
        End Function

        Public Sub SetPasswordNull()
            Me(Me.tableConfigWordpress.PasswordColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class ConfigWordpressRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ConfigWordpressRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ConfigWordpressRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ConfigWordpressRow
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
