Option Strict Off
Option Explicit On

' Typed DataSet DsReservasHosteleria: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsReservasHosteleria
    Inherits Global.System.Data.DataSet

    Private tableReservas_Hosteleria As Reservas_HosteleriaDataTable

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
    Public ReadOnly Property Reservas_Hosteleria() As Reservas_HosteleriaDataTable
        Get
            Return Me.tableReservas_Hosteleria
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
        Dim cln As DsReservasHosteleria = CType(MyBase.Clone,DsReservasHosteleria)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableReservas_Hosteleria = CType(MyBase.Tables("Reservas_Hosteleria"),Reservas_HosteleriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReservas_Hosteleria) Is Nothing) Then
                Me.tableReservas_Hosteleria.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsReservasHosteleria"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsReservasHosteleria.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableReservas_Hosteleria = New Reservas_HosteleriaDataTable()
        MyBase.Tables.Add(Me.tableReservas_Hosteleria)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Reservas_HosteleriaRowChangeEventHandler(ByVal sender As Object, ByVal e As Reservas_HosteleriaRowChangeEvent)

    Partial Public Class Reservas_HosteleriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Reservas_HosteleriaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFechaQueHacemosLaReserva As Global.System.Data.DataColumn

        Private columnComida As Global.System.Data.DataColumn

        Private columnCena As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnTelefono_Cliente As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnCantidadMesasDe_2 As Global.System.Data.DataColumn

        Private columnCantidadMesasDe_4 As Global.System.Data.DataColumn

        Private columnCantidadMesasDe_5 As Global.System.Data.DataColumn

        Private columnCantidadMesasDe_6 As Global.System.Data.DataColumn

        Private columnCantidadMesasDe_8 As Global.System.Data.DataColumn

        Private columnCantidadMesasDe_10 As Global.System.Data.DataColumn

        Private columnNotas As Global.System.Data.DataColumn

        Private columnFechaHora_Reserva As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnFechaSinHora_Reserva As Global.System.Data.DataColumn

        Private columnDescuento As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Reservas_Hosteleria"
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

        Public ReadOnly Property FechaQueHacemosLaReservaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaQueHacemosLaReserva
            End Get
        End Property

        Public ReadOnly Property ComidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComida
            End Get
        End Property

        Public ReadOnly Property CenaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCena
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property Telefono_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_Cliente
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property CantidadMesasDe_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMesasDe_2
            End Get
        End Property

        Public ReadOnly Property CantidadMesasDe_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMesasDe_4
            End Get
        End Property

        Public ReadOnly Property CantidadMesasDe_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMesasDe_5
            End Get
        End Property

        Public ReadOnly Property CantidadMesasDe_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMesasDe_6
            End Get
        End Property

        Public ReadOnly Property CantidadMesasDe_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMesasDe_8
            End Get
        End Property

        Public ReadOnly Property CantidadMesasDe_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMesasDe_10
            End Get
        End Property

        Public ReadOnly Property NotasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotas
            End Get
        End Property

        Public ReadOnly Property FechaHora_ReservaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaHora_Reserva
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property FechaSinHora_ReservaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSinHora_Reserva
            End Get
        End Property

        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Reservas_HosteleriaRow
            Get
                Return CType(Me.Rows(index),Reservas_HosteleriaRow)
            End Get
        End Property

        Public Event Reservas_HosteleriaRowChanging As Reservas_HosteleriaRowChangeEventHandler

        Public Event Reservas_HosteleriaRowChanged As Reservas_HosteleriaRowChangeEventHandler

        Public Event Reservas_HosteleriaRowDeleting As Reservas_HosteleriaRowChangeEventHandler

        Public Event Reservas_HosteleriaRowDeleted As Reservas_HosteleriaRowChangeEventHandler

        Public Overloads Sub AddReservas_HosteleriaRow(ByVal row As Reservas_HosteleriaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddReservas_HosteleriaRow(ByVal Codigo As Decimal, ByVal FechaQueHacemosLaReserva As Date, ByVal Comida As Boolean, ByVal Cena As Boolean, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Telefono_Cliente As String, ByVal Comensales As Decimal, ByVal CantidadMesasDe_2 As Decimal, ByVal CantidadMesasDe_4 As Decimal, ByVal CantidadMesasDe_5 As Decimal, ByVal CantidadMesasDe_6 As Decimal, ByVal CantidadMesasDe_8 As Decimal, ByVal CantidadMesasDe_10 As Decimal, ByVal Notas As String, ByVal FechaHora_Reserva As Date, ByVal Salon As Decimal, ByVal FechaSinHora_Reserva As Date, ByVal Descuento As Decimal) As Reservas_HosteleriaRow
            Dim rowReservas_HosteleriaRow As Reservas_HosteleriaRow = CType(Me.NewRow,Reservas_HosteleriaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, FechaQueHacemosLaReserva, Comida, Cena, Codigo_Cliente, Nombre_Cliente, Telefono_Cliente, Comensales, CantidadMesasDe_2, CantidadMesasDe_4, CantidadMesasDe_5, CantidadMesasDe_6, CantidadMesasDe_8, CantidadMesasDe_10, Notas, FechaHora_Reserva, Salon, FechaSinHora_Reserva, Descuento}
            rowReservas_HosteleriaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowReservas_HosteleriaRow)
            Return rowReservas_HosteleriaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Reservas_HosteleriaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Reservas_HosteleriaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Reservas_HosteleriaDataTable = CType(MyBase.Clone,Reservas_HosteleriaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Reservas_HosteleriaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFechaQueHacemosLaReserva = MyBase.Columns("FechaQueHacemosLaReserva")
            Me.columnComida = MyBase.Columns("Comida")
            Me.columnCena = MyBase.Columns("Cena")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnTelefono_Cliente = MyBase.Columns("Telefono_Cliente")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnCantidadMesasDe_2 = MyBase.Columns("CantidadMesasDe_2")
            Me.columnCantidadMesasDe_4 = MyBase.Columns("CantidadMesasDe_4")
            Me.columnCantidadMesasDe_5 = MyBase.Columns("CantidadMesasDe_5")
            Me.columnCantidadMesasDe_6 = MyBase.Columns("CantidadMesasDe_6")
            Me.columnCantidadMesasDe_8 = MyBase.Columns("CantidadMesasDe_8")
            Me.columnCantidadMesasDe_10 = MyBase.Columns("CantidadMesasDe_10")
            Me.columnNotas = MyBase.Columns("Notas")
            Me.columnFechaHora_Reserva = MyBase.Columns("FechaHora_Reserva")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnFechaSinHora_Reserva = MyBase.Columns("FechaSinHora_Reserva")
            Me.columnDescuento = MyBase.Columns("Descuento")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFechaQueHacemosLaReserva = New Global.System.Data.DataColumn("FechaQueHacemosLaReserva", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaQueHacemosLaReserva)
            Me.columnComida = New Global.System.Data.DataColumn("Comida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComida)
            Me.columnCena = New Global.System.Data.DataColumn("Cena", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCena)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnTelefono_Cliente = New Global.System.Data.DataColumn("Telefono_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_Cliente)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnCantidadMesasDe_2 = New Global.System.Data.DataColumn("CantidadMesasDe_2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMesasDe_2)
            Me.columnCantidadMesasDe_4 = New Global.System.Data.DataColumn("CantidadMesasDe_4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMesasDe_4)
            Me.columnCantidadMesasDe_5 = New Global.System.Data.DataColumn("CantidadMesasDe_5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMesasDe_5)
            Me.columnCantidadMesasDe_6 = New Global.System.Data.DataColumn("CantidadMesasDe_6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMesasDe_6)
            Me.columnCantidadMesasDe_8 = New Global.System.Data.DataColumn("CantidadMesasDe_8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMesasDe_8)
            Me.columnCantidadMesasDe_10 = New Global.System.Data.DataColumn("CantidadMesasDe_10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMesasDe_10)
            Me.columnNotas = New Global.System.Data.DataColumn("Notas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotas)
            Me.columnFechaHora_Reserva = New Global.System.Data.DataColumn("FechaHora_Reserva", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaHora_Reserva)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnFechaSinHora_Reserva = New Global.System.Data.DataColumn("FechaSinHora_Reserva", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSinHora_Reserva)
            Me.columnDescuento = New Global.System.Data.DataColumn("Descuento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuento)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewReservas_HosteleriaRow() As Reservas_HosteleriaRow
            Return CType(Me.NewRow,Reservas_HosteleriaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Reservas_HosteleriaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Reservas_HosteleriaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Reservas_HosteleriaRowChanged(Me, New Reservas_HosteleriaRowChangeEvent(CType(e.Row,Reservas_HosteleriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Reservas_HosteleriaRowChanging(Me, New Reservas_HosteleriaRowChangeEvent(CType(e.Row,Reservas_HosteleriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Reservas_HosteleriaRowDeleted(Me, New Reservas_HosteleriaRowChangeEvent(CType(e.Row,Reservas_HosteleriaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Reservas_HosteleriaRowDeleting(Me, New Reservas_HosteleriaRowChangeEvent(CType(e.Row,Reservas_HosteleriaRow), e.Action))
        End Sub

        Public Sub RemoveReservas_HosteleriaRow(ByVal row As Reservas_HosteleriaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Reservas_HosteleriaRow
        Inherits Global.System.Data.DataRow

        Private tableReservas_Hosteleria As Reservas_HosteleriaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReservas_Hosteleria = CType(Me.Table,Reservas_HosteleriaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Hosteleria.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Reservas_Hosteleria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Hosteleria.CodigoColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Hosteleria.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'Reservas_Hosteleria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Hosteleria.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Hosteleria.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'Reservas_Hosteleria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Hosteleria.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Hosteleria.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'Reservas_Hosteleria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Hosteleria.ComensalesColumn) = value
            End Set
        End Property

        Public Property Notas() As String
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Hosteleria.NotasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notas' in table 'Reservas_Hosteleria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Hosteleria.NotasColumn) = value
            End Set
        End Property

        Public Property FechaHora_Reserva() As Date
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Hosteleria.FechaHora_ReservaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaHora_Reserva' in table 'Reservas_Hosteleria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Hosteleria.FechaHora_ReservaColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Hosteleria.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Reservas_Hosteleria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Hosteleria.SalonColumn) = value
            End Set
        End Property

        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableReservas_Hosteleria.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuento' in table 'Reservas_Hosteleria' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableReservas_Hosteleria.DescuentoColumn) = value
            End Set
        End Property

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableReservas_Hosteleria.Nombre_ClienteColumn)
        End Function
    End Class

    Public Class Reservas_HosteleriaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Reservas_HosteleriaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Reservas_HosteleriaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Reservas_HosteleriaRow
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
