Option Strict Off
Option Explicit On

' The typed DataSet DsNumeracionClientes: the customer numbering ranges the point of sale's ClientNumberingForm
' binds (a range of customer codes for each numbering type).
Partial Public Class DsNumeracionClientes
    Inherits Global.System.Data.DataSet

    Private tableNumeracion_Clientes As Numeracion_ClientesDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Numeracion_Clientes() As Numeracion_ClientesDataTable
        Get
            Return Me.tableNumeracion_Clientes
        End Get
    End Property

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsNumeracionClientes = CType(MyBase.Clone,DsNumeracionClientes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableNumeracion_Clientes = CType(MyBase.Tables("Numeracion_Clientes"),Numeracion_ClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNumeracion_Clientes) Is Nothing) Then
                Me.tableNumeracion_Clientes.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsNumeracionClientes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsNumeracionClientes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableNumeracion_Clientes = New Numeracion_ClientesDataTable()
        MyBase.Tables.Add(Me.tableNumeracion_Clientes)
    End Sub

    Public Delegate Sub Numeracion_ClientesRowChangeEventHandler(ByVal sender As Object, ByVal e As Numeracion_ClientesRowChangeEvent)

    Partial Public Class Numeracion_ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Numeracion_ClientesRow)
        Private columnTipo As Global.System.Data.DataColumn
        Private columnCliente_Inicial As Global.System.Data.DataColumn
        Private columnCliente_Final As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Numeracion_Clientes"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Cliente_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_Inicial
            End Get
        End Property

        Public ReadOnly Property Cliente_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_Final
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Numeracion_ClientesRow
            Get
                Return CType(Me.Rows(index),Numeracion_ClientesRow)
            End Get
        End Property

        Public Event Numeracion_ClientesRowChanging As Numeracion_ClientesRowChangeEventHandler

        Public Event Numeracion_ClientesRowChanged As Numeracion_ClientesRowChangeEventHandler

        Public Event Numeracion_ClientesRowDeleting As Numeracion_ClientesRowChangeEventHandler

        Public Event Numeracion_ClientesRowDeleted As Numeracion_ClientesRowChangeEventHandler

        Public Overloads Sub AddNumeracion_ClientesRow(ByVal row As Numeracion_ClientesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddNumeracion_ClientesRow(ByVal Tipo As Decimal, ByVal Cliente_Inicial As Decimal, ByVal Cliente_Final As Decimal) As Numeracion_ClientesRow
            Dim rowNumeracion_ClientesRow As Numeracion_ClientesRow = CType(Me.NewRow,Numeracion_ClientesRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Cliente_Inicial, Cliente_Final}
            rowNumeracion_ClientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNumeracion_ClientesRow)
            Return rowNumeracion_ClientesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Numeracion_ClientesDataTable = CType(MyBase.Clone,Numeracion_ClientesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Numeracion_ClientesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCliente_Inicial = MyBase.Columns("Cliente_Inicial")
            Me.columnCliente_Final = MyBase.Columns("Cliente_Final")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCliente_Inicial = New Global.System.Data.DataColumn("Cliente_Inicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Inicial)
            Me.columnCliente_Final = New Global.System.Data.DataColumn("Cliente_Final", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente_Final)
        End Sub

        Public Function NewNumeracion_ClientesRow() As Numeracion_ClientesRow
            Return CType(Me.NewRow,Numeracion_ClientesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Numeracion_ClientesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Numeracion_ClientesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Numeracion_ClientesRowChanged(Me, New Numeracion_ClientesRowChangeEvent(CType(e.Row,Numeracion_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Numeracion_ClientesRowChanging(Me, New Numeracion_ClientesRowChangeEvent(CType(e.Row,Numeracion_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Numeracion_ClientesRowDeleted(Me, New Numeracion_ClientesRowChangeEvent(CType(e.Row,Numeracion_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Numeracion_ClientesRowDeleting(Me, New Numeracion_ClientesRowChangeEvent(CType(e.Row,Numeracion_ClientesRow), e.Action))
        End Sub

        Public Sub RemoveNumeracion_ClientesRow(ByVal row As Numeracion_ClientesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Numeracion_ClientesRow
        Inherits Global.System.Data.DataRow
        Private tableNumeracion_Clientes As Numeracion_ClientesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNumeracion_Clientes = CType(Me.Table,Numeracion_ClientesDataTable)
        End Sub

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNumeracion_Clientes.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Numeracion_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNumeracion_Clientes.TipoColumn) = value
            End Set
        End Property

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableNumeracion_Clientes.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableNumeracion_Clientes.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Cliente_Inicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNumeracion_Clientes.Cliente_InicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_Inicial' in table 'Numeracion_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNumeracion_Clientes.Cliente_InicialColumn) = value
            End Set
        End Property

        Public Function IsCliente_InicialNull() As Boolean
            Return Me.IsNull(Me.tableNumeracion_Clientes.Cliente_InicialColumn)
        End Function

        Public Sub SetCliente_InicialNull()
            Me(Me.tableNumeracion_Clientes.Cliente_InicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Property Cliente_Final() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNumeracion_Clientes.Cliente_FinalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_Final' in table 'Numeracion_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNumeracion_Clientes.Cliente_FinalColumn) = value
            End Set
        End Property

        Public Function IsCliente_FinalNull() As Boolean
            Return Me.IsNull(Me.tableNumeracion_Clientes.Cliente_FinalColumn)
        End Function

        Public Sub SetCliente_FinalNull()
            Me(Me.tableNumeracion_Clientes.Cliente_FinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Numeracion_ClientesRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As Numeracion_ClientesRow
        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Numeracion_ClientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Numeracion_ClientesRow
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
