Option Strict Off
Option Explicit On

' Typed DataSet DsVisaHistorico: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsVisaHistorico
    Inherits Global.System.Data.DataSet

    Private tableVisa_Historico As Visa_HistoricoDataTable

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
    Public ReadOnly Property Visa_Historico() As Visa_HistoricoDataTable
        Get
            Return Me.tableVisa_Historico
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
        Dim cln As DsVisaHistorico = CType(MyBase.Clone,DsVisaHistorico)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableVisa_Historico = CType(MyBase.Tables("Visa_Historico"),Visa_HistoricoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVisa_Historico) Is Nothing) Then
                Me.tableVisa_Historico.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsVisaHistorico"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsVisaHistorico.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableVisa_Historico = New Visa_HistoricoDataTable()
        MyBase.Tables.Add(Me.tableVisa_Historico)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Visa_HistoricoRowChangeEventHandler(ByVal sender As Object, ByVal e As Visa_HistoricoRowChangeEvent)

    Partial Public Class Visa_HistoricoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Visa_HistoricoRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnMovimiento As Global.System.Data.DataColumn

        Private columnTipoOperacion As Global.System.Data.DataColumn

        Private columnComercio As Global.System.Data.DataColumn

        Private columnFechaTpv As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnAutorizacion As Global.System.Data.DataColumn

        Private columnOperacion As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnTarjeta As Global.System.Data.DataColumn

        Private columnPedirFirma As Global.System.Data.DataColumn

        Private columnModoAutorizacion As Global.System.Data.DataColumn

        Private columnARC As Global.System.Data.DataColumn

        Private columnModoEntrada As Global.System.Data.DataColumn

        Private columnModoVerificacion As Global.System.Data.DataColumn

        Private columnHCP As Global.System.Data.DataColumn

        Private columnAplicacion As Global.System.Data.DataColumn

        Private columnEtiquetaAplicacion As Global.System.Data.DataColumn

        Private columnReferencia As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnDevuelta As Global.System.Data.DataColumn

        Private columnTipoPasarela As Global.System.Data.DataColumn

        Private columnTipoTpvpc As Global.System.Data.DataColumn

        Private columnTelefono As Global.System.Data.DataColumn

        Private columnReferenciaDOC As Global.System.Data.DataColumn

        Private columnCentro As Global.System.Data.DataColumn

        Private columnNumSerieTerminal As Global.System.Data.DataColumn

        Private columnNomBanco As Global.System.Data.DataColumn

        Private columnNumSecuencia As Global.System.Data.DataColumn

        Private columnSesion As Global.System.Data.DataColumn

        Private columnAID As Global.System.Data.DataColumn

        Private columnContactless As Global.System.Data.DataColumn

        Private columnRTSId As Global.System.Data.DataColumn

        Private columnDCC As Global.System.Data.DataColumn

        Private columnLocalidad As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Visa_Historico"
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

        Public ReadOnly Property MovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovimiento
            End Get
        End Property

        Public ReadOnly Property TipoOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOperacion
            End Get
        End Property

        Public ReadOnly Property ComercioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComercio
            End Get
        End Property

        Public ReadOnly Property FechaTpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaTpv
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property AutorizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutorizacion
            End Get
        End Property

        Public ReadOnly Property OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperacion
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property TarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarjeta
            End Get
        End Property

        Public ReadOnly Property PedirFirmaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedirFirma
            End Get
        End Property

        Public ReadOnly Property ModoAutorizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoAutorizacion
            End Get
        End Property

        Public ReadOnly Property ARCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARC
            End Get
        End Property

        Public ReadOnly Property ModoEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoEntrada
            End Get
        End Property

        Public ReadOnly Property ModoVerificacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoVerificacion
            End Get
        End Property

        Public ReadOnly Property HCPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHCP
            End Get
        End Property

        Public ReadOnly Property AplicacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicacion
            End Get
        End Property

        Public ReadOnly Property EtiquetaAplicacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEtiquetaAplicacion
            End Get
        End Property

        Public ReadOnly Property ReferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property DevueltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevuelta
            End Get
        End Property

        Public ReadOnly Property TipoPasarelaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoPasarela
            End Get
        End Property

        Public ReadOnly Property TipoTpvpcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoTpvpc
            End Get
        End Property

        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property

        Public ReadOnly Property ReferenciaDOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferenciaDOC
            End Get
        End Property

        Public ReadOnly Property CentroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCentro
            End Get
        End Property

        Public ReadOnly Property NumSerieTerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSerieTerminal
            End Get
        End Property

        Public ReadOnly Property NomBancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomBanco
            End Get
        End Property

        Public ReadOnly Property NumSecuenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSecuencia
            End Get
        End Property

        Public ReadOnly Property SesionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSesion
            End Get
        End Property

        Public ReadOnly Property AIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAID
            End Get
        End Property

        Public ReadOnly Property ContactlessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactless
            End Get
        End Property

        Public ReadOnly Property RTSIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRTSId
            End Get
        End Property

        Public ReadOnly Property DCCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDCC
            End Get
        End Property

        Public ReadOnly Property LocalidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocalidad
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Visa_HistoricoRow
            Get
                Return CType(Me.Rows(index),Visa_HistoricoRow)
            End Get
        End Property

        Public Event Visa_HistoricoRowChanging As Visa_HistoricoRowChangeEventHandler

        Public Event Visa_HistoricoRowChanged As Visa_HistoricoRowChangeEventHandler

        Public Event Visa_HistoricoRowDeleting As Visa_HistoricoRowChangeEventHandler

        Public Event Visa_HistoricoRowDeleted As Visa_HistoricoRowChangeEventHandler

        Public Overloads Sub AddVisa_HistoricoRow(ByVal row As Visa_HistoricoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVisa_HistoricoRow(ByVal Terminal As Decimal, ByVal Movimiento As Decimal, ByVal TipoOperacion As Decimal, ByVal Comercio As String, ByVal FechaTpv As Date, ByVal Fecha As Date, ByVal Autorizacion As String, ByVal Operacion As String, ByVal Importe As Decimal, ByVal Tarjeta As String, ByVal PedirFirma As Boolean, ByVal ModoAutorizacion As String, ByVal ARC As String, ByVal ModoEntrada As String, ByVal ModoVerificacion As String, ByVal HCP As String, ByVal Aplicacion As String, ByVal EtiquetaAplicacion As String, ByVal Referencia As String, ByVal Empleado As Decimal, ByVal Devuelta As Boolean, ByVal TipoPasarela As Integer, ByVal TipoTpvpc As Integer, ByVal Telefono As String, ByVal ReferenciaDOC As String, ByVal Centro As String, ByVal NumSerieTerminal As String, ByVal NomBanco As String, ByVal NumSecuencia As String, ByVal Sesion As String, ByVal AID As String, ByVal Contactless As Boolean, ByVal RTSId As String, ByVal DCC As Boolean, ByVal Localidad As String) As Visa_HistoricoRow
            Dim rowVisa_HistoricoRow As Visa_HistoricoRow = CType(Me.NewRow,Visa_HistoricoRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Movimiento, TipoOperacion, Comercio, FechaTpv, Fecha, Autorizacion, Operacion, Importe, Tarjeta, PedirFirma, ModoAutorizacion, ARC, ModoEntrada, ModoVerificacion, HCP, Aplicacion, EtiquetaAplicacion, Referencia, Empleado, Devuelta, TipoPasarela, TipoTpvpc, Telefono, ReferenciaDOC, Centro, NumSerieTerminal, NomBanco, NumSecuencia, Sesion, AID, Contactless, RTSId, DCC, Localidad}
            rowVisa_HistoricoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVisa_HistoricoRow)
            Return rowVisa_HistoricoRow
        End Function

        Public Function FindByMovimientoTerminal(ByVal Movimiento As Decimal, ByVal Terminal As Decimal) As Visa_HistoricoRow
            Return CType(Me.Rows.Find(New Object() {Movimiento, Terminal}),Visa_HistoricoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Visa_HistoricoDataTable = CType(MyBase.Clone,Visa_HistoricoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Visa_HistoricoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnMovimiento = MyBase.Columns("Movimiento")
            Me.columnTipoOperacion = MyBase.Columns("TipoOperacion")
            Me.columnComercio = MyBase.Columns("Comercio")
            Me.columnFechaTpv = MyBase.Columns("FechaTpv")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnAutorizacion = MyBase.Columns("Autorizacion")
            Me.columnOperacion = MyBase.Columns("Operacion")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnTarjeta = MyBase.Columns("Tarjeta")
            Me.columnPedirFirma = MyBase.Columns("PedirFirma")
            Me.columnModoAutorizacion = MyBase.Columns("ModoAutorizacion")
            Me.columnARC = MyBase.Columns("ARC")
            Me.columnModoEntrada = MyBase.Columns("ModoEntrada")
            Me.columnModoVerificacion = MyBase.Columns("ModoVerificacion")
            Me.columnHCP = MyBase.Columns("HCP")
            Me.columnAplicacion = MyBase.Columns("Aplicacion")
            Me.columnEtiquetaAplicacion = MyBase.Columns("EtiquetaAplicacion")
            Me.columnReferencia = MyBase.Columns("Referencia")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnDevuelta = MyBase.Columns("Devuelta")
            Me.columnTipoPasarela = MyBase.Columns("TipoPasarela")
            Me.columnTipoTpvpc = MyBase.Columns("TipoTpvpc")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnReferenciaDOC = MyBase.Columns("ReferenciaDOC")
            Me.columnCentro = MyBase.Columns("Centro")
            Me.columnNumSerieTerminal = MyBase.Columns("NumSerieTerminal")
            Me.columnNomBanco = MyBase.Columns("NomBanco")
            Me.columnNumSecuencia = MyBase.Columns("NumSecuencia")
            Me.columnSesion = MyBase.Columns("Sesion")
            Me.columnAID = MyBase.Columns("AID")
            Me.columnContactless = MyBase.Columns("Contactless")
            Me.columnRTSId = MyBase.Columns("RTSId")
            Me.columnDCC = MyBase.Columns("DCC")
            Me.columnLocalidad = MyBase.Columns("Localidad")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnMovimiento = New Global.System.Data.DataColumn("Movimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMovimiento)
            Me.columnTipoOperacion = New Global.System.Data.DataColumn("TipoOperacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoOperacion)
            Me.columnComercio = New Global.System.Data.DataColumn("Comercio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComercio)
            Me.columnFechaTpv = New Global.System.Data.DataColumn("FechaTpv", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaTpv)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnAutorizacion = New Global.System.Data.DataColumn("Autorizacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutorizacion)
            Me.columnOperacion = New Global.System.Data.DataColumn("Operacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperacion)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnTarjeta = New Global.System.Data.DataColumn("Tarjeta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarjeta)
            Me.columnPedirFirma = New Global.System.Data.DataColumn("PedirFirma", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPedirFirma)
            Me.columnModoAutorizacion = New Global.System.Data.DataColumn("ModoAutorizacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoAutorizacion)
            Me.columnARC = New Global.System.Data.DataColumn("ARC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARC)
            Me.columnModoEntrada = New Global.System.Data.DataColumn("ModoEntrada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoEntrada)
            Me.columnModoVerificacion = New Global.System.Data.DataColumn("ModoVerificacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoVerificacion)
            Me.columnHCP = New Global.System.Data.DataColumn("HCP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHCP)
            Me.columnAplicacion = New Global.System.Data.DataColumn("Aplicacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAplicacion)
            Me.columnEtiquetaAplicacion = New Global.System.Data.DataColumn("EtiquetaAplicacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEtiquetaAplicacion)
            Me.columnReferencia = New Global.System.Data.DataColumn("Referencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferencia)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnDevuelta = New Global.System.Data.DataColumn("Devuelta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDevuelta)
            Me.columnTipoPasarela = New Global.System.Data.DataColumn("TipoPasarela", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoPasarela)
            Me.columnTipoTpvpc = New Global.System.Data.DataColumn("TipoTpvpc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoTpvpc)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnReferenciaDOC = New Global.System.Data.DataColumn("ReferenciaDOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferenciaDOC)
            Me.columnCentro = New Global.System.Data.DataColumn("Centro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCentro)
            Me.columnNumSerieTerminal = New Global.System.Data.DataColumn("NumSerieTerminal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSerieTerminal)
            Me.columnNomBanco = New Global.System.Data.DataColumn("NomBanco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomBanco)
            Me.columnNumSecuencia = New Global.System.Data.DataColumn("NumSecuencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSecuencia)
            Me.columnSesion = New Global.System.Data.DataColumn("Sesion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSesion)
            Me.columnAID = New Global.System.Data.DataColumn("AID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAID)
            Me.columnContactless = New Global.System.Data.DataColumn("Contactless", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactless)
            Me.columnRTSId = New Global.System.Data.DataColumn("RTSId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRTSId)
            Me.columnDCC = New Global.System.Data.DataColumn("DCC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDCC)
            Me.columnLocalidad = New Global.System.Data.DataColumn("Localidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalidad)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMovimiento, Me.columnTerminal}, true))
            Me.columnMovimiento.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewVisa_HistoricoRow() As Visa_HistoricoRow
            Return CType(Me.NewRow,Visa_HistoricoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Visa_HistoricoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Visa_HistoricoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Visa_HistoricoRowChanged(Me, New Visa_HistoricoRowChangeEvent(CType(e.Row,Visa_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Visa_HistoricoRowChanging(Me, New Visa_HistoricoRowChangeEvent(CType(e.Row,Visa_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Visa_HistoricoRowDeleted(Me, New Visa_HistoricoRowChangeEvent(CType(e.Row,Visa_HistoricoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Visa_HistoricoRowDeleting(Me, New Visa_HistoricoRowChangeEvent(CType(e.Row,Visa_HistoricoRow), e.Action))
        End Sub

        Public Sub RemoveVisa_HistoricoRow(ByVal row As Visa_HistoricoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Visa_HistoricoRow
        Inherits Global.System.Data.DataRow

        Private tableVisa_Historico As Visa_HistoricoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVisa_Historico = CType(Me.Table,Visa_HistoricoDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.TerminalColumn) = value
            End Set
        End Property

        Public Property TipoOperacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.TipoOperacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoOperacion' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.TipoOperacionColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.FechaColumn) = value
            End Set
        End Property

        Public Property Autorizacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.AutorizacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Autorizacion' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.AutorizacionColumn) = value
            End Set
        End Property

        Public Property Operacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.OperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operacion' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.OperacionColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.ImporteColumn) = value
            End Set
        End Property

        Public Property Tarjeta() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.TarjetaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarjeta' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.TarjetaColumn) = value
            End Set
        End Property

        Public Property Aplicacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.AplicacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicacion' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.AplicacionColumn) = value
            End Set
        End Property

        Public Property Referencia() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.ReferenciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.ReferenciaColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.EmpleadoColumn) = value
            End Set
        End Property

        Public Property TipoPasarela() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.TipoPasarelaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoPasarela' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.TipoPasarelaColumn) = value
            End Set
        End Property

        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.TelefonoColumn) = value
            End Set
        End Property

        Public Property ReferenciaDOC() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.ReferenciaDOCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReferenciaDOC' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.ReferenciaDOCColumn) = value
            End Set
        End Property

        Public Property Centro() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.CentroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Centro' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.CentroColumn) = value
            End Set
        End Property

        Public Property RTSId() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.RTSIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RTSId' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.RTSIdColumn) = value
            End Set
        End Property

        Public Property Localidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableVisa_Historico.LocalidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Localidad' in table 'Visa_Historico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVisa_Historico.LocalidadColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableVisa_Historico.TerminalColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableVisa_Historico.FechaColumn)
        End Function
    End Class

    Public Class Visa_HistoricoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Visa_HistoricoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Visa_HistoricoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Visa_HistoricoRow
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
