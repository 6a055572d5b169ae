Option Strict Off
Option Explicit On

' Typed DataSet DsPuntosClientes: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPuntosClientes
    Inherits Global.System.Data.DataSet

    Private tablePuntos_Historico As Puntos_HistoricoDataTable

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
    Public ReadOnly Property Puntos_Historico() As Puntos_HistoricoDataTable
        Get
            Return Me.tablePuntos_Historico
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
        Dim cln As DsPuntosClientes = CType(MyBase.Clone,DsPuntosClientes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePuntos_Historico = CType(MyBase.Tables("Puntos_Historico"),Puntos_HistoricoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntos_Historico) Is Nothing) Then
                Me.tablePuntos_Historico.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPuntosClientes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPuntosClientes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePuntos_Historico = New Puntos_HistoricoDataTable()
        MyBase.Tables.Add(Me.tablePuntos_Historico)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Puntos_HistoricoRowChangeEventHandler(ByVal sender As Object, ByVal e As Puntos_HistoricoRowChangeEvent)

    Partial Public Class Puntos_HistoricoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Puntos_HistoricoRow)

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNlinea As Global.System.Data.DataColumn

        Private columnCod_Cliente As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnPuntos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Puntos_Historico"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property NlineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNlinea
            End Get
        End Property

        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Cliente
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Puntos_HistoricoRow
            Get
                Return CType(Me.Rows(index),Puntos_HistoricoRow)
            End Get
        End Property

        Public Event Puntos_HistoricoRowChanging As Puntos_HistoricoRowChangeEventHandler

        Public Event Puntos_HistoricoRowChanged As Puntos_HistoricoRowChangeEventHandler

        Public Event Puntos_HistoricoRowDeleting As Puntos_HistoricoRowChangeEventHandler

        Public Event Puntos_HistoricoRowDeleted As Puntos_HistoricoRowChangeEventHandler

        Public Overloads Sub AddPuntos_HistoricoRow(ByVal row As Puntos_HistoricoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPuntos_HistoricoRow(ByVal Fecha As Date, ByVal Nlinea As Decimal, ByVal Cod_Cliente As Decimal, ByVal Terminal As Decimal, ByVal Nombre As String, ByVal Puntos As Decimal) As Puntos_HistoricoRow
            Dim rowPuntos_HistoricoRow As Puntos_HistoricoRow = CType(Me.NewRow,Puntos_HistoricoRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Nlinea, Cod_Cliente, Terminal, Nombre, Puntos}
            rowPuntos_HistoricoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPuntos_HistoricoRow)
            Return rowPuntos_HistoricoRow
        End Function

        Public Function FindByFechaNlinea(ByVal Fecha As Date, ByVal Nlinea As Decimal) As Puntos_HistoricoRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Nlinea}),Puntos_HistoricoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Puntos_HistoricoDataTable = CType(MyBase.Clone,Puntos_HistoricoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Puntos_HistoricoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNlinea = MyBase.Columns("Nlinea")
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnPuntos = MyBase.Columns("Puntos")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNlinea = New Global.System.Data.DataColumn("Nlinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNlinea)
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnPuntos = New Global.System.Data.DataColumn("Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnNlinea}, true))
            Me.columnFecha.AllowDBNull = false
            Me.columnNlinea.AllowDBNull = false
        End Sub

        Public Function NewPuntos_HistoricoRow() As Puntos_HistoricoRow
            Return CType(Me.NewRow,Puntos_HistoricoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Puntos_HistoricoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Puntos_HistoricoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Puntos_HistoricoRowChanged(Me, New Puntos_HistoricoRowChangeEvent(CType(e.Row,Puntos_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Puntos_HistoricoRowChanging(Me, New Puntos_HistoricoRowChangeEvent(CType(e.Row,Puntos_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Puntos_HistoricoRowDeleted(Me, New Puntos_HistoricoRowChangeEvent(CType(e.Row,Puntos_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Puntos_HistoricoRowDeleting(Me, New Puntos_HistoricoRowChangeEvent(CType(e.Row,Puntos_HistoricoRow), e.Action))
        End Sub

        Public Sub RemovePuntos_HistoricoRow(ByVal row As Puntos_HistoricoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Puntos_HistoricoRow
        Inherits Global.System.Data.DataRow

        Private tablePuntos_Historico As Puntos_HistoricoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePuntos_Historico = CType(Me.Table,Puntos_HistoricoDataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Historico.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Puntos_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Historico.FechaColumn) = value
            End Set
        End Property

        Public Property Nlinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Historico.NlineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nlinea' in table 'Puntos_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Historico.NlineaColumn) = value
            End Set
        End Property

        Public Property Cod_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Historico.Cod_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Cliente' in table 'Puntos_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Historico.Cod_ClienteColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Historico.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Puntos_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Historico.TerminalColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Historico.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Puntos_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Historico.NombreColumn) = value
            End Set
        End Property

        Public Property Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Historico.PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos' in table 'Puntos_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Historico.PuntosColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Historico.FechaColumn)
        End Function

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Historico.TerminalColumn)
        End Function

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Historico.NombreColumn)
        End Function
    End Class

    Public Class Puntos_HistoricoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Puntos_HistoricoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Puntos_HistoricoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Puntos_HistoricoRow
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
