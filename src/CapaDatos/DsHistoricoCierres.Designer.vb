Option Strict Off
Option Explicit On

' Typed DataSet DsHistoricoCierres: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsHistoricoCierres
    Inherits Global.System.Data.DataSet

    Private tableHistoricoCierresAutomaticos_Lineas As HistoricoCierresAutomaticos_LineasDataTable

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
    Public ReadOnly Property HistoricoCierresAutomaticos_Lineas() As HistoricoCierresAutomaticos_LineasDataTable
        Get
            Return Me.tableHistoricoCierresAutomaticos_Lineas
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
        Dim cln As DsHistoricoCierres = CType(MyBase.Clone,DsHistoricoCierres)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableHistoricoCierresAutomaticos_Lineas = CType(MyBase.Tables("HistoricoCierresAutomaticos_Lineas"),HistoricoCierresAutomaticos_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHistoricoCierresAutomaticos_Lineas) Is Nothing) Then
                Me.tableHistoricoCierresAutomaticos_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsHistoricoCierres"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsHistoricoCierres.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableHistoricoCierresAutomaticos_Lineas = New HistoricoCierresAutomaticos_LineasDataTable()
        MyBase.Tables.Add(Me.tableHistoricoCierresAutomaticos_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub HistoricoCierresAutomaticos_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As HistoricoCierresAutomaticos_LineasRowChangeEvent)

    Partial Public Class HistoricoCierresAutomaticos_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of HistoricoCierresAutomaticos_LineasRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnFechaProceso As Global.System.Data.DataColumn

        Private columnHoraProceso As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDescTerminal As Global.System.Data.DataColumn

        Private columnFechaCaja As Global.System.Data.DataColumn

        Private columnTurnoCaja As Global.System.Data.DataColumn

        Private columnEstadoFinal As Global.System.Data.DataColumn

        Private columnCadenaError As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "HistoricoCierresAutomaticos_Lineas"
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

        Public ReadOnly Property FechaProcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaProceso
            End Get
        End Property

        Public ReadOnly Property HoraProcesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoraProceso
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property DescTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescTerminal
            End Get
        End Property

        Public ReadOnly Property FechaCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaCaja
            End Get
        End Property

        Public ReadOnly Property TurnoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurnoCaja
            End Get
        End Property

        Public ReadOnly Property EstadoFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstadoFinal
            End Get
        End Property

        Public ReadOnly Property CadenaErrorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadenaError
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As HistoricoCierresAutomaticos_LineasRow
            Get
                Return CType(Me.Rows(index),HistoricoCierresAutomaticos_LineasRow)
            End Get
        End Property

        Public Event HistoricoCierresAutomaticos_LineasRowChanging As HistoricoCierresAutomaticos_LineasRowChangeEventHandler

        Public Event HistoricoCierresAutomaticos_LineasRowChanged As HistoricoCierresAutomaticos_LineasRowChangeEventHandler

        Public Event HistoricoCierresAutomaticos_LineasRowDeleting As HistoricoCierresAutomaticos_LineasRowChangeEventHandler

        Public Event HistoricoCierresAutomaticos_LineasRowDeleted As HistoricoCierresAutomaticos_LineasRowChangeEventHandler

        Public Overloads Sub AddHistoricoCierresAutomaticos_LineasRow(ByVal row As HistoricoCierresAutomaticos_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddHistoricoCierresAutomaticos_LineasRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal FechaProceso As Date, ByVal HoraProceso As Date, ByVal Terminal As Decimal, ByVal DescTerminal As String, ByVal FechaCaja As Date, ByVal TurnoCaja As Decimal, ByVal EstadoFinal As String, ByVal CadenaError As String) As HistoricoCierresAutomaticos_LineasRow
            Dim rowHistoricoCierresAutomaticos_LineasRow As HistoricoCierresAutomaticos_LineasRow = CType(Me.NewRow,HistoricoCierresAutomaticos_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, FechaProceso, HoraProceso, Terminal, DescTerminal, FechaCaja, TurnoCaja, EstadoFinal, CadenaError}
            rowHistoricoCierresAutomaticos_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHistoricoCierresAutomaticos_LineasRow)
            Return rowHistoricoCierresAutomaticos_LineasRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As HistoricoCierresAutomaticos_LineasRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),HistoricoCierresAutomaticos_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HistoricoCierresAutomaticos_LineasDataTable = CType(MyBase.Clone,HistoricoCierresAutomaticos_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HistoricoCierresAutomaticos_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFechaProceso = MyBase.Columns("FechaProceso")
            Me.columnHoraProceso = MyBase.Columns("HoraProceso")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDescTerminal = MyBase.Columns("DescTerminal")
            Me.columnFechaCaja = MyBase.Columns("FechaCaja")
            Me.columnTurnoCaja = MyBase.Columns("TurnoCaja")
            Me.columnEstadoFinal = MyBase.Columns("EstadoFinal")
            Me.columnCadenaError = MyBase.Columns("CadenaError")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFechaProceso = New Global.System.Data.DataColumn("FechaProceso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaProceso)
            Me.columnHoraProceso = New Global.System.Data.DataColumn("HoraProceso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoraProceso)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescTerminal = New Global.System.Data.DataColumn("DescTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescTerminal)
            Me.columnFechaCaja = New Global.System.Data.DataColumn("FechaCaja", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaCaja)
            Me.columnTurnoCaja = New Global.System.Data.DataColumn("TurnoCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurnoCaja)
            Me.columnEstadoFinal = New Global.System.Data.DataColumn("EstadoFinal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstadoFinal)
            Me.columnCadenaError = New Global.System.Data.DataColumn("CadenaError", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadenaError)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewHistoricoCierresAutomaticos_LineasRow() As HistoricoCierresAutomaticos_LineasRow
            Return CType(Me.NewRow,HistoricoCierresAutomaticos_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HistoricoCierresAutomaticos_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HistoricoCierresAutomaticos_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent HistoricoCierresAutomaticos_LineasRowChanged(Me, New HistoricoCierresAutomaticos_LineasRowChangeEvent(CType(e.Row,HistoricoCierresAutomaticos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent HistoricoCierresAutomaticos_LineasRowChanging(Me, New HistoricoCierresAutomaticos_LineasRowChangeEvent(CType(e.Row,HistoricoCierresAutomaticos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent HistoricoCierresAutomaticos_LineasRowDeleted(Me, New HistoricoCierresAutomaticos_LineasRowChangeEvent(CType(e.Row,HistoricoCierresAutomaticos_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent HistoricoCierresAutomaticos_LineasRowDeleting(Me, New HistoricoCierresAutomaticos_LineasRowChangeEvent(CType(e.Row,HistoricoCierresAutomaticos_LineasRow), e.Action))
        End Sub

        Public Sub RemoveHistoricoCierresAutomaticos_LineasRow(ByVal row As HistoricoCierresAutomaticos_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class HistoricoCierresAutomaticos_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableHistoricoCierresAutomaticos_Lineas As HistoricoCierresAutomaticos_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHistoricoCierresAutomaticos_Lineas = CType(Me.Table,HistoricoCierresAutomaticos_LineasDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoCierresAutomaticos_Lineas.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'HistoricoCierresAutomaticos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoCierresAutomaticos_Lineas.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoCierresAutomaticos_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'HistoricoCierresAutomaticos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoCierresAutomaticos_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoCierresAutomaticos_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'HistoricoCierresAutomaticos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoCierresAutomaticos_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Property CadenaError() As String
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoCierresAutomaticos_Lineas.CadenaErrorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CadenaError' in table 'HistoricoCierresAutomaticos_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoCierresAutomaticos_Lineas.CadenaErrorColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableHistoricoCierresAutomaticos_Lineas.TerminalColumn)
        End Function
    End Class

    Public Class HistoricoCierresAutomaticos_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As HistoricoCierresAutomaticos_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As HistoricoCierresAutomaticos_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As HistoricoCierresAutomaticos_LineasRow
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
