Option Strict Off
Option Explicit On

' The typed DataSet DsContadorInformesFechas: the tables and columns its callers (CapaDatosProcesos's exporters and importers, the forms that
' bind it) name, in the designer's shape.
Partial Public Class DsContadorInformesFechas
    Inherits Global.System.Data.DataSet

    Private tableContadorInformes_Dias As ContadorInformes_DiasDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContadorInformes_Dias() As ContadorInformes_DiasDataTable
        Get
            Return Me.tableContadorInformes_Dias
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsContadorInformesFechas = CType(MyBase.Clone,DsContadorInformesFechas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableContadorInformes_Dias = CType(MyBase.Tables("ContadorInformes_Dias"),ContadorInformes_DiasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContadorInformes_Dias) Is Nothing) Then
                Me.tableContadorInformes_Dias.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsContadorInformesFechas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsContadorInformesFechas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableContadorInformes_Dias = New ContadorInformes_DiasDataTable()
        MyBase.Tables.Add(Me.tableContadorInformes_Dias)
    End Sub

    Public Delegate Sub ContadorInformes_DiasRowChangeEventHandler(ByVal sender As Object, ByVal e As ContadorInformes_DiasRowChangeEvent)

    Partial Public Class ContadorInformes_DiasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContadorInformes_DiasRow)
        Private columnTerminal As Global.System.Data.DataColumn
        Private columnFecha As Global.System.Data.DataColumn
        Private columnTipo As Global.System.Data.DataColumn
        Private columnNumero As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ContadorInformes_Dias"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ContadorInformes_DiasRow
            Get
                Return CType(Me.Rows(index),ContadorInformes_DiasRow)
            End Get
        End Property

        Public Event ContadorInformes_DiasRowChanging As ContadorInformes_DiasRowChangeEventHandler

        Public Event ContadorInformes_DiasRowChanged As ContadorInformes_DiasRowChangeEventHandler

        Public Event ContadorInformes_DiasRowDeleting As ContadorInformes_DiasRowChangeEventHandler

        Public Event ContadorInformes_DiasRowDeleted As ContadorInformes_DiasRowChangeEventHandler

        Public Overloads Sub AddContadorInformes_DiasRow(ByVal row As ContadorInformes_DiasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddContadorInformes_DiasRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Tipo As Decimal, ByVal Numero As Decimal) As ContadorInformes_DiasRow
            Dim rowContadorInformes_DiasRow As ContadorInformes_DiasRow = CType(Me.NewRow,ContadorInformes_DiasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Tipo, Numero}
            rowContadorInformes_DiasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContadorInformes_DiasRow)
            Return rowContadorInformes_DiasRow
        End Function

        Public Function FindByTerminalFechaTipo(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Tipo As Decimal) As ContadorInformes_DiasRow
            Return CType(Me.Rows.Find(New Object() {Terminal, Fecha, Tipo}),ContadorInformes_DiasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContadorInformes_DiasDataTable = CType(MyBase.Clone,ContadorInformes_DiasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContadorInformes_DiasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNumero = MyBase.Columns("Numero")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnFecha, Me.columnTipo}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnFecha.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewContadorInformes_DiasRow() As ContadorInformes_DiasRow
            Return CType(Me.NewRow,ContadorInformes_DiasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContadorInformes_DiasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContadorInformes_DiasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ContadorInformes_DiasRowChanged(Me, New ContadorInformes_DiasRowChangeEvent(CType(e.Row,ContadorInformes_DiasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ContadorInformes_DiasRowChanging(Me, New ContadorInformes_DiasRowChangeEvent(CType(e.Row,ContadorInformes_DiasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ContadorInformes_DiasRowDeleted(Me, New ContadorInformes_DiasRowChangeEvent(CType(e.Row,ContadorInformes_DiasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ContadorInformes_DiasRowDeleting(Me, New ContadorInformes_DiasRowChangeEvent(CType(e.Row,ContadorInformes_DiasRow), e.Action))
        End Sub

        Public Sub RemoveContadorInformes_DiasRow(ByVal row As ContadorInformes_DiasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ContadorInformes_DiasRow
        Inherits Global.System.Data.DataRow
        Private tableContadorInformes_Dias As ContadorInformes_DiasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContadorInformes_Dias = CType(Me.Table,ContadorInformes_DiasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableContadorInformes_Dias.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'ContadorInformes_Dias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContadorInformes_Dias.TerminalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableContadorInformes_Dias.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableContadorInformes_Dias.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContadorInformes_Dias.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'ContadorInformes_Dias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContadorInformes_Dias.FechaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableContadorInformes_Dias.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableContadorInformes_Dias.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableContadorInformes_Dias.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'ContadorInformes_Dias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContadorInformes_Dias.TipoColumn) = value
            End Set
        End Property

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableContadorInformes_Dias.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableContadorInformes_Dias.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableContadorInformes_Dias.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'ContadorInformes_Dias' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContadorInformes_Dias.NumeroColumn) = value
            End Set
        End Property

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableContadorInformes_Dias.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableContadorInformes_Dias.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class ContadorInformes_DiasRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As ContadorInformes_DiasRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ContadorInformes_DiasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ContadorInformes_DiasRow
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
