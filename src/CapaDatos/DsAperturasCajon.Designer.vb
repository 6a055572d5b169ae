Option Strict Off
Option Explicit On

' Typed DataSet DsAperturasCajon: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsAperturasCajon
    Inherits Global.System.Data.DataSet

    Private tableAperturasCajon As AperturasCajonDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AperturasCajon() As AperturasCajonDataTable
        Get
            Return Me.tableAperturasCajon
        End Get
    End Property

    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsAperturasCajon = CType(MyBase.Clone,DsAperturasCajon)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAperturasCajon = CType(MyBase.Tables("AperturasCajon"),AperturasCajonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAperturasCajon) Is Nothing) Then
                Me.tableAperturasCajon.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsAperturasCajon"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsAperturasCajon.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAperturasCajon = New AperturasCajonDataTable()
        MyBase.Tables.Add(Me.tableAperturasCajon)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub AperturasCajonRowChangeEventHandler(ByVal sender As Object, ByVal e As AperturasCajonRowChangeEvent)

    Partial Public Class AperturasCajonDataTable
        Inherits Global.System.Data.TypedTableBase(Of AperturasCajonRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnHora As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnOrigen As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "AperturasCajon"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property OrigenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrigen
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As AperturasCajonRow
            Get
                Return CType(Me.Rows(index),AperturasCajonRow)
            End Get
        End Property

        Public Event AperturasCajonRowChanging As AperturasCajonRowChangeEventHandler

        Public Event AperturasCajonRowChanged As AperturasCajonRowChangeEventHandler

        Public Event AperturasCajonRowDeleting As AperturasCajonRowChangeEventHandler

        Public Event AperturasCajonRowDeleted As AperturasCajonRowChangeEventHandler

        Public Overloads Sub AddAperturasCajonRow(ByVal row As AperturasCajonRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAperturasCajonRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Hora As Date, ByVal Empleado As Decimal, ByVal Origen As Decimal) As AperturasCajonRow
            Dim rowAperturasCajonRow As AperturasCajonRow = CType(Me.NewRow,AperturasCajonRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Linea, Turno, Hora, Empleado, Origen}
            rowAperturasCajonRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAperturasCajonRow)
            Return rowAperturasCajonRow
        End Function

        Public Function FindByFechaLineaTerminal(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Terminal As Decimal) As AperturasCajonRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Linea, Terminal}),AperturasCajonRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AperturasCajonDataTable = CType(MyBase.Clone,AperturasCajonDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AperturasCajonDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnOrigen = MyBase.Columns("Origen")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnOrigen = New Global.System.Data.DataColumn("Origen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrigen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnLinea, Me.columnTerminal}, true))
            Me.columnFecha.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewAperturasCajonRow() As AperturasCajonRow
            Return CType(Me.NewRow,AperturasCajonRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AperturasCajonRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AperturasCajonRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AperturasCajonRowChanged(Me, New AperturasCajonRowChangeEvent(CType(e.Row,AperturasCajonRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AperturasCajonRowChanging(Me, New AperturasCajonRowChangeEvent(CType(e.Row,AperturasCajonRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AperturasCajonRowDeleted(Me, New AperturasCajonRowChangeEvent(CType(e.Row,AperturasCajonRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AperturasCajonRowDeleting(Me, New AperturasCajonRowChangeEvent(CType(e.Row,AperturasCajonRow), e.Action))
        End Sub

        Public Sub RemoveAperturasCajonRow(ByVal row As AperturasCajonRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AperturasCajonRow
        Inherits Global.System.Data.DataRow

        Private tableAperturasCajon As AperturasCajonDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAperturasCajon = CType(Me.Table,AperturasCajonDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAperturasCajon.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'AperturasCajon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAperturasCajon.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAperturasCajon.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'AperturasCajon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAperturasCajon.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAperturasCajon.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'AperturasCajon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAperturasCajon.LineaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAperturasCajon.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'AperturasCajon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAperturasCajon.TurnoColumn) = value
            End Set
        End Property

        Public Property Hora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAperturasCajon.HoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'AperturasCajon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAperturasCajon.HoraColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAperturasCajon.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'AperturasCajon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAperturasCajon.EmpleadoColumn) = value
            End Set
        End Property

        Public Property Origen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAperturasCajon.OrigenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Origen' in table 'AperturasCajon' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAperturasCajon.OrigenColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableAperturasCajon.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableAperturasCajon.FechaColumn)
        End Function
    End Class

    Public Class AperturasCajonRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AperturasCajonRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AperturasCajonRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AperturasCajonRow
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
