Option Strict Off
Option Explicit On

' Typed DataSet DsPuntos_Clientes (each customer's points total, table Puntos_Clientes), which CapaDatosProcesos's
' points import reads and writes and no file holds: written in the designer's shape from its columns.

Partial Public Class DsPuntos_Clientes
    Inherits Global.System.Data.DataSet

    Private tablePuntos_Clientes As Puntos_ClientesDataTable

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
    Public ReadOnly Property Puntos_Clientes() As Puntos_ClientesDataTable
        Get
            Return Me.tablePuntos_Clientes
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
        Dim cln As DsPuntos_Clientes = CType(MyBase.Clone,DsPuntos_Clientes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePuntos_Clientes = CType(MyBase.Tables("Puntos_Clientes"),Puntos_ClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntos_Clientes) Is Nothing) Then
                Me.tablePuntos_Clientes.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsPuntos_Clientes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsPuntos_Clientes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePuntos_Clientes = New Puntos_ClientesDataTable()
        MyBase.Tables.Add(Me.tablePuntos_Clientes)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Puntos_ClientesRowChangeEventHandler(ByVal sender As Object, ByVal e As Puntos_ClientesRowChangeEvent)

    Partial Public Class Puntos_ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Puntos_ClientesRow)

        Private columnCod_Cliente As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnTotal_Puntos As Global.System.Data.DataColumn

        Private columnUlt_Fecha_Mov_Puntos As Global.System.Data.DataColumn

        Private columnUlt_Terminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Puntos_Clientes"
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

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Total_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Puntos
            End Get
        End Property

        Public ReadOnly Property Ult_Fecha_Mov_PuntosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlt_Fecha_Mov_Puntos
            End Get
        End Property

        Public ReadOnly Property Ult_TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUlt_Terminal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Puntos_ClientesRow
            Get
                Return CType(Me.Rows(index),Puntos_ClientesRow)
            End Get
        End Property

        Public Event Puntos_ClientesRowChanging As Puntos_ClientesRowChangeEventHandler

        Public Event Puntos_ClientesRowChanged As Puntos_ClientesRowChangeEventHandler

        Public Event Puntos_ClientesRowDeleting As Puntos_ClientesRowChangeEventHandler

        Public Event Puntos_ClientesRowDeleted As Puntos_ClientesRowChangeEventHandler

        Public Overloads Sub AddPuntos_ClientesRow(ByVal row As Puntos_ClientesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddPuntos_ClientesRow(ByVal Cod_Cliente As Decimal, ByVal Nombre As String, ByVal Total_Puntos As Decimal, ByVal Ult_Fecha_Mov_Puntos As Date, ByVal Ult_Terminal As Decimal) As Puntos_ClientesRow
            Dim rowPuntos_ClientesRow As Puntos_ClientesRow = CType(Me.NewRow,Puntos_ClientesRow)
            Dim columnValuesArray() As Object = New Object() {Cod_Cliente, Nombre, Total_Puntos, Ult_Fecha_Mov_Puntos, Ult_Terminal}
            rowPuntos_ClientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPuntos_ClientesRow)
            Return rowPuntos_ClientesRow
        End Function

        Public Function FindByCod_Cliente(ByVal Cod_Cliente As Decimal) As Puntos_ClientesRow
            Return CType(Me.Rows.Find(New Object() {Cod_Cliente}),Puntos_ClientesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Puntos_ClientesDataTable = CType(MyBase.Clone,Puntos_ClientesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Puntos_ClientesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCod_Cliente = MyBase.Columns("Cod_Cliente")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnTotal_Puntos = MyBase.Columns("Total_Puntos")
            Me.columnUlt_Fecha_Mov_Puntos = MyBase.Columns("Ult_Fecha_Mov_Puntos")
            Me.columnUlt_Terminal = MyBase.Columns("Ult_Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnCod_Cliente = New Global.System.Data.DataColumn("Cod_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Cliente)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnTotal_Puntos = New Global.System.Data.DataColumn("Total_Puntos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Puntos)
            Me.columnUlt_Fecha_Mov_Puntos = New Global.System.Data.DataColumn("Ult_Fecha_Mov_Puntos", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlt_Fecha_Mov_Puntos)
            Me.columnUlt_Terminal = New Global.System.Data.DataColumn("Ult_Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUlt_Terminal)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCod_Cliente}, true))
            Me.columnCod_Cliente.AllowDBNull = false
        End Sub

        Public Function NewPuntos_ClientesRow() As Puntos_ClientesRow
            Return CType(Me.NewRow,Puntos_ClientesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Puntos_ClientesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Puntos_ClientesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Puntos_ClientesRowChanged(Me, New Puntos_ClientesRowChangeEvent(CType(e.Row,Puntos_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Puntos_ClientesRowChanging(Me, New Puntos_ClientesRowChangeEvent(CType(e.Row,Puntos_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Puntos_ClientesRowDeleted(Me, New Puntos_ClientesRowChangeEvent(CType(e.Row,Puntos_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Puntos_ClientesRowDeleting(Me, New Puntos_ClientesRowChangeEvent(CType(e.Row,Puntos_ClientesRow), e.Action))
        End Sub

        Public Sub RemovePuntos_ClientesRow(ByVal row As Puntos_ClientesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Puntos_ClientesRow
        Inherits Global.System.Data.DataRow

        Private tablePuntos_Clientes As Puntos_ClientesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePuntos_Clientes = CType(Me.Table,Puntos_ClientesDataTable)
        End Sub

        Public Property Cod_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Clientes.Cod_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Cliente' in table 'Puntos_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Clientes.Cod_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Clientes.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Puntos_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Clientes.NombreColumn) = value
            End Set
        End Property

        Public Property Total_Puntos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Clientes.Total_PuntosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Puntos' in table 'Puntos_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Clientes.Total_PuntosColumn) = value
            End Set
        End Property

        Public Property Ult_Fecha_Mov_Puntos() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Clientes.Ult_Fecha_Mov_PuntosColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ult_Fecha_Mov_Puntos' in table 'Puntos_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Clientes.Ult_Fecha_Mov_PuntosColumn) = value
            End Set
        End Property

        Public Property Ult_Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePuntos_Clientes.Ult_TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ult_Terminal' in table 'Puntos_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntos_Clientes.Ult_TerminalColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Clientes.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tablePuntos_Clientes.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_PuntosNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Clientes.Total_PuntosColumn)
        End Function

        Public Sub SetTotal_PuntosNull()
            Me(Me.tablePuntos_Clientes.Total_PuntosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUlt_Fecha_Mov_PuntosNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Clientes.Ult_Fecha_Mov_PuntosColumn)
        End Function

        Public Sub SetUlt_Fecha_Mov_PuntosNull()
            Me(Me.tablePuntos_Clientes.Ult_Fecha_Mov_PuntosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUlt_TerminalNull() As Boolean
            Return Me.IsNull(Me.tablePuntos_Clientes.Ult_TerminalColumn)
        End Function

        Public Sub SetUlt_TerminalNull()
            Me(Me.tablePuntos_Clientes.Ult_TerminalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Puntos_ClientesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Puntos_ClientesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Puntos_ClientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Puntos_ClientesRow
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
