Option Strict Off
Option Explicit On

' Typed DataSet DsAnulacionesAuxiliares: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsAnulacionesAuxiliares
    Inherits Global.System.Data.DataSet

    Private tableAnulaciones_Auxiliares As Anulaciones_AuxiliaresDataTable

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
    Public ReadOnly Property Anulaciones_Auxiliares() As Anulaciones_AuxiliaresDataTable
        Get
            Return Me.tableAnulaciones_Auxiliares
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
        Dim cln As DsAnulacionesAuxiliares = CType(MyBase.Clone,DsAnulacionesAuxiliares)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAnulaciones_Auxiliares = CType(MyBase.Tables("Anulaciones_Auxiliares"),Anulaciones_AuxiliaresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnulaciones_Auxiliares) Is Nothing) Then
                Me.tableAnulaciones_Auxiliares.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsAnulacionesAuxiliares"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsAnulacionesAuxiliares.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAnulaciones_Auxiliares = New Anulaciones_AuxiliaresDataTable()
        MyBase.Tables.Add(Me.tableAnulaciones_Auxiliares)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Anulaciones_AuxiliaresRowChangeEventHandler(ByVal sender As Object, ByVal e As Anulaciones_AuxiliaresRowChangeEvent)

    Partial Public Class Anulaciones_AuxiliaresDataTable
        Inherits Global.System.Data.TypedTableBase(Of Anulaciones_AuxiliaresRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnTipo_Anulacion As Global.System.Data.DataColumn

        Private columnTipo_Comanda As Global.System.Data.DataColumn

        Private columnTipo_Desglose As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnHora_Anulacion As Global.System.Data.DataColumn

        Private columnHora_Linea As Global.System.Data.DataColumn

        Private columnEmpleado_Anulacion As Global.System.Data.DataColumn

        Private columnEmpleado_Linea As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnNumero_Ticket_Aparcado As Global.System.Data.DataColumn

        Private columnTaburete As Global.System.Data.DataColumn

        Private columnEnviada_Imp_Aux As Global.System.Data.DataColumn

        Private columnComprobante_Emitido As Global.System.Data.DataColumn

        Private columnCreada_Handy As Global.System.Data.DataColumn

        Private columnAnulada_Handy As Global.System.Data.DataColumn

        Private columnVieneDeLaDivision As Global.System.Data.DataColumn

        Private columnVieneDeLaSeparacion As Global.System.Data.DataColumn

        Private columnNum_ReferenciaComanda As Global.System.Data.DataColumn

        Private columnNum_Documento As Global.System.Data.DataColumn

        Private columnSubmesa As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnSerieTpv As Global.System.Data.DataColumn

        Private columnNumeroDoc As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Anulaciones_Auxiliares"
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

        Public ReadOnly Property Tipo_AnulacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Anulacion
            End Get
        End Property

        Public ReadOnly Property Tipo_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comanda
            End Get
        End Property

        Public ReadOnly Property Tipo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose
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

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property Hora_AnulacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Anulacion
            End Get
        End Property

        Public ReadOnly Property Hora_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Linea
            End Get
        End Property

        Public ReadOnly Property Empleado_AnulacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Anulacion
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

        Public ReadOnly Property VieneDeLaDivisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVieneDeLaDivision
            End Get
        End Property

        Public ReadOnly Property VieneDeLaSeparacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVieneDeLaSeparacion
            End Get
        End Property

        Public ReadOnly Property Num_ReferenciaComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_ReferenciaComanda
            End Get
        End Property

        Public ReadOnly Property Num_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Documento
            End Get
        End Property

        Public ReadOnly Property SubmesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubmesa
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property SerieTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieTpv
            End Get
        End Property

        Public ReadOnly Property NumeroDocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDoc
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Anulaciones_AuxiliaresRow
            Get
                Return CType(Me.Rows(index),Anulaciones_AuxiliaresRow)
            End Get
        End Property

        Public Event Anulaciones_AuxiliaresRowChanging As Anulaciones_AuxiliaresRowChangeEventHandler

        Public Event Anulaciones_AuxiliaresRowChanged As Anulaciones_AuxiliaresRowChangeEventHandler

        Public Event Anulaciones_AuxiliaresRowDeleting As Anulaciones_AuxiliaresRowChangeEventHandler

        Public Event Anulaciones_AuxiliaresRowDeleted As Anulaciones_AuxiliaresRowChangeEventHandler

        Public Overloads Sub AddAnulaciones_AuxiliaresRow(ByVal row As Anulaciones_AuxiliaresRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAnulaciones_AuxiliaresRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Tipo_Anulacion As Decimal, ByVal Tipo_Comanda As Decimal, ByVal Tipo_Desglose As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Importe As Decimal, ByVal Hora_Anulacion As Date, ByVal Hora_Linea As Date, ByVal Empleado_Anulacion As Decimal, ByVal Empleado_Linea As Decimal, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Numero_Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Enviada_Imp_Aux As Boolean, ByVal Comprobante_Emitido As Boolean, ByVal Creada_Handy As Boolean, ByVal Anulada_Handy As Boolean, ByVal VieneDeLaDivision As Boolean, ByVal VieneDeLaSeparacion As Boolean, ByVal Num_ReferenciaComanda As Decimal, ByVal Num_Documento As String, ByVal Submesa As Integer, ByVal Total As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal) As Anulaciones_AuxiliaresRow
            Dim rowAnulaciones_AuxiliaresRow As Anulaciones_AuxiliaresRow = CType(Me.NewRow,Anulaciones_AuxiliaresRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Linea, Turno, Tipo_Anulacion, Tipo_Comanda, Tipo_Desglose, PLU, Descripcion, Unidades, Importe, Hora_Anulacion, Hora_Linea, Empleado_Anulacion, Empleado_Linea, Salon, Mesa, Numero_Ticket_Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Handy, Anulada_Handy, VieneDeLaDivision, VieneDeLaSeparacion, Num_ReferenciaComanda, Num_Documento, Submesa, Total, SerieTpv, NumeroDoc}
            rowAnulaciones_AuxiliaresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnulaciones_AuxiliaresRow)
            Return rowAnulaciones_AuxiliaresRow
        End Function

        Public Function FindByFechaLineaTerminal(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Terminal As Decimal) As Anulaciones_AuxiliaresRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Linea, Terminal}),Anulaciones_AuxiliaresRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Anulaciones_AuxiliaresDataTable = CType(MyBase.Clone,Anulaciones_AuxiliaresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Anulaciones_AuxiliaresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnTipo_Anulacion = MyBase.Columns("Tipo_Anulacion")
            Me.columnTipo_Comanda = MyBase.Columns("Tipo_Comanda")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnHora_Anulacion = MyBase.Columns("Hora_Anulacion")
            Me.columnHora_Linea = MyBase.Columns("Hora_Linea")
            Me.columnEmpleado_Anulacion = MyBase.Columns("Empleado_Anulacion")
            Me.columnEmpleado_Linea = MyBase.Columns("Empleado_Linea")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnNumero_Ticket_Aparcado = MyBase.Columns("Numero_Ticket_Aparcado")
            Me.columnTaburete = MyBase.Columns("Taburete")
            Me.columnEnviada_Imp_Aux = MyBase.Columns("Enviada_Imp_Aux")
            Me.columnComprobante_Emitido = MyBase.Columns("Comprobante_Emitido")
            Me.columnCreada_Handy = MyBase.Columns("Creada_Handy")
            Me.columnAnulada_Handy = MyBase.Columns("Anulada_Handy")
            Me.columnVieneDeLaDivision = MyBase.Columns("VieneDeLaDivision")
            Me.columnVieneDeLaSeparacion = MyBase.Columns("VieneDeLaSeparacion")
            Me.columnNum_ReferenciaComanda = MyBase.Columns("Num_ReferenciaComanda")
            Me.columnNum_Documento = MyBase.Columns("Num_Documento")
            Me.columnSubmesa = MyBase.Columns("Submesa")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnSerieTpv = MyBase.Columns("SerieTpv")
            Me.columnNumeroDoc = MyBase.Columns("NumeroDoc")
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
            Me.columnTipo_Anulacion = New Global.System.Data.DataColumn("Tipo_Anulacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Anulacion)
            Me.columnTipo_Comanda = New Global.System.Data.DataColumn("Tipo_Comanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comanda)
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnHora_Anulacion = New Global.System.Data.DataColumn("Hora_Anulacion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Anulacion)
            Me.columnHora_Linea = New Global.System.Data.DataColumn("Hora_Linea", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Linea)
            Me.columnEmpleado_Anulacion = New Global.System.Data.DataColumn("Empleado_Anulacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Anulacion)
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
            Me.columnVieneDeLaDivision = New Global.System.Data.DataColumn("VieneDeLaDivision", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVieneDeLaDivision)
            Me.columnVieneDeLaSeparacion = New Global.System.Data.DataColumn("VieneDeLaSeparacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVieneDeLaSeparacion)
            Me.columnNum_ReferenciaComanda = New Global.System.Data.DataColumn("Num_ReferenciaComanda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_ReferenciaComanda)
            Me.columnNum_Documento = New Global.System.Data.DataColumn("Num_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Documento)
            Me.columnSubmesa = New Global.System.Data.DataColumn("Submesa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubmesa)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnSerieTpv = New Global.System.Data.DataColumn("SerieTpv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieTpv)
            Me.columnNumeroDoc = New Global.System.Data.DataColumn("NumeroDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDoc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnLinea, Me.columnTerminal}, true))
            Me.columnFecha.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewAnulaciones_AuxiliaresRow() As Anulaciones_AuxiliaresRow
            Return CType(Me.NewRow,Anulaciones_AuxiliaresRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Anulaciones_AuxiliaresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Anulaciones_AuxiliaresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Anulaciones_AuxiliaresRowChanged(Me, New Anulaciones_AuxiliaresRowChangeEvent(CType(e.Row,Anulaciones_AuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Anulaciones_AuxiliaresRowChanging(Me, New Anulaciones_AuxiliaresRowChangeEvent(CType(e.Row,Anulaciones_AuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Anulaciones_AuxiliaresRowDeleted(Me, New Anulaciones_AuxiliaresRowChangeEvent(CType(e.Row,Anulaciones_AuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Anulaciones_AuxiliaresRowDeleting(Me, New Anulaciones_AuxiliaresRowChangeEvent(CType(e.Row,Anulaciones_AuxiliaresRow), e.Action))
        End Sub

        Public Sub RemoveAnulaciones_AuxiliaresRow(ByVal row As Anulaciones_AuxiliaresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Anulaciones_AuxiliaresRow
        Inherits Global.System.Data.DataRow

        Private tableAnulaciones_Auxiliares As Anulaciones_AuxiliaresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnulaciones_Auxiliares = CType(Me.Table,Anulaciones_AuxiliaresDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.LineaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.TurnoColumn) = value
            End Set
        End Property

        Public Property Tipo_Anulacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Tipo_AnulacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Anulacion' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Tipo_AnulacionColumn) = value
            End Set
        End Property

        Public Property Tipo_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Tipo_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Comanda' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Tipo_ComandaColumn) = value
            End Set
        End Property

        Public Property Tipo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Tipo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Tipo_DesgloseColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.UnidadesColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.ImporteColumn) = value
            End Set
        End Property

        Public Property Hora_Anulacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Hora_AnulacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Anulacion' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Hora_AnulacionColumn) = value
            End Set
        End Property

        Public Property Empleado_Anulacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Empleado_AnulacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Anulacion' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Empleado_AnulacionColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.SalonColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.MesaColumn) = value
            End Set
        End Property

        Public Property Numero_Ticket_Aparcado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Numero_Ticket_AparcadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ticket_Aparcado' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Numero_Ticket_AparcadoColumn) = value
            End Set
        End Property

        Public Property Taburete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.TabureteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taburete' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.TabureteColumn) = value
            End Set
        End Property

        Public Property Enviada_Imp_Aux() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Enviada_Imp_AuxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviada_Imp_Aux' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Enviada_Imp_AuxColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Creada_Handy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Creada_HandyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Creada_Handy' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Creada_HandyColumn) = value
            End Set
        End Property

        Public Property VieneDeLaDivision() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.VieneDeLaDivisionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VieneDeLaDivision' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.VieneDeLaDivisionColumn) = value
            End Set
        End Property

        Public Property VieneDeLaSeparacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.VieneDeLaSeparacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VieneDeLaSeparacion' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.VieneDeLaSeparacionColumn) = value
            End Set
        End Property

        Public Property Num_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.Num_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Documento' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.Num_DocumentoColumn) = value
            End Set
        End Property

        Public Property Submesa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.SubmesaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submesa' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.SubmesaColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.TotalColumn) = value
            End Set
        End Property

        Public Property SerieTpv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.SerieTpvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieTpv' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.SerieTpvColumn) = value
            End Set
        End Property

        Public Property NumeroDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones_Auxiliares.NumeroDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDoc' in table 'Anulaciones_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones_Auxiliares.NumeroDocColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableAnulaciones_Auxiliares.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableAnulaciones_Auxiliares.FechaColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAnulaciones_Auxiliares.DescripcionColumn)
        End Function
    End Class

    Public Class Anulaciones_AuxiliaresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Anulaciones_AuxiliaresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Anulaciones_AuxiliaresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Anulaciones_AuxiliaresRow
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
