Option Strict Off
Option Explicit On

' Typed DataSet DsPuntos_Historico: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsPuntos_Historico
    Inherits Global.System.Data.DataSet

    Private tablePuntos_HistoricoSDO As Puntos_HistoricoSDODataTable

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
    Public ReadOnly Property Puntos_HistoricoSDO() As Puntos_HistoricoSDODataTable
        Get
            Return Me.tablePuntos_HistoricoSDO
        End Get
    End Property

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
        Dim cln As DsPuntos_Historico = CType(MyBase.Clone,DsPuntos_Historico)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePuntos_HistoricoSDO = CType(MyBase.Tables("Puntos_HistoricoSDO"),Puntos_HistoricoSDODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntos_HistoricoSDO) Is Nothing) Then
                Me.tablePuntos_HistoricoSDO.InitVars
            End If
        End If
        Me.tablePuntos_Historico = CType(MyBase.Tables("Puntos_Historico"),Puntos_HistoricoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntos_Historico) Is Nothing) Then
                Me.tablePuntos_Historico.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPuntos_Historico"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPuntos_Historico.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePuntos_HistoricoSDO = New Puntos_HistoricoSDODataTable()
        MyBase.Tables.Add(Me.tablePuntos_HistoricoSDO)
        Me.tablePuntos_Historico = New Puntos_HistoricoDataTable()
        MyBase.Tables.Add(Me.tablePuntos_Historico)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Puntos_HistoricoSDORowChangeEventHandler(ByVal sender As Object, ByVal e As Puntos_HistoricoSDORowChangeEvent)

    Public Delegate Sub Puntos_HistoricoRowChangeEventHandler(ByVal sender As Object, ByVal e As Puntos_HistoricoRowChangeEvent)

    Partial Public Class Puntos_HistoricoSDODataTable
        Inherits Global.System.Data.TypedTableBase(Of Puntos_HistoricoSDORow)

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNlinea As Global.System.Data.DataColumn

        Private columnCod_Cliente As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnPuntos As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Puntos_HistoricoSDO"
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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As Puntos_HistoricoSDORow
            Get
                Return CType(Me.Rows(index),Puntos_HistoricoSDORow)
            End Get
        End Property

        Public Event Puntos_HistoricoSDORowChanging As Puntos_HistoricoSDORowChangeEventHandler

        Public Event Puntos_HistoricoSDORowChanged As Puntos_HistoricoSDORowChangeEventHandler

        Public Event Puntos_HistoricoSDORowDeleting As Puntos_HistoricoSDORowChangeEventHandler

        Public Event Puntos_HistoricoSDORowDeleted As Puntos_HistoricoSDORowChangeEventHandler

        Public Overloads Sub AddPuntos_HistoricoSDORow(ByVal row As Puntos_HistoricoSDORow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPuntos_HistoricoSDORow(ByVal Fecha As Date, ByVal Terminal As Decimal, ByVal Nlinea As Decimal, ByVal Cod_Cliente As Decimal, ByVal Nombre As String, ByVal Puntos As Decimal) As Puntos_HistoricoSDORow
            Dim rowPuntos_HistoricoSDORow As Puntos_HistoricoSDORow = CType(Me.NewRow,Puntos_HistoricoSDORow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Terminal, Nlinea, Cod_Cliente, Nombre, Puntos}
            rowPuntos_HistoricoSDORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPuntos_HistoricoSDORow)
            Return rowPuntos_HistoricoSDORow
        End Function

        Public Function FindByCod_ClienteNlineaTerminal(ByVal Cod_Cliente As Decimal, ByVal Nlinea As Decimal, ByVal Terminal As Decimal) As Puntos_HistoricoSDORow
            Return CType(Me.Rows.Find(New Object() {Cod_Cliente, Nlinea, Terminal}),Puntos_HistoricoSDORow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Puntos_HistoricoSDODataTable = CType(MyBase.Clone,Puntos_HistoricoSDODataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Puntos_HistoricoSDODataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNlinea = MyBase.Columns("Nlinea")
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnPuntos = MyBase.Columns("Puntos")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNlinea = New Global.System.Data.DataColumn("Nlinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNlinea)
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnPuntos = New Global.System.Data.DataColumn("Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod_Cliente, Me.columnNlinea, Me.columnTerminal}, true))
            Me.columnCod_Cliente.AllowDBNull = false
            Me.columnNlinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewPuntos_HistoricoSDORow() As Puntos_HistoricoSDORow
            Return CType(Me.NewRow,Puntos_HistoricoSDORow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Puntos_HistoricoSDORow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Puntos_HistoricoSDORow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Puntos_HistoricoSDORowChanged(Me, New Puntos_HistoricoSDORowChangeEvent(CType(e.Row,Puntos_HistoricoSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Puntos_HistoricoSDORowChanging(Me, New Puntos_HistoricoSDORowChangeEvent(CType(e.Row,Puntos_HistoricoSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Puntos_HistoricoSDORowDeleted(Me, New Puntos_HistoricoSDORowChangeEvent(CType(e.Row,Puntos_HistoricoSDORow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Puntos_HistoricoSDORowDeleting(Me, New Puntos_HistoricoSDORowChangeEvent(CType(e.Row,Puntos_HistoricoSDORow), e.Action))
        End Sub

        Public Sub RemovePuntos_HistoricoSDORow(ByVal row As Puntos_HistoricoSDORow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Puntos_HistoricoSDORow
        Inherits Global.System.Data.DataRow

        Private tablePuntos_HistoricoSDO As Puntos_HistoricoSDODataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePuntos_HistoricoSDO = CType(Me.Table,Puntos_HistoricoSDODataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_HistoricoSDO.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Puntos_HistoricoSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_HistoricoSDO.FechaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_HistoricoSDO.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Puntos_HistoricoSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_HistoricoSDO.TerminalColumn) = value
            End Set
        End Property

        Public Property Nlinea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_HistoricoSDO.NlineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nlinea' in table 'Puntos_HistoricoSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_HistoricoSDO.NlineaColumn) = value
            End Set
        End Property

        Public Property Cod_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_HistoricoSDO.Cod_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Cliente' in table 'Puntos_HistoricoSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_HistoricoSDO.Cod_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_HistoricoSDO.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Puntos_HistoricoSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_HistoricoSDO.NombreColumn) = value
            End Set
        End Property

        Public Property Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_HistoricoSDO.PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos' in table 'Puntos_HistoricoSDO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_HistoricoSDO.PuntosColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_HistoricoSDO.FechaColumn)
        End Function

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_HistoricoSDO.TerminalColumn)
        End Function

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_HistoricoSDO.NombreColumn)
        End Function
    End Class

    Public Class Puntos_HistoricoSDORowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Puntos_HistoricoSDORow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Puntos_HistoricoSDORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Puntos_HistoricoSDORow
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

    Partial Public Class Puntos_HistoricoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Puntos_HistoricoRow)

        Private columnCod_Cliente As Global.System.Data.DataColumn

        Private columnNlinea As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnPuntos As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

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

        Public ReadOnly Property Cod_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Cliente
            End Get
        End Property

        Public ReadOnly Property NlineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNlinea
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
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

        Public Overloads Function AddPuntos_HistoricoRow(ByVal Cod_Cliente As Decimal, ByVal Nlinea As Decimal, ByVal Terminal As Decimal, ByVal Nombre As String, ByVal Puntos As Decimal, ByVal Fecha As Date) As Puntos_HistoricoRow
            Dim rowPuntos_HistoricoRow As Puntos_HistoricoRow = CType(Me.NewRow,Puntos_HistoricoRow)
            Dim columnValuesArray() As Object = New Object() {Cod_Cliente, Nlinea, Terminal, Nombre, Puntos, Fecha}
            rowPuntos_HistoricoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPuntos_HistoricoRow)
            Return rowPuntos_HistoricoRow
        End Function

        Public Function FindByCod_ClienteNlineaTerminal(ByVal Cod_Cliente As Decimal, ByVal Nlinea As Decimal, ByVal Terminal As Decimal) As Puntos_HistoricoRow
            Return CType(Me.Rows.Find(New Object() {Cod_Cliente, Nlinea, Terminal}),Puntos_HistoricoRow)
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
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnNlinea = MyBase.Columns("Nlinea")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnPuntos = MyBase.Columns("Puntos")
            Me.columnFecha = MyBase.Columns("Fecha")
        End Sub

        Private Sub InitClass()
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnNlinea = New Global.System.Data.DataColumn("Nlinea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNlinea)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnPuntos = New Global.System.Data.DataColumn("Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPuntos)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod_Cliente, Me.columnNlinea, Me.columnTerminal}, true))
            Me.columnCod_Cliente.AllowDBNull = false
            Me.columnNlinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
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

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Historico.TerminalColumn)
        End Function

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Historico.NombreColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Historico.FechaColumn)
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
