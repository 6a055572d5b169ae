Option Strict Off
Option Explicit On

' Typed DataSet DsHistoricoTraspasosMesas: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsHistoricoTraspasosMesas
    Inherits Global.System.Data.DataSet

    Private tableHistoricoTraspasosMesas As HistoricoTraspasosMesasDataTable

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
    Public ReadOnly Property HistoricoTraspasosMesas() As HistoricoTraspasosMesasDataTable
        Get
            Return Me.tableHistoricoTraspasosMesas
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
        Dim cln As DsHistoricoTraspasosMesas = CType(MyBase.Clone,DsHistoricoTraspasosMesas)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableHistoricoTraspasosMesas = CType(MyBase.Tables("HistoricoTraspasosMesas"),HistoricoTraspasosMesasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHistoricoTraspasosMesas) Is Nothing) Then
                Me.tableHistoricoTraspasosMesas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsHistoricoTraspasosMesas"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsHistoricoTraspasosMesas.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableHistoricoTraspasosMesas = New HistoricoTraspasosMesasDataTable()
        MyBase.Tables.Add(Me.tableHistoricoTraspasosMesas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub HistoricoTraspasosMesasRowChangeEventHandler(ByVal sender As Object, ByVal e As HistoricoTraspasosMesasRowChangeEvent)

    Partial Public Class HistoricoTraspasosMesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of HistoricoTraspasosMesasRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnTipo_Traspaso As Global.System.Data.DataColumn

        Private columnTipo_Comanda As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnSuplemento As Global.System.Data.DataColumn

        Private columnDto1_Importe As Global.System.Data.DataColumn

        Private columnTotal_Linea As Global.System.Data.DataColumn

        Private columnHora_Traspaso As Global.System.Data.DataColumn

        Private columnHora_Linea As Global.System.Data.DataColumn

        Private columnEmpleado_Traspaso As Global.System.Data.DataColumn

        Private columnEmpleado_Linea As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnNumero_Ticket_Aparcado As Global.System.Data.DataColumn

        Private columnTaburete As Global.System.Data.DataColumn

        Private columnEnviada_Imp_Aux As Global.System.Data.DataColumn

        Private columnComprobante_Emitido As Global.System.Data.DataColumn

        Private columnCreada_Handy As Global.System.Data.DataColumn

        Private columnAnulada_Handy As Global.System.Data.DataColumn

        Private columnMesa_Destino As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "HistoricoTraspasosMesas"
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

        Public ReadOnly Property Tipo_TraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Traspaso
            End Get
        End Property

        Public ReadOnly Property Tipo_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comanda
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property SuplementoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplemento
            End Get
        End Property

        Public ReadOnly Property Dto1_ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1_Importe
            End Get
        End Property

        Public ReadOnly Property Total_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Linea
            End Get
        End Property

        Public ReadOnly Property Hora_TraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Traspaso
            End Get
        End Property

        Public ReadOnly Property Hora_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Linea
            End Get
        End Property

        Public ReadOnly Property Empleado_TraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Traspaso
            End Get
        End Property

        Public ReadOnly Property Empleado_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Linea
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property Numero_Ticket_AparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ticket_Aparcado
            End Get
        End Property

        Public ReadOnly Property TabureteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaburete
            End Get
        End Property

        Public ReadOnly Property Enviada_Imp_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviada_Imp_Aux
            End Get
        End Property

        Public ReadOnly Property Comprobante_EmitidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComprobante_Emitido
            End Get
        End Property

        Public ReadOnly Property Creada_HandyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreada_Handy
            End Get
        End Property

        Public ReadOnly Property Anulada_HandyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulada_Handy
            End Get
        End Property

        Public ReadOnly Property Mesa_DestinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa_Destino
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As HistoricoTraspasosMesasRow
            Get
                Return CType(Me.Rows(index),HistoricoTraspasosMesasRow)
            End Get
        End Property

        Public Event HistoricoTraspasosMesasRowChanging As HistoricoTraspasosMesasRowChangeEventHandler

        Public Event HistoricoTraspasosMesasRowChanged As HistoricoTraspasosMesasRowChangeEventHandler

        Public Event HistoricoTraspasosMesasRowDeleting As HistoricoTraspasosMesasRowChangeEventHandler

        Public Event HistoricoTraspasosMesasRowDeleted As HistoricoTraspasosMesasRowChangeEventHandler

        Public Overloads Sub AddHistoricoTraspasosMesasRow(ByVal row As HistoricoTraspasosMesasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddHistoricoTraspasosMesasRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Tipo_Traspaso As Decimal, ByVal Tipo_Comanda As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Dto1_Importe As Decimal, ByVal Total_Linea As Decimal, ByVal Hora_Traspaso As Date, ByVal Hora_Linea As Date, ByVal Empleado_Traspaso As Decimal, ByVal Empleado_Linea As Decimal, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Numero_Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Enviada_Imp_Aux As Boolean, ByVal Comprobante_Emitido As Boolean, ByVal Creada_Handy As Boolean, ByVal Anulada_Handy As Boolean, ByVal Mesa_Destino As Decimal) As HistoricoTraspasosMesasRow
            Dim rowHistoricoTraspasosMesasRow As HistoricoTraspasosMesasRow = CType(Me.NewRow,HistoricoTraspasosMesasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Linea, Turno, Tipo_Traspaso, Tipo_Comanda, PLU, Descripcion, Unidades, Precio, Suplemento, Dto1_Importe, Total_Linea, Hora_Traspaso, Hora_Linea, Empleado_Traspaso, Empleado_Linea, Salon, Mesa, Numero_Ticket_Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Handy, Anulada_Handy, Mesa_Destino}
            rowHistoricoTraspasosMesasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowHistoricoTraspasosMesasRow)
            Return rowHistoricoTraspasosMesasRow
        End Function

        Public Function FindByFechaLineaTerminal(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Terminal As Decimal) As HistoricoTraspasosMesasRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Linea, Terminal}),HistoricoTraspasosMesasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HistoricoTraspasosMesasDataTable = CType(MyBase.Clone,HistoricoTraspasosMesasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HistoricoTraspasosMesasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnTipo_Traspaso = MyBase.Columns("Tipo_Traspaso")
            Me.columnTipo_Comanda = MyBase.Columns("Tipo_Comanda")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
            Me.columnDto1_Importe = MyBase.Columns("Dto1_Importe")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
            Me.columnHora_Traspaso = MyBase.Columns("Hora_Traspaso")
            Me.columnHora_Linea = MyBase.Columns("Hora_Linea")
            Me.columnEmpleado_Traspaso = MyBase.Columns("Empleado_Traspaso")
            Me.columnEmpleado_Linea = MyBase.Columns("Empleado_Linea")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnNumero_Ticket_Aparcado = MyBase.Columns("Numero_Ticket_Aparcado")
            Me.columnTaburete = MyBase.Columns("Taburete")
            Me.columnEnviada_Imp_Aux = MyBase.Columns("Enviada_Imp_Aux")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnCreada_Handy = MyBase.Columns("Creada_Handy")
            Me.columnAnulada_Handy = MyBase.Columns("Anulada_Handy")
            Me.columnMesa_Destino = MyBase.Columns("Mesa_Destino")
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
            Me.columnTipo_Traspaso = New Global.System.Data.DataColumn("Tipo_Traspaso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Traspaso)
            Me.columnTipo_Comanda = New Global.System.Data.DataColumn("Tipo_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comanda)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnSuplemento = New Global.System.Data.DataColumn("Suplemento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplemento)
            Me.columnDto1_Importe = New Global.System.Data.DataColumn("Dto1_Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1_Importe)
            Me.columnTotal_Linea = New Global.System.Data.DataColumn("Total_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Linea)
            Me.columnHora_Traspaso = New Global.System.Data.DataColumn("Hora_Traspaso", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Traspaso)
            Me.columnHora_Linea = New Global.System.Data.DataColumn("Hora_Linea", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Linea)
            Me.columnEmpleado_Traspaso = New Global.System.Data.DataColumn("Empleado_Traspaso", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Traspaso)
            Me.columnEmpleado_Linea = New Global.System.Data.DataColumn("Empleado_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Linea)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnNumero_Ticket_Aparcado = New Global.System.Data.DataColumn("Numero_Ticket_Aparcado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Ticket_Aparcado)
            Me.columnTaburete = New Global.System.Data.DataColumn("Taburete", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaburete)
            Me.columnEnviada_Imp_Aux = New Global.System.Data.DataColumn("Enviada_Imp_Aux", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnviada_Imp_Aux)
            Me.columnComprobante_Emitido = New Global.System.Data.DataColumn("Comprobante_Emitido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComprobante_Emitido)
            Me.columnCreada_Handy = New Global.System.Data.DataColumn("Creada_Handy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreada_Handy)
            Me.columnAnulada_Handy = New Global.System.Data.DataColumn("Anulada_Handy", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulada_Handy)
            Me.columnMesa_Destino = New Global.System.Data.DataColumn("Mesa_Destino", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa_Destino)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnLinea, Me.columnTerminal}, true))
            Me.columnFecha.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewHistoricoTraspasosMesasRow() As HistoricoTraspasosMesasRow
            Return CType(Me.NewRow,HistoricoTraspasosMesasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HistoricoTraspasosMesasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HistoricoTraspasosMesasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent HistoricoTraspasosMesasRowChanged(Me, New HistoricoTraspasosMesasRowChangeEvent(CType(e.Row,HistoricoTraspasosMesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent HistoricoTraspasosMesasRowChanging(Me, New HistoricoTraspasosMesasRowChangeEvent(CType(e.Row,HistoricoTraspasosMesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent HistoricoTraspasosMesasRowDeleted(Me, New HistoricoTraspasosMesasRowChangeEvent(CType(e.Row,HistoricoTraspasosMesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent HistoricoTraspasosMesasRowDeleting(Me, New HistoricoTraspasosMesasRowChangeEvent(CType(e.Row,HistoricoTraspasosMesasRow), e.Action))
        End Sub

        Public Sub RemoveHistoricoTraspasosMesasRow(ByVal row As HistoricoTraspasosMesasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class HistoricoTraspasosMesasRow
        Inherits Global.System.Data.DataRow

        Private tableHistoricoTraspasosMesas As HistoricoTraspasosMesasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableHistoricoTraspasosMesas = CType(Me.Table,HistoricoTraspasosMesasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.LineaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.TurnoColumn) = value
            End Set
        End Property

        Public Property Tipo_Traspaso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Tipo_TraspasoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Traspaso' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Tipo_TraspasoColumn) = value
            End Set
        End Property

        Public Property Tipo_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Tipo_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Comanda' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Tipo_ComandaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.PrecioColumn) = value
            End Set
        End Property

        Public Property Suplemento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.SuplementoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.SuplementoColumn) = value
            End Set
        End Property

        Public Property Dto1_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Dto1_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Importe' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Dto1_ImporteColumn) = value
            End Set
        End Property

        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Total_LineaColumn) = value
            End Set
        End Property

        Public Property Hora_Traspaso() As Date
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Hora_TraspasoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Traspaso' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Hora_TraspasoColumn) = value
            End Set
        End Property

        Public Property Empleado_Traspaso() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Empleado_TraspasoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Traspaso' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Empleado_TraspasoColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.SalonColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.MesaColumn) = value
            End Set
        End Property

        Public Property Numero_Ticket_Aparcado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Numero_Ticket_AparcadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ticket_Aparcado' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Numero_Ticket_AparcadoColumn) = value
            End Set
        End Property

        Public Property Taburete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.TabureteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taburete' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.TabureteColumn) = value
            End Set
        End Property

        Public Property Enviada_Imp_Aux() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Enviada_Imp_AuxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviada_Imp_Aux' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Enviada_Imp_AuxColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Creada_Handy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Creada_HandyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Creada_Handy' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Creada_HandyColumn) = value
            End Set
        End Property

        Public Property Mesa_Destino() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableHistoricoTraspasosMesas.Mesa_DestinoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa_Destino' in table 'HistoricoTraspasosMesas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableHistoricoTraspasosMesas.Mesa_DestinoColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableHistoricoTraspasosMesas.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableHistoricoTraspasosMesas.FechaColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableHistoricoTraspasosMesas.DescripcionColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableHistoricoTraspasosMesas.PrecioColumn)
        End Function
    End Class

    Public Class HistoricoTraspasosMesasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As HistoricoTraspasosMesasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As HistoricoTraspasosMesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As HistoricoTraspasosMesasRow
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
