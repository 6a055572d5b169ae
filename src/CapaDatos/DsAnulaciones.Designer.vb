Option Strict Off
Option Explicit On

' Typed DataSet DsAnulaciones: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsAnulaciones
    Inherits Global.System.Data.DataSet

    Private tableAnulaciones As AnulacionesDataTable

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
    Public ReadOnly Property Anulaciones() As AnulacionesDataTable
        Get
            Return Me.tableAnulaciones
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
        Dim cln As DsAnulaciones = CType(MyBase.Clone,DsAnulaciones)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableAnulaciones = CType(MyBase.Tables("Anulaciones"),AnulacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnulaciones) Is Nothing) Then
                Me.tableAnulaciones.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsAnulaciones"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsAnulaciones.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableAnulaciones = New AnulacionesDataTable()
        MyBase.Tables.Add(Me.tableAnulaciones)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub AnulacionesRowChangeEventHandler(ByVal sender As Object, ByVal e As AnulacionesRowChangeEvent)

    Partial Public Class AnulacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of AnulacionesRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnTipo_Anulacion As Global.System.Data.DataColumn

        Private columnTipo_Comanda As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnSuplemento As Global.System.Data.DataColumn

        Private columnDto1_Importe As Global.System.Data.DataColumn

        Private columnTotal_Linea As Global.System.Data.DataColumn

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

        Private columnMotivo As Global.System.Data.DataColumn

        Private columnVieneDeLaDivision As Global.System.Data.DataColumn

        Private columnVieneDeLaSeparacion As Global.System.Data.DataColumn

        Private columnNum_ReferenciaComanda As Global.System.Data.DataColumn

        Private columnNum_Documento As Global.System.Data.DataColumn

        Private columnSubmesa As Global.System.Data.DataColumn

        Private columnIva_Incluido As Global.System.Data.DataColumn

        Private columnPorcentaje_Iva As Global.System.Data.DataColumn

        Private columnSerieTpv As Global.System.Data.DataColumn

        Private columnNumeroDoc As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Anulaciones"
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

        Public ReadOnly Property MotivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo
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

        Public ReadOnly Property Iva_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Incluido
            End Get
        End Property

        Public ReadOnly Property Porcentaje_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentaje_Iva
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As AnulacionesRow
            Get
                Return CType(Me.Rows(index),AnulacionesRow)
            End Get
        End Property

        Public Event AnulacionesRowChanging As AnulacionesRowChangeEventHandler

        Public Event AnulacionesRowChanged As AnulacionesRowChangeEventHandler

        Public Event AnulacionesRowDeleting As AnulacionesRowChangeEventHandler

        Public Event AnulacionesRowDeleted As AnulacionesRowChangeEventHandler

        Public Overloads Sub AddAnulacionesRow(ByVal row As AnulacionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddAnulacionesRow(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Tipo_Anulacion As Decimal, ByVal Tipo_Comanda As Decimal, ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Precio As Decimal, ByVal Suplemento As Decimal, ByVal Dto1_Importe As Decimal, ByVal Total_Linea As Decimal, ByVal Hora_Anulacion As Date, ByVal Hora_Linea As Date, ByVal Empleado_Anulacion As Decimal, ByVal Empleado_Linea As Decimal, ByVal Salon As Decimal, ByVal Mesa As Decimal, ByVal Numero_Ticket_Aparcado As Decimal, ByVal Taburete As Decimal, ByVal Enviada_Imp_Aux As Boolean, ByVal Comprobante_Emitido As Boolean, ByVal Creada_Handy As Boolean, ByVal Anulada_Handy As Boolean, ByVal Motivo As String, ByVal VieneDeLaDivision As Boolean, ByVal VieneDeLaSeparacion As Boolean, ByVal Num_ReferenciaComanda As Decimal, ByVal Num_Documento As String, ByVal Submesa As Integer, ByVal Iva_Incluido As Boolean, ByVal Porcentaje_Iva As Decimal, ByVal SerieTpv As String, ByVal NumeroDoc As Decimal) As AnulacionesRow
            Dim rowAnulacionesRow As AnulacionesRow = CType(Me.NewRow,AnulacionesRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Linea, Turno, Tipo_Anulacion, Tipo_Comanda, PLU, Descripcion, Unidades, Precio, Suplemento, Dto1_Importe, Total_Linea, Hora_Anulacion, Hora_Linea, Empleado_Anulacion, Empleado_Linea, Salon, Mesa, Numero_Ticket_Aparcado, Taburete, Enviada_Imp_Aux, Comprobante_Emitido, Creada_Handy, Anulada_Handy, Motivo, VieneDeLaDivision, VieneDeLaSeparacion, Num_ReferenciaComanda, Num_Documento, Submesa, Iva_Incluido, Porcentaje_Iva, SerieTpv, NumeroDoc}
            rowAnulacionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAnulacionesRow)
            Return rowAnulacionesRow
        End Function

        Public Function FindByFechaLineaTerminal(ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Terminal As Decimal) As AnulacionesRow
            Return CType(Me.Rows.Find(New Object() {Fecha, Linea, Terminal}),AnulacionesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AnulacionesDataTable = CType(MyBase.Clone,AnulacionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AnulacionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnTipo_Anulacion = MyBase.Columns("Tipo_Anulacion")
            Me.columnTipo_Comanda = MyBase.Columns("Tipo_Comanda")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnSuplemento = MyBase.Columns("Suplemento")
            Me.columnDto1_Importe = MyBase.Columns("Dto1_Importe")
            Me.columnTotal_Linea = MyBase.Columns("Total_Linea")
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
            Me.columnMotivo = MyBase.Columns("Motivo")
            Me.columnVieneDeLaDivision = MyBase.Columns("VieneDeLaDivision")
            Me.columnVieneDeLaSeparacion = MyBase.Columns("VieneDeLaSeparacion")
            Me.columnNum_ReferenciaComanda = MyBase.Columns("Num_ReferenciaComanda")
            Me.columnNum_Documento = MyBase.Columns("Num_Documento")
            Me.columnSubmesa = MyBase.Columns("Submesa")
            Me.columnIva_Incluido = MyBase.Columns("Iva_Incluido")
            Me.columnPorcentaje_Iva = MyBase.Columns("Porcentaje_Iva")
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
            Me.columnMotivo = New Global.System.Data.DataColumn("Motivo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMotivo)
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
            Me.columnIva_Incluido = New Global.System.Data.DataColumn("Iva_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Incluido)
            Me.columnPorcentaje_Iva = New Global.System.Data.DataColumn("Porcentaje_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentaje_Iva)
            Me.columnSerieTpv = New Global.System.Data.DataColumn("SerieTpv", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerieTpv)
            Me.columnNumeroDoc = New Global.System.Data.DataColumn("NumeroDoc", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDoc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnFecha, Me.columnLinea, Me.columnTerminal}, true))
            Me.columnFecha.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewAnulacionesRow() As AnulacionesRow
            Return CType(Me.NewRow,AnulacionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AnulacionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AnulacionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AnulacionesRowChanged(Me, New AnulacionesRowChangeEvent(CType(e.Row,AnulacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AnulacionesRowChanging(Me, New AnulacionesRowChangeEvent(CType(e.Row,AnulacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AnulacionesRowDeleted(Me, New AnulacionesRowChangeEvent(CType(e.Row,AnulacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AnulacionesRowDeleting(Me, New AnulacionesRowChangeEvent(CType(e.Row,AnulacionesRow), e.Action))
        End Sub

        Public Sub RemoveAnulacionesRow(ByVal row As AnulacionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class AnulacionesRow
        Inherits Global.System.Data.DataRow

        Private tableAnulaciones As AnulacionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAnulaciones = CType(Me.Table,AnulacionesDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.LineaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.TurnoColumn) = value
            End Set
        End Property

        Public Property Tipo_Anulacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Tipo_AnulacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Anulacion' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Tipo_AnulacionColumn) = value
            End Set
        End Property

        Public Property Tipo_Comanda() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Tipo_ComandaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Comanda' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Tipo_ComandaColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.UnidadesColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.PrecioColumn) = value
            End Set
        End Property

        Public Property Suplemento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.SuplementoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplemento' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.SuplementoColumn) = value
            End Set
        End Property

        Public Property Dto1_Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Dto1_ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1_Importe' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Dto1_ImporteColumn) = value
            End Set
        End Property

        Public Property Total_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Total_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Linea' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Total_LineaColumn) = value
            End Set
        End Property

        Public Property Hora_Anulacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Hora_AnulacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Anulacion' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Hora_AnulacionColumn) = value
            End Set
        End Property

        Public Property Empleado_Anulacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Empleado_AnulacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Anulacion' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Empleado_AnulacionColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.SalonColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.MesaColumn) = value
            End Set
        End Property

        Public Property Numero_Ticket_Aparcado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Numero_Ticket_AparcadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ticket_Aparcado' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Numero_Ticket_AparcadoColumn) = value
            End Set
        End Property

        Public Property Taburete() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.TabureteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taburete' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.TabureteColumn) = value
            End Set
        End Property

        Public Property Enviada_Imp_Aux() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Enviada_Imp_AuxColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviada_Imp_Aux' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Enviada_Imp_AuxColumn) = value
            End Set
        End Property

        Public Property Comprobante_Emitido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Comprobante_EmitidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comprobante_Emitido' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Comprobante_EmitidoColumn) = value
            End Set
        End Property

        Public Property Creada_Handy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Creada_HandyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Creada_Handy' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Creada_HandyColumn) = value
            End Set
        End Property

        Public Property Motivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.MotivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.MotivoColumn) = value
            End Set
        End Property

        Public Property VieneDeLaDivision() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.VieneDeLaDivisionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VieneDeLaDivision' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.VieneDeLaDivisionColumn) = value
            End Set
        End Property

        Public Property VieneDeLaSeparacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.VieneDeLaSeparacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VieneDeLaSeparacion' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.VieneDeLaSeparacionColumn) = value
            End Set
        End Property

        Public Property Num_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Num_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Documento' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Num_DocumentoColumn) = value
            End Set
        End Property

        Public Property Submesa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.SubmesaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Submesa' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.SubmesaColumn) = value
            End Set
        End Property

        Public Property Iva_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Iva_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Incluido' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Iva_IncluidoColumn) = value
            End Set
        End Property

        Public Property Porcentaje_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.Porcentaje_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcentaje_Iva' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.Porcentaje_IvaColumn) = value
            End Set
        End Property

        Public Property SerieTpv() As String
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.SerieTpvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SerieTpv' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.SerieTpvColumn) = value
            End Set
        End Property

        Public Property NumeroDoc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAnulaciones.NumeroDocColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumeroDoc' in table 'Anulaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAnulaciones.NumeroDocColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableAnulaciones.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableAnulaciones.FechaColumn)
        End Function

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableAnulaciones.DescripcionColumn)
        End Function

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableAnulaciones.PrecioColumn)
        End Function
    End Class

    Public Class AnulacionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As AnulacionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As AnulacionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As AnulacionesRow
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
