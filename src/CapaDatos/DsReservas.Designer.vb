Option Strict Off
Option Explicit On

' Typed DataSet DsReservas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsReservas
    Inherits Global.System.Data.DataSet

    Private tableReservas_CabeceraConsulta As Reservas_CabeceraConsultaDataTable

    Private tableReservas_Cabecera As Reservas_CabeceraDataTable

    Private tableReservaXmesa As ReservaXmesaDataTable

    Private tableReservas_Productos As Reservas_ProductosDataTable

    Private relationFK_Reservas_Productos_Reservas_Cabecera As Global.System.Data.DataRelation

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
    Public ReadOnly Property Reservas_CabeceraConsulta() As Reservas_CabeceraConsultaDataTable
        Get
            Return Me.tableReservas_CabeceraConsulta
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reservas_Cabecera() As Reservas_CabeceraDataTable
        Get
            Return Me.tableReservas_Cabecera
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ReservaXmesa() As ReservaXmesaDataTable
        Get
            Return Me.tableReservaXmesa
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Reservas_Productos() As Reservas_ProductosDataTable
        Get
            Return Me.tableReservas_Productos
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
        Dim cln As DsReservas = CType(MyBase.Clone,DsReservas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableReservas_CabeceraConsulta = CType(MyBase.Tables("Reservas_CabeceraConsulta"),Reservas_CabeceraConsultaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservas_CabeceraConsulta) Is Nothing) Then
                Me.tableReservas_CabeceraConsulta.InitVars
            End If
        End If
        Me.tableReservas_Cabecera = CType(MyBase.Tables("Reservas_Cabecera"),Reservas_CabeceraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservas_Cabecera) Is Nothing) Then
                Me.tableReservas_Cabecera.InitVars
            End If
        End If
        Me.tableReservaXmesa = CType(MyBase.Tables("ReservaXmesa"),ReservaXmesaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservaXmesa) Is Nothing) Then
                Me.tableReservaXmesa.InitVars
            End If
        End If
        Me.tableReservas_Productos = CType(MyBase.Tables("Reservas_Productos"),Reservas_ProductosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservas_Productos) Is Nothing) Then
                Me.tableReservas_Productos.InitVars
            End If
        End If
        Me.relationFK_Reservas_Productos_Reservas_Cabecera = Me.Relations("FK_Reservas_Productos_Reservas_Cabecera")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsReservas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsReservas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReservas_CabeceraConsulta = New Reservas_CabeceraConsultaDataTable()
        MyBase.Tables.Add(Me.tableReservas_CabeceraConsulta)
        Me.tableReservas_Cabecera = New Reservas_CabeceraDataTable()
        MyBase.Tables.Add(Me.tableReservas_Cabecera)
        Me.tableReservas_Productos = New Reservas_ProductosDataTable()
        MyBase.Tables.Add(Me.tableReservas_Productos)
        Me.relationFK_Reservas_Productos_Reservas_Cabecera = New Global.System.Data.DataRelation("FK_Reservas_Productos_Reservas_Cabecera", New Global.System.Data.DataColumn() {Me.tableReservas_Cabecera.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableReservas_Productos.Codigo_ReservaColumn}, false)
        Me.Relations.Add(Me.relationFK_Reservas_Productos_Reservas_Cabecera)
        Me.tableReservaXmesa = New ReservaXmesaDataTable()
        MyBase.Tables.Add(Me.tableReservaXmesa)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Reservas_CabeceraConsultaRowChangeEventHandler(ByVal sender As Object, ByVal e As Reservas_CabeceraConsultaRowChangeEvent)

    Public Delegate Sub Reservas_CabeceraRowChangeEventHandler(ByVal sender As Object, ByVal e As Reservas_CabeceraRowChangeEvent)

    Public Delegate Sub Reservas_ProductosRowChangeEventHandler(ByVal sender As Object, ByVal e As Reservas_ProductosRowChangeEvent)

    Partial Public Class Reservas_CabeceraConsultaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Reservas_CabeceraConsultaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnDiaYHora As Global.System.Data.DataColumn

        Private columnCliente As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnNotas As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Reservas_CabeceraConsulta"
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

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property DiaYHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaYHora
            End Get
        End Property

        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property NotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Reservas_CabeceraConsultaRow
            Get
                Return CType(Me.Rows(index),Reservas_CabeceraConsultaRow)
            End Get
        End Property

        Public Event Reservas_CabeceraConsultaRowChanging As Reservas_CabeceraConsultaRowChangeEventHandler

        Public Event Reservas_CabeceraConsultaRowChanged As Reservas_CabeceraConsultaRowChangeEventHandler

        Public Event Reservas_CabeceraConsultaRowDeleting As Reservas_CabeceraConsultaRowChangeEventHandler

        Public Event Reservas_CabeceraConsultaRowDeleted As Reservas_CabeceraConsultaRowChangeEventHandler

        Public Overloads Sub AddReservas_CabeceraConsultaRow(ByVal row As Reservas_CabeceraConsultaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservas_CabeceraConsultaRow(ByVal Codigo As Decimal, ByVal Turno As Decimal, ByVal DiaYHora As Date, ByVal Cliente As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Comensales As Decimal, ByVal Salon As Decimal, ByVal Notas As String) As Reservas_CabeceraConsultaRow
            Dim rowReservas_CabeceraConsultaRow As Reservas_CabeceraConsultaRow = CType(Me.NewRow,Reservas_CabeceraConsultaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Turno, DiaYHora, Cliente, Telefono1, Telefono2, Comensales, Salon, Notas}
            rowReservas_CabeceraConsultaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservas_CabeceraConsultaRow)
            Return rowReservas_CabeceraConsultaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Reservas_CabeceraConsultaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Reservas_CabeceraConsultaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Reservas_CabeceraConsultaDataTable = CType(MyBase.Clone,Reservas_CabeceraConsultaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Reservas_CabeceraConsultaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnDiaYHora = MyBase.Columns("DiaYHora")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnNotas = MyBase.Columns("Notas")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnDiaYHora = New Global.System.Data.DataColumn("DiaYHora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaYHora)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnNotas = New Global.System.Data.DataColumn("Notas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewReservas_CabeceraConsultaRow() As Reservas_CabeceraConsultaRow
            Return CType(Me.NewRow,Reservas_CabeceraConsultaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Reservas_CabeceraConsultaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Reservas_CabeceraConsultaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Reservas_CabeceraConsultaRowChanged(Me, New Reservas_CabeceraConsultaRowChangeEvent(CType(e.Row,Reservas_CabeceraConsultaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Reservas_CabeceraConsultaRowChanging(Me, New Reservas_CabeceraConsultaRowChangeEvent(CType(e.Row,Reservas_CabeceraConsultaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Reservas_CabeceraConsultaRowDeleted(Me, New Reservas_CabeceraConsultaRowChangeEvent(CType(e.Row,Reservas_CabeceraConsultaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Reservas_CabeceraConsultaRowDeleting(Me, New Reservas_CabeceraConsultaRowChangeEvent(CType(e.Row,Reservas_CabeceraConsultaRow), e.Action))
        End Sub

        Public Sub RemoveReservas_CabeceraConsultaRow(ByVal row As Reservas_CabeceraConsultaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Reservas_CabeceraConsultaRow
        Inherits Global.System.Data.DataRow

        Private tableReservas_CabeceraConsulta As Reservas_CabeceraConsultaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservas_CabeceraConsulta = CType(Me.Table,Reservas_CabeceraConsultaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_CabeceraConsulta.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Reservas_CabeceraConsulta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_CabeceraConsulta.CodigoColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_CabeceraConsulta.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Reservas_CabeceraConsulta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_CabeceraConsulta.TurnoColumn) = value
            End Set
        End Property

        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_CabeceraConsulta.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente' in table 'Reservas_CabeceraConsulta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_CabeceraConsulta.ClienteColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_CabeceraConsulta.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'Reservas_CabeceraConsulta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_CabeceraConsulta.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_CabeceraConsulta.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Reservas_CabeceraConsulta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_CabeceraConsulta.Telefono2Column) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_CabeceraConsulta.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'Reservas_CabeceraConsulta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_CabeceraConsulta.ComensalesColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_CabeceraConsulta.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Reservas_CabeceraConsulta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_CabeceraConsulta.SalonColumn) = value
            End Set
        End Property

        Public Property Notas() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_CabeceraConsulta.NotasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notas' in table 'Reservas_CabeceraConsulta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_CabeceraConsulta.NotasColumn) = value
            End Set
        End Property
    End Class

    Public Class Reservas_CabeceraConsultaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Reservas_CabeceraConsultaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Reservas_CabeceraConsultaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Reservas_CabeceraConsultaRow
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

    Partial Public Class Reservas_CabeceraDataTable
        Inherits Global.System.Data.TypedTableBase(Of Reservas_CabeceraRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnDiaYHora As Global.System.Data.DataColumn

        Private columnCliente As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnNotas As Global.System.Data.DataColumn

        Private columnCodCliente As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Reservas_Cabecera"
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

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property DiaYHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaYHora
            End Get
        End Property

        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property NotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas
            End Get
        End Property

        Public ReadOnly Property CodClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliente
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Reservas_CabeceraRow
            Get
                Return CType(Me.Rows(index),Reservas_CabeceraRow)
            End Get
        End Property

        Public Event Reservas_CabeceraRowChanging As Reservas_CabeceraRowChangeEventHandler

        Public Event Reservas_CabeceraRowChanged As Reservas_CabeceraRowChangeEventHandler

        Public Event Reservas_CabeceraRowDeleting As Reservas_CabeceraRowChangeEventHandler

        Public Event Reservas_CabeceraRowDeleted As Reservas_CabeceraRowChangeEventHandler

        Public Overloads Sub AddReservas_CabeceraRow(ByVal row As Reservas_CabeceraRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservas_CabeceraRow(ByVal Codigo As Decimal, ByVal Turno As Decimal, ByVal DiaYHora As Date, ByVal Cliente As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Comensales As Decimal, ByVal Salon As Decimal, ByVal Notas As String, ByVal CodCliente As Decimal) As Reservas_CabeceraRow
            Dim rowReservas_CabeceraRow As Reservas_CabeceraRow = CType(Me.NewRow,Reservas_CabeceraRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Turno, DiaYHora, Cliente, Telefono1, Telefono2, Comensales, Salon, Notas, CodCliente}
            rowReservas_CabeceraRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservas_CabeceraRow)
            Return rowReservas_CabeceraRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Reservas_CabeceraRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Reservas_CabeceraRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Reservas_CabeceraDataTable = CType(MyBase.Clone,Reservas_CabeceraDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Reservas_CabeceraDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnDiaYHora = MyBase.Columns("DiaYHora")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnNotas = MyBase.Columns("Notas")
            Me.columnCodCliente = MyBase.Columns("CodCliente")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnDiaYHora = New Global.System.Data.DataColumn("DiaYHora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaYHora)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnNotas = New Global.System.Data.DataColumn("Notas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas)
            Me.columnCodCliente = New Global.System.Data.DataColumn("CodCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliente)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewReservas_CabeceraRow() As Reservas_CabeceraRow
            Return CType(Me.NewRow,Reservas_CabeceraRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Reservas_CabeceraRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Reservas_CabeceraRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Reservas_CabeceraRowChanged(Me, New Reservas_CabeceraRowChangeEvent(CType(e.Row,Reservas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Reservas_CabeceraRowChanging(Me, New Reservas_CabeceraRowChangeEvent(CType(e.Row,Reservas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Reservas_CabeceraRowDeleted(Me, New Reservas_CabeceraRowChangeEvent(CType(e.Row,Reservas_CabeceraRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Reservas_CabeceraRowDeleting(Me, New Reservas_CabeceraRowChangeEvent(CType(e.Row,Reservas_CabeceraRow), e.Action))
        End Sub

        Public Sub RemoveReservas_CabeceraRow(ByVal row As Reservas_CabeceraRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Reservas_CabeceraRow
        Inherits Global.System.Data.DataRow

        Private tableReservas_Cabecera As Reservas_CabeceraDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservas_Cabecera = CType(Me.Table,Reservas_CabeceraDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.CodigoColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.TurnoColumn) = value
            End Set
        End Property

        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.ClienteColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.Telefono2Column) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.ComensalesColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.SalonColumn) = value
            End Set
        End Property

        Public Property Notas() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.NotasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notas' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.NotasColumn) = value
            End Set
        End Property

        Public Property CodCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Cabecera.CodClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCliente' in table 'Reservas_Cabecera' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Cabecera.CodClienteColumn) = value
            End Set
        End Property
    End Class

    Public Class Reservas_CabeceraRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Reservas_CabeceraRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Reservas_CabeceraRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Reservas_CabeceraRow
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

    ''' <summary>
    ''' The reservations of each table (Mesa, of the salon Salon) that the reservation screens list.
    ''' </summary>
    Partial Public Class ReservaXmesaDataTable
        Inherits Global.System.Data.TypedTableBase(Of ReservaXmesaRow)

        Private columnMesa As Global.System.Data.DataColumn

        Private columnDescripcionSalon As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnDiaYHora As Global.System.Data.DataColumn

        Private columnCliente As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnNotas As Global.System.Data.DataColumn

        Private columnCodCliente As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "ReservaXmesa"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property DescripcionSalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionSalon
            End Get
        End Property

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property DiaYHoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiaYHora
            End Get
        End Property

        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property NotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas
            End Get
        End Property

        Public ReadOnly Property CodClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliente
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ReservaXmesaRow
            Get
                Return CType(Me.Rows(index),ReservaXmesaRow)
            End Get
        End Property

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ReservaXmesaDataTable = CType(MyBase.Clone,ReservaXmesaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ReservaXmesaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnDescripcionSalon = MyBase.Columns("DescripcionSalon")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnDiaYHora = MyBase.Columns("DiaYHora")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnNotas = MyBase.Columns("Notas")
            Me.columnCodCliente = MyBase.Columns("CodCliente")
        End Sub

        Private Sub InitClass()
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnDescripcionSalon = New Global.System.Data.DataColumn("DescripcionSalon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionSalon)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnDiaYHora = New Global.System.Data.DataColumn("DiaYHora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiaYHora)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnNotas = New Global.System.Data.DataColumn("Notas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas)
            Me.columnCodCliente = New Global.System.Data.DataColumn("CodCliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliente)
        End Sub

        Public Function NewReservaXmesaRow() As ReservaXmesaRow
            Return CType(Me.NewRow,ReservaXmesaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ReservaXmesaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ReservaXmesaRow)
        End Function
    End Class

    Partial Public Class ReservaXmesaRow
        Inherits Global.System.Data.DataRow

        Private tableReservaXmesa As ReservaXmesaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservaXmesa = CType(Me.Table,ReservaXmesaDataTable)
        End Sub

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.MesaColumn) = value
            End Set
        End Property

        Public Property DescripcionSalon() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.DescripcionSalonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionSalon' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.DescripcionSalonColumn) = value
            End Set
        End Property

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.CodigoColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.TurnoColumn) = value
            End Set
        End Property

        Public Property DiaYHora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.DiaYHoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiaYHora' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.DiaYHoraColumn) = value
            End Set
        End Property

        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.ClienteColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.Telefono2Column) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.ComensalesColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.SalonColumn) = value
            End Set
        End Property

        Public Property Notas() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.NotasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notas' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.NotasColumn) = value
            End Set
        End Property

        Public Property CodCliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservaXmesa.CodClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodCliente' in table 'ReservaXmesa' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservaXmesa.CodClienteColumn) = value
            End Set
        End Property
    End Class

    ' The products of a reservation (App.Sales's reservation screens; ArticuloMantenimiento checks an
    ' article against them).
    Partial Public Class Reservas_ProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Reservas_ProductosRow)

        Private columnCodigo_Reserva As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnCodigo_Articulo As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Reservas_Productos"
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

        Public ReadOnly Property Codigo_ReservaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Reserva
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property Codigo_ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Articulo
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Reservas_ProductosRow
            Get
                Return CType(Me.Rows(index),Reservas_ProductosRow)
            End Get
        End Property

        Public Event Reservas_ProductosRowChanging As Reservas_ProductosRowChangeEventHandler

        Public Event Reservas_ProductosRowChanged As Reservas_ProductosRowChangeEventHandler

        Public Event Reservas_ProductosRowDeleting As Reservas_ProductosRowChangeEventHandler

        Public Event Reservas_ProductosRowDeleted As Reservas_ProductosRowChangeEventHandler

        Public Overloads Sub AddReservas_ProductosRow(ByVal row As Reservas_ProductosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservas_ProductosRow(ByVal Codigo_Reserva As Decimal, ByVal Linea As Decimal, ByVal Codigo_Articulo As Decimal, ByVal Unidades As Decimal, ByVal Descripcion As String) As Reservas_ProductosRow
            Dim rowReservas_ProductosRow As Reservas_ProductosRow = CType(Me.NewRow,Reservas_ProductosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo_Reserva, Linea, Codigo_Articulo, Unidades, Descripcion}
            rowReservas_ProductosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservas_ProductosRow)
            Return rowReservas_ProductosRow
        End Function

        Public Function FindByCodigo_ReservaLinea(ByVal Codigo_Reserva As Decimal, ByVal Linea As Decimal) As Reservas_ProductosRow
            Return CType(Me.Rows.Find(New Object() {Codigo_Reserva, Linea}),Reservas_ProductosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Reservas_ProductosDataTable = CType(MyBase.Clone,Reservas_ProductosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Reservas_ProductosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo_Reserva = MyBase.Columns("Codigo_Reserva")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnCodigo_Articulo = MyBase.Columns("Codigo_Articulo")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo_Reserva = New Global.System.Data.DataColumn("Codigo_Reserva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Reserva)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnCodigo_Articulo = New Global.System.Data.DataColumn("Codigo_Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Articulo)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo_Reserva, Me.columnLinea}, true))
            Me.columnCodigo_Reserva.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewReservas_ProductosRow() As Reservas_ProductosRow
            Return CType(Me.NewRow,Reservas_ProductosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Reservas_ProductosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Reservas_ProductosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Reservas_ProductosRowChanged(Me, New Reservas_ProductosRowChangeEvent(CType(e.Row,Reservas_ProductosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Reservas_ProductosRowChanging(Me, New Reservas_ProductosRowChangeEvent(CType(e.Row,Reservas_ProductosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Reservas_ProductosRowDeleted(Me, New Reservas_ProductosRowChangeEvent(CType(e.Row,Reservas_ProductosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Reservas_ProductosRowDeleting(Me, New Reservas_ProductosRowChangeEvent(CType(e.Row,Reservas_ProductosRow), e.Action))
        End Sub

        Public Sub RemoveReservas_ProductosRow(ByVal row As Reservas_ProductosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Reservas_ProductosRow
        Inherits Global.System.Data.DataRow

        Private tableReservas_Productos As Reservas_ProductosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservas_Productos = CType(Me.Table,Reservas_ProductosDataTable)
        End Sub

        Public Property Codigo_Reserva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Productos.Codigo_ReservaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Reserva' in table 'Reservas_Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Productos.Codigo_ReservaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Productos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Reservas_Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Productos.LineaColumn) = value
            End Set
        End Property

        Public Property Codigo_Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Productos.Codigo_ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Articulo' in table 'Reservas_Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Productos.Codigo_ArticuloColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Productos.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Reservas_Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Productos.UnidadesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Productos.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Reservas_Productos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Productos.DescripcionColumn) = value
            End Set
        End Property

    End Class

    Public Class Reservas_ProductosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Reservas_ProductosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Reservas_ProductosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Reservas_ProductosRow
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
