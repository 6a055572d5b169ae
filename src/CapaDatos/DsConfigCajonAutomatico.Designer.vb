Option Strict Off
Option Explicit On

' Typed DataSet DsConfigCajonAutomatico: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConfigCajonAutomatico
    Inherits Global.System.Data.DataSet

    Private tableConfig_CajonAutomatico As Config_CajonAutomaticoDataTable

    Private tableConfig_CajonAutomatico_Lineas As Config_CajonAutomatico_LineasDataTable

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
    Public ReadOnly Property Config_CajonAutomatico() As Config_CajonAutomaticoDataTable
        Get
            Return Me.tableConfig_CajonAutomatico
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Config_CajonAutomatico_Lineas() As Config_CajonAutomatico_LineasDataTable
        Get
            Return Me.tableConfig_CajonAutomatico_Lineas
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
        Dim cln As DsConfigCajonAutomatico = CType(MyBase.Clone,DsConfigCajonAutomatico)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableConfig_CajonAutomatico = CType(MyBase.Tables("Config_CajonAutomatico"),Config_CajonAutomaticoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_CajonAutomatico) Is Nothing) Then
                Me.tableConfig_CajonAutomatico.InitVars
            End If
        End If
        Me.tableConfig_CajonAutomatico_Lineas = CType(MyBase.Tables("Config_CajonAutomatico_Lineas"),Config_CajonAutomatico_LineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConfig_CajonAutomatico_Lineas) Is Nothing) Then
                Me.tableConfig_CajonAutomatico_Lineas.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConfigCajonAutomatico"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConfigCajonAutomatico.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableConfig_CajonAutomatico = New Config_CajonAutomaticoDataTable()
        MyBase.Tables.Add(Me.tableConfig_CajonAutomatico)
        Me.tableConfig_CajonAutomatico_Lineas = New Config_CajonAutomatico_LineasDataTable()
        MyBase.Tables.Add(Me.tableConfig_CajonAutomatico_Lineas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Config_CajonAutomaticoRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_CajonAutomaticoRowChangeEvent)

    Public Delegate Sub Config_CajonAutomatico_LineasRowChangeEventHandler(ByVal sender As Object, ByVal e As Config_CajonAutomatico_LineasRowChangeEvent)

    Partial Public Class Config_CajonAutomaticoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_CajonAutomaticoRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnActivo As Global.System.Data.DataColumn

        Private columnFP_Manual As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnModoCobro As Global.System.Data.DataColumn

        Private columnPFN_Identificador As Global.System.Data.DataColumn

        Private columnCK_PortB As Global.System.Data.DataColumn

        Private columnCK_PortD As Global.System.Data.DataColumn

        Private columnCK_PortH As Global.System.Data.DataColumn

        Private columnCK_PortP As Global.System.Data.DataColumn

        Private columnConSeleccionPago As Global.System.Data.DataColumn

        Private columnCashGuardPort As Global.System.Data.DataColumn

        Private columnCashGuardLogin As Global.System.Data.DataColumn

        Private columnCashGuardPassword As Global.System.Data.DataColumn

        Private columnInfinity_FCC_IP As Global.System.Data.DataColumn

        Private columnInfinity_Events_IP As Global.System.Data.DataColumn

        Private columnInfinity_Events_Port As Global.System.Data.DataColumn

        Private columnCashCubeIP As Global.System.Data.DataColumn

        Private columnCashCubePort As Global.System.Data.DataColumn

        Private columnCConnectorIP As Global.System.Data.DataColumn

        Private columnCConnectorPort As Global.System.Data.DataColumn

        Private columnCConnectorPath As Global.System.Data.DataColumn

        Private columnCK2_IP As Global.System.Data.DataColumn

        Private columnCK2_Port1 As Global.System.Data.DataColumn

        Private columnCK2_Port2 As Global.System.Data.DataColumn

        Private columnSafePayIP As Global.System.Data.DataColumn

        Private columnSafePayPort As Global.System.Data.DataColumn

        Private columnSafePayLog As Global.System.Data.DataColumn

        Private columnSafePayLimit1 As Global.System.Data.DataColumn

        Private columnSafePayLimit2 As Global.System.Data.DataColumn

        Private columnBipProcessIP As Global.System.Data.DataColumn

        Private columnBipProcessPort As Global.System.Data.DataColumn

        Private columnBipProcessPath As Global.System.Data.DataColumn

        Private columnLimiteAntirroboPago As Global.System.Data.DataColumn

        Private columnLimiteAntirroboCambio As Global.System.Data.DataColumn

        Private columnBloquearTransfPago As Global.System.Data.DataColumn

        Private columnPayDeskIP As Global.System.Data.DataColumn

        Private columnPayDeskPort As Global.System.Data.DataColumn

        Private columnPayDeskCertificado As Global.System.Data.DataColumn

        Private columnPayDeskPassword As Global.System.Data.DataColumn

        Private columnCashPhenixIP As Global.System.Data.DataColumn

        Private columnCashPhenixPort As Global.System.Data.DataColumn

        Private columnCashPhenixPath As Global.System.Data.DataColumn

        Private columnMostrarEnVisor As Global.System.Data.DataColumn

        Private columnMostrarEnVisorLin1 As Global.System.Data.DataColumn

        Private columnMostrarEnVisorLin2 As Global.System.Data.DataColumn

        Private columnMostrarEnSegundaPantalla As Global.System.Data.DataColumn

        Private columnMostrarEnSegundaPantallaLin1 As Global.System.Data.DataColumn

        Private columnMostrarEnSegundaPantallaLin2 As Global.System.Data.DataColumn

        Private columnImaCashDirectorio As Global.System.Data.DataColumn

        Private columnPriorizarCantidadFondoCaja As Global.System.Data.DataColumn

        Private columnCantidadFondoCaja As Global.System.Data.DataColumn

        Private columnProsegurIP As Global.System.Data.DataColumn

        Private columnProsegurUser As Global.System.Data.DataColumn

        Private columnProsegurPassword As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_CajonAutomatico"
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

        Public ReadOnly Property ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivo
            End Get
        End Property

        Public ReadOnly Property FP_ManualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFP_Manual
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property ModoCobroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModoCobro
            End Get
        End Property

        Public ReadOnly Property PFN_IdentificadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPFN_Identificador
            End Get
        End Property

        Public ReadOnly Property CK_PortBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCK_PortB
            End Get
        End Property

        Public ReadOnly Property CK_PortDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCK_PortD
            End Get
        End Property

        Public ReadOnly Property CK_PortHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCK_PortH
            End Get
        End Property

        Public ReadOnly Property CK_PortPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCK_PortP
            End Get
        End Property

        Public ReadOnly Property ConSeleccionPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConSeleccionPago
            End Get
        End Property

        Public ReadOnly Property CashGuardPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashGuardPort
            End Get
        End Property

        Public ReadOnly Property CashGuardLoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashGuardLogin
            End Get
        End Property

        Public ReadOnly Property CashGuardPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashGuardPassword
            End Get
        End Property

        Public ReadOnly Property Infinity_FCC_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfinity_FCC_IP
            End Get
        End Property

        Public ReadOnly Property Infinity_Events_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfinity_Events_IP
            End Get
        End Property

        Public ReadOnly Property Infinity_Events_PortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInfinity_Events_Port
            End Get
        End Property

        Public ReadOnly Property CashCubeIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashCubeIP
            End Get
        End Property

        Public ReadOnly Property CashCubePortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashCubePort
            End Get
        End Property

        Public ReadOnly Property CConnectorIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCConnectorIP
            End Get
        End Property

        Public ReadOnly Property CConnectorPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCConnectorPort
            End Get
        End Property

        Public ReadOnly Property CConnectorPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCConnectorPath
            End Get
        End Property

        Public ReadOnly Property CK2_IPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCK2_IP
            End Get
        End Property

        Public ReadOnly Property CK2_Port1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCK2_Port1
            End Get
        End Property

        Public ReadOnly Property CK2_Port2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCK2_Port2
            End Get
        End Property

        Public ReadOnly Property SafePayIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSafePayIP
            End Get
        End Property

        Public ReadOnly Property SafePayPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSafePayPort
            End Get
        End Property

        Public ReadOnly Property SafePayLogColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSafePayLog
            End Get
        End Property

        Public ReadOnly Property SafePayLimit1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSafePayLimit1
            End Get
        End Property

        Public ReadOnly Property SafePayLimit2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSafePayLimit2
            End Get
        End Property

        Public ReadOnly Property BipProcessIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBipProcessIP
            End Get
        End Property

        Public ReadOnly Property BipProcessPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBipProcessPort
            End Get
        End Property

        Public ReadOnly Property BipProcessPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBipProcessPath
            End Get
        End Property

        Public ReadOnly Property LimiteAntirroboPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteAntirroboPago
            End Get
        End Property

        Public ReadOnly Property LimiteAntirroboCambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimiteAntirroboCambio
            End Get
        End Property

        Public ReadOnly Property BloquearTransfPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloquearTransfPago
            End Get
        End Property

        Public ReadOnly Property PayDeskIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDeskIP
            End Get
        End Property

        Public ReadOnly Property PayDeskPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDeskPort
            End Get
        End Property

        Public ReadOnly Property PayDeskCertificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDeskCertificado
            End Get
        End Property

        Public ReadOnly Property PayDeskPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDeskPassword
            End Get
        End Property

        Public ReadOnly Property CashPhenixIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPhenixIP
            End Get
        End Property

        Public ReadOnly Property CashPhenixPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPhenixPort
            End Get
        End Property

        Public ReadOnly Property CashPhenixPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCashPhenixPath
            End Get
        End Property

        Public ReadOnly Property MostrarEnVisorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarEnVisor
            End Get
        End Property

        Public ReadOnly Property MostrarEnVisorLin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarEnVisorLin1
            End Get
        End Property

        Public ReadOnly Property MostrarEnVisorLin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarEnVisorLin2
            End Get
        End Property

        Public ReadOnly Property MostrarEnSegundaPantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarEnSegundaPantalla
            End Get
        End Property

        Public ReadOnly Property MostrarEnSegundaPantallaLin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarEnSegundaPantallaLin1
            End Get
        End Property

        Public ReadOnly Property MostrarEnSegundaPantallaLin2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMostrarEnSegundaPantallaLin2
            End Get
        End Property

        Public ReadOnly Property ImaCashDirectorioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImaCashDirectorio
            End Get
        End Property

        Public ReadOnly Property PriorizarCantidadFondoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriorizarCantidadFondoCaja
            End Get
        End Property

        Public ReadOnly Property CantidadFondoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadFondoCaja
            End Get
        End Property

        Public ReadOnly Property ProsegurIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProsegurIP
            End Get
        End Property

        Public ReadOnly Property ProsegurUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProsegurUser
            End Get
        End Property

        Public ReadOnly Property ProsegurPasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProsegurPassword
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_CajonAutomaticoRow
            Get
                Return CType(Me.Rows(index),Config_CajonAutomaticoRow)
            End Get
        End Property

        Public Event Config_CajonAutomaticoRowChanging As Config_CajonAutomaticoRowChangeEventHandler

        Public Event Config_CajonAutomaticoRowChanged As Config_CajonAutomaticoRowChangeEventHandler

        Public Event Config_CajonAutomaticoRowDeleting As Config_CajonAutomaticoRowChangeEventHandler

        Public Event Config_CajonAutomaticoRowDeleted As Config_CajonAutomaticoRowChangeEventHandler

        Public Overloads Sub AddConfig_CajonAutomaticoRow(ByVal row As Config_CajonAutomaticoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_CajonAutomaticoRow(ByVal Terminal As Decimal, ByVal Activo As Boolean, ByVal FP_Manual As Decimal, ByVal Tipo As Decimal, ByVal ModoCobro As Decimal, ByVal PFN_Identificador As String, ByVal CK_PortB As Decimal, ByVal CK_PortD As Decimal, ByVal CK_PortH As Decimal, ByVal CK_PortP As Decimal, ByVal ConSeleccionPago As Boolean, ByVal CashGuardPort As Decimal, ByVal CashGuardLogin As String, ByVal CashGuardPassword As String, ByVal Infinity_FCC_IP As String, ByVal Infinity_Events_IP As String, ByVal Infinity_Events_Port As Decimal, ByVal CashCubeIP As String, ByVal CashCubePort As Decimal, ByVal CConnectorIP As String, ByVal CConnectorPort As Decimal, ByVal CConnectorPath As String, ByVal CK2_IP As String, ByVal CK2_Port1 As Decimal, ByVal CK2_Port2 As Decimal, ByVal SafePayIP As String, ByVal SafePayPort As Decimal, ByVal SafePayLog As Boolean, ByVal SafePayLimit1 As Decimal, ByVal SafePayLimit2 As Decimal, ByVal BipProcessIP As String, ByVal BipProcessPort As Decimal, ByVal BipProcessPath As String, ByVal LimiteAntirroboPago As Decimal, ByVal LimiteAntirroboCambio As Decimal, ByVal BloquearTransfPago As Boolean, ByVal PayDeskIP As String, ByVal PayDeskPort As Decimal, ByVal PayDeskCertificado As String, ByVal PayDeskPassword As String, ByVal CashPhenixIP As String, ByVal CashPhenixPort As Decimal, ByVal CashPhenixPath As String, ByVal MostrarEnVisor As Boolean, ByVal MostrarEnVisorLin1 As String, ByVal MostrarEnVisorLin2 As String, ByVal MostrarEnSegundaPantalla As Boolean, ByVal MostrarEnSegundaPantallaLin1 As String, ByVal MostrarEnSegundaPantallaLin2 As String, ByVal ImaCashDirectorio As String, ByVal PriorizarCantidadFondoCaja As Boolean, ByVal CantidadFondoCaja As Decimal, ByVal ProsegurIP As String, ByVal ProsegurUser As String, ByVal ProsegurPassword As String) As Config_CajonAutomaticoRow
            Dim rowConfig_CajonAutomaticoRow As Config_CajonAutomaticoRow = CType(Me.NewRow,Config_CajonAutomaticoRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Activo, FP_Manual, Tipo, ModoCobro, PFN_Identificador, CK_PortB, CK_PortD, CK_PortH, CK_PortP, ConSeleccionPago, CashGuardPort, CashGuardLogin, CashGuardPassword, Infinity_FCC_IP, Infinity_Events_IP, Infinity_Events_Port, CashCubeIP, CashCubePort, CConnectorIP, CConnectorPort, CConnectorPath, CK2_IP, CK2_Port1, CK2_Port2, SafePayIP, SafePayPort, SafePayLog, SafePayLimit1, SafePayLimit2, BipProcessIP, BipProcessPort, BipProcessPath, LimiteAntirroboPago, LimiteAntirroboCambio, BloquearTransfPago, PayDeskIP, PayDeskPort, PayDeskCertificado, PayDeskPassword, CashPhenixIP, CashPhenixPort, CashPhenixPath, MostrarEnVisor, MostrarEnVisorLin1, MostrarEnVisorLin2, MostrarEnSegundaPantalla, MostrarEnSegundaPantallaLin1, MostrarEnSegundaPantallaLin2, ImaCashDirectorio, PriorizarCantidadFondoCaja, CantidadFondoCaja, ProsegurIP, ProsegurUser, ProsegurPassword}
            rowConfig_CajonAutomaticoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_CajonAutomaticoRow)
            Return rowConfig_CajonAutomaticoRow
        End Function

        Public Function FindByTerminal(ByVal Terminal As Decimal) As Config_CajonAutomaticoRow
            Return CType(Me.Rows.Find(New Object() {Terminal}),Config_CajonAutomaticoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_CajonAutomaticoDataTable = CType(MyBase.Clone,Config_CajonAutomaticoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_CajonAutomaticoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnActivo = MyBase.Columns("Activo")
            Me.columnFP_Manual = MyBase.Columns("FP_Manual")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnModoCobro = MyBase.Columns("ModoCobro")
            Me.columnPFN_Identificador = MyBase.Columns("PFN_Identificador")
            Me.columnCK_PortB = MyBase.Columns("CK_PortB")
            Me.columnCK_PortD = MyBase.Columns("CK_PortD")
            Me.columnCK_PortH = MyBase.Columns("CK_PortH")
            Me.columnCK_PortP = MyBase.Columns("CK_PortP")
            Me.columnConSeleccionPago = MyBase.Columns("ConSeleccionPago")
            Me.columnCashGuardPort = MyBase.Columns("CashGuardPort")
            Me.columnCashGuardLogin = MyBase.Columns("CashGuardLogin")
            Me.columnCashGuardPassword = MyBase.Columns("CashGuardPassword")
            Me.columnInfinity_FCC_IP = MyBase.Columns("Infinity_FCC_IP")
            Me.columnInfinity_Events_IP = MyBase.Columns("Infinity_Events_IP")
            Me.columnInfinity_Events_Port = MyBase.Columns("Infinity_Events_Port")
            Me.columnCashCubeIP = MyBase.Columns("CashCubeIP")
            Me.columnCashCubePort = MyBase.Columns("CashCubePort")
            Me.columnCConnectorIP = MyBase.Columns("CConnectorIP")
            Me.columnCConnectorPort = MyBase.Columns("CConnectorPort")
            Me.columnCConnectorPath = MyBase.Columns("CConnectorPath")
            Me.columnCK2_IP = MyBase.Columns("CK2_IP")
            Me.columnCK2_Port1 = MyBase.Columns("CK2_Port1")
            Me.columnCK2_Port2 = MyBase.Columns("CK2_Port2")
            Me.columnSafePayIP = MyBase.Columns("SafePayIP")
            Me.columnSafePayPort = MyBase.Columns("SafePayPort")
            Me.columnSafePayLog = MyBase.Columns("SafePayLog")
            Me.columnSafePayLimit1 = MyBase.Columns("SafePayLimit1")
            Me.columnSafePayLimit2 = MyBase.Columns("SafePayLimit2")
            Me.columnBipProcessIP = MyBase.Columns("BipProcessIP")
            Me.columnBipProcessPort = MyBase.Columns("BipProcessPort")
            Me.columnBipProcessPath = MyBase.Columns("BipProcessPath")
            Me.columnLimiteAntirroboPago = MyBase.Columns("LimiteAntirroboPago")
            Me.columnLimiteAntirroboCambio = MyBase.Columns("LimiteAntirroboCambio")
            Me.columnBloquearTransfPago = MyBase.Columns("BloquearTransfPago")
            Me.columnPayDeskIP = MyBase.Columns("PayDeskIP")
            Me.columnPayDeskPort = MyBase.Columns("PayDeskPort")
            Me.columnPayDeskCertificado = MyBase.Columns("PayDeskCertificado")
            Me.columnPayDeskPassword = MyBase.Columns("PayDeskPassword")
            Me.columnCashPhenixIP = MyBase.Columns("CashPhenixIP")
            Me.columnCashPhenixPort = MyBase.Columns("CashPhenixPort")
            Me.columnCashPhenixPath = MyBase.Columns("CashPhenixPath")
            Me.columnMostrarEnVisor = MyBase.Columns("MostrarEnVisor")
            Me.columnMostrarEnVisorLin1 = MyBase.Columns("MostrarEnVisorLin1")
            Me.columnMostrarEnVisorLin2 = MyBase.Columns("MostrarEnVisorLin2")
            Me.columnMostrarEnSegundaPantalla = MyBase.Columns("MostrarEnSegundaPantalla")
            Me.columnMostrarEnSegundaPantallaLin1 = MyBase.Columns("MostrarEnSegundaPantallaLin1")
            Me.columnMostrarEnSegundaPantallaLin2 = MyBase.Columns("MostrarEnSegundaPantallaLin2")
            Me.columnImaCashDirectorio = MyBase.Columns("ImaCashDirectorio")
            Me.columnPriorizarCantidadFondoCaja = MyBase.Columns("PriorizarCantidadFondoCaja")
            Me.columnCantidadFondoCaja = MyBase.Columns("CantidadFondoCaja")
            Me.columnProsegurIP = MyBase.Columns("ProsegurIP")
            Me.columnProsegurUser = MyBase.Columns("ProsegurUser")
            Me.columnProsegurPassword = MyBase.Columns("ProsegurPassword")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnActivo = New Global.System.Data.DataColumn("Activo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActivo)
            Me.columnFP_Manual = New Global.System.Data.DataColumn("FP_Manual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFP_Manual)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnModoCobro = New Global.System.Data.DataColumn("ModoCobro", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModoCobro)
            Me.columnPFN_Identificador = New Global.System.Data.DataColumn("PFN_Identificador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPFN_Identificador)
            Me.columnCK_PortB = New Global.System.Data.DataColumn("CK_PortB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK_PortB)
            Me.columnCK_PortD = New Global.System.Data.DataColumn("CK_PortD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK_PortD)
            Me.columnCK_PortH = New Global.System.Data.DataColumn("CK_PortH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK_PortH)
            Me.columnCK_PortP = New Global.System.Data.DataColumn("CK_PortP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK_PortP)
            Me.columnConSeleccionPago = New Global.System.Data.DataColumn("ConSeleccionPago", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConSeleccionPago)
            Me.columnCashGuardPort = New Global.System.Data.DataColumn("CashGuardPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashGuardPort)
            Me.columnCashGuardLogin = New Global.System.Data.DataColumn("CashGuardLogin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashGuardLogin)
            Me.columnCashGuardPassword = New Global.System.Data.DataColumn("CashGuardPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashGuardPassword)
            Me.columnInfinity_FCC_IP = New Global.System.Data.DataColumn("Infinity_FCC_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfinity_FCC_IP)
            Me.columnInfinity_Events_IP = New Global.System.Data.DataColumn("Infinity_Events_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfinity_Events_IP)
            Me.columnInfinity_Events_Port = New Global.System.Data.DataColumn("Infinity_Events_Port", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInfinity_Events_Port)
            Me.columnCashCubeIP = New Global.System.Data.DataColumn("CashCubeIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashCubeIP)
            Me.columnCashCubePort = New Global.System.Data.DataColumn("CashCubePort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashCubePort)
            Me.columnCConnectorIP = New Global.System.Data.DataColumn("CConnectorIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCConnectorIP)
            Me.columnCConnectorPort = New Global.System.Data.DataColumn("CConnectorPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCConnectorPort)
            Me.columnCConnectorPath = New Global.System.Data.DataColumn("CConnectorPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCConnectorPath)
            Me.columnCK2_IP = New Global.System.Data.DataColumn("CK2_IP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK2_IP)
            Me.columnCK2_Port1 = New Global.System.Data.DataColumn("CK2_Port1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK2_Port1)
            Me.columnCK2_Port2 = New Global.System.Data.DataColumn("CK2_Port2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCK2_Port2)
            Me.columnSafePayIP = New Global.System.Data.DataColumn("SafePayIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSafePayIP)
            Me.columnSafePayPort = New Global.System.Data.DataColumn("SafePayPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSafePayPort)
            Me.columnSafePayLog = New Global.System.Data.DataColumn("SafePayLog", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSafePayLog)
            Me.columnSafePayLimit1 = New Global.System.Data.DataColumn("SafePayLimit1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSafePayLimit1)
            Me.columnSafePayLimit2 = New Global.System.Data.DataColumn("SafePayLimit2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSafePayLimit2)
            Me.columnBipProcessIP = New Global.System.Data.DataColumn("BipProcessIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBipProcessIP)
            Me.columnBipProcessPort = New Global.System.Data.DataColumn("BipProcessPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBipProcessPort)
            Me.columnBipProcessPath = New Global.System.Data.DataColumn("BipProcessPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBipProcessPath)
            Me.columnLimiteAntirroboPago = New Global.System.Data.DataColumn("LimiteAntirroboPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteAntirroboPago)
            Me.columnLimiteAntirroboCambio = New Global.System.Data.DataColumn("LimiteAntirroboCambio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimiteAntirroboCambio)
            Me.columnBloquearTransfPago = New Global.System.Data.DataColumn("BloquearTransfPago", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBloquearTransfPago)
            Me.columnPayDeskIP = New Global.System.Data.DataColumn("PayDeskIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDeskIP)
            Me.columnPayDeskPort = New Global.System.Data.DataColumn("PayDeskPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDeskPort)
            Me.columnPayDeskCertificado = New Global.System.Data.DataColumn("PayDeskCertificado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDeskCertificado)
            Me.columnPayDeskPassword = New Global.System.Data.DataColumn("PayDeskPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDeskPassword)
            Me.columnCashPhenixIP = New Global.System.Data.DataColumn("CashPhenixIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPhenixIP)
            Me.columnCashPhenixPort = New Global.System.Data.DataColumn("CashPhenixPort", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPhenixPort)
            Me.columnCashPhenixPath = New Global.System.Data.DataColumn("CashPhenixPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCashPhenixPath)
            Me.columnMostrarEnVisor = New Global.System.Data.DataColumn("MostrarEnVisor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEnVisor)
            Me.columnMostrarEnVisorLin1 = New Global.System.Data.DataColumn("MostrarEnVisorLin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEnVisorLin1)
            Me.columnMostrarEnVisorLin2 = New Global.System.Data.DataColumn("MostrarEnVisorLin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEnVisorLin2)
            Me.columnMostrarEnSegundaPantalla = New Global.System.Data.DataColumn("MostrarEnSegundaPantalla", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEnSegundaPantalla)
            Me.columnMostrarEnSegundaPantallaLin1 = New Global.System.Data.DataColumn("MostrarEnSegundaPantallaLin1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEnSegundaPantallaLin1)
            Me.columnMostrarEnSegundaPantallaLin2 = New Global.System.Data.DataColumn("MostrarEnSegundaPantallaLin2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMostrarEnSegundaPantallaLin2)
            Me.columnImaCashDirectorio = New Global.System.Data.DataColumn("ImaCashDirectorio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImaCashDirectorio)
            Me.columnPriorizarCantidadFondoCaja = New Global.System.Data.DataColumn("PriorizarCantidadFondoCaja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriorizarCantidadFondoCaja)
            Me.columnCantidadFondoCaja = New Global.System.Data.DataColumn("CantidadFondoCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadFondoCaja)
            Me.columnProsegurIP = New Global.System.Data.DataColumn("ProsegurIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProsegurIP)
            Me.columnProsegurUser = New Global.System.Data.DataColumn("ProsegurUser", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProsegurUser)
            Me.columnProsegurPassword = New Global.System.Data.DataColumn("ProsegurPassword", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProsegurPassword)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal}, true))
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_CajonAutomaticoRow() As Config_CajonAutomaticoRow
            Return CType(Me.NewRow,Config_CajonAutomaticoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_CajonAutomaticoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_CajonAutomaticoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_CajonAutomaticoRowChanged(Me, New Config_CajonAutomaticoRowChangeEvent(CType(e.Row,Config_CajonAutomaticoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_CajonAutomaticoRowChanging(Me, New Config_CajonAutomaticoRowChangeEvent(CType(e.Row,Config_CajonAutomaticoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_CajonAutomaticoRowDeleted(Me, New Config_CajonAutomaticoRowChangeEvent(CType(e.Row,Config_CajonAutomaticoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_CajonAutomaticoRowDeleting(Me, New Config_CajonAutomaticoRowChangeEvent(CType(e.Row,Config_CajonAutomaticoRow), e.Action))
        End Sub

        Public Sub RemoveConfig_CajonAutomaticoRow(ByVal row As Config_CajonAutomaticoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_CajonAutomaticoRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_CajonAutomatico As Config_CajonAutomaticoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_CajonAutomatico = CType(Me.Table,Config_CajonAutomaticoDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.TerminalColumn) = value
            End Set
        End Property

        Public Property Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activo' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.ActivoColumn) = value
            End Set
        End Property

        Public Property FP_Manual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.FP_ManualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FP_Manual' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.FP_ManualColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.TipoColumn) = value
            End Set
        End Property

        Public Property ModoCobro() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.ModoCobroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ModoCobro' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.ModoCobroColumn) = value
            End Set
        End Property

        Public Property PFN_Identificador() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.PFN_IdentificadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PFN_Identificador' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.PFN_IdentificadorColumn) = value
            End Set
        End Property

        Public Property CK_PortB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CK_PortBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CK_PortB' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CK_PortBColumn) = value
            End Set
        End Property

        Public Property CK_PortD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CK_PortDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CK_PortD' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CK_PortDColumn) = value
            End Set
        End Property

        Public Property CK_PortH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CK_PortHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CK_PortH' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CK_PortHColumn) = value
            End Set
        End Property

        Public Property CK_PortP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CK_PortPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CK_PortP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CK_PortPColumn) = value
            End Set
        End Property

        Public Property ConSeleccionPago() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.ConSeleccionPagoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConSeleccionPago' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.ConSeleccionPagoColumn) = value
            End Set
        End Property

        Public Property CashGuardPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CashGuardPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashGuardPort' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CashGuardPortColumn) = value
            End Set
        End Property

        Public Property CashGuardLogin() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CashGuardLoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashGuardLogin' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CashGuardLoginColumn) = value
            End Set
        End Property

        Public Property CashGuardPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CashGuardPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashGuardPassword' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CashGuardPasswordColumn) = value
            End Set
        End Property

        Public Property Infinity_FCC_IP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.Infinity_FCC_IPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Infinity_FCC_IP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.Infinity_FCC_IPColumn) = value
            End Set
        End Property

        Public Property Infinity_Events_IP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.Infinity_Events_IPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Infinity_Events_IP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.Infinity_Events_IPColumn) = value
            End Set
        End Property

        Public Property Infinity_Events_Port() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.Infinity_Events_PortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Infinity_Events_Port' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.Infinity_Events_PortColumn) = value
            End Set
        End Property

        Public Property CashCubeIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CashCubeIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashCubeIP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CashCubeIPColumn) = value
            End Set
        End Property

        Public Property CashCubePort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CashCubePortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashCubePort' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CashCubePortColumn) = value
            End Set
        End Property

        Public Property CConnectorIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CConnectorIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CConnectorIP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CConnectorIPColumn) = value
            End Set
        End Property

        Public Property CConnectorPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CConnectorPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CConnectorPort' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CConnectorPortColumn) = value
            End Set
        End Property

        Public Property CConnectorPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CConnectorPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CConnectorPath' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CConnectorPathColumn) = value
            End Set
        End Property

        Public Property CK2_IP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CK2_IPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CK2_IP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CK2_IPColumn) = value
            End Set
        End Property

        Public Property CK2_Port1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CK2_Port1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CK2_Port1' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CK2_Port1Column) = value
            End Set
        End Property

        Public Property CK2_Port2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CK2_Port2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CK2_Port2' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CK2_Port2Column) = value
            End Set
        End Property

        Public Property SafePayIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.SafePayIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SafePayIP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.SafePayIPColumn) = value
            End Set
        End Property

        Public Property SafePayPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.SafePayPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SafePayPort' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.SafePayPortColumn) = value
            End Set
        End Property

        Public Property SafePayLog() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.SafePayLogColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SafePayLog' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.SafePayLogColumn) = value
            End Set
        End Property

        Public Property BipProcessIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.BipProcessIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BipProcessIP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.BipProcessIPColumn) = value
            End Set
        End Property

        Public Property BipProcessPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.BipProcessPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BipProcessPort' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.BipProcessPortColumn) = value
            End Set
        End Property

        Public Property BipProcessPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.BipProcessPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BipProcessPath' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.BipProcessPathColumn) = value
            End Set
        End Property

        Public Property LimiteAntirroboPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.LimiteAntirroboPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimiteAntirroboPago' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.LimiteAntirroboPagoColumn) = value
            End Set
        End Property

        Public Property LimiteAntirroboCambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.LimiteAntirroboCambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimiteAntirroboCambio' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.LimiteAntirroboCambioColumn) = value
            End Set
        End Property

        Public Property PayDeskIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.PayDeskIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDeskIP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.PayDeskIPColumn) = value
            End Set
        End Property

        Public Property PayDeskPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.PayDeskPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDeskPort' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.PayDeskPortColumn) = value
            End Set
        End Property

        Public Property PayDeskCertificado() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.PayDeskCertificadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDeskCertificado' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.PayDeskCertificadoColumn) = value
            End Set
        End Property

        Public Property PayDeskPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.PayDeskPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayDeskPassword' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.PayDeskPasswordColumn) = value
            End Set
        End Property

        Public Property CashPhenixIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CashPhenixIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPhenixIP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CashPhenixIPColumn) = value
            End Set
        End Property

        Public Property CashPhenixPort() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CashPhenixPortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPhenixPort' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CashPhenixPortColumn) = value
            End Set
        End Property

        Public Property CashPhenixPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CashPhenixPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CashPhenixPath' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CashPhenixPathColumn) = value
            End Set
        End Property

        Public Property MostrarEnVisor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.MostrarEnVisorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarEnVisor' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.MostrarEnVisorColumn) = value
            End Set
        End Property

        Public Property MostrarEnVisorLin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.MostrarEnVisorLin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarEnVisorLin1' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.MostrarEnVisorLin1Column) = value
            End Set
        End Property

        Public Property MostrarEnVisorLin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.MostrarEnVisorLin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarEnVisorLin2' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.MostrarEnVisorLin2Column) = value
            End Set
        End Property

        Public Property MostrarEnSegundaPantalla() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.MostrarEnSegundaPantallaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarEnSegundaPantalla' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.MostrarEnSegundaPantallaColumn) = value
            End Set
        End Property

        Public Property MostrarEnSegundaPantallaLin1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.MostrarEnSegundaPantallaLin1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarEnSegundaPantallaLin1' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.MostrarEnSegundaPantallaLin1Column) = value
            End Set
        End Property

        Public Property MostrarEnSegundaPantallaLin2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.MostrarEnSegundaPantallaLin2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MostrarEnSegundaPantallaLin2' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.MostrarEnSegundaPantallaLin2Column) = value
            End Set
        End Property

        Public Property ImaCashDirectorio() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.ImaCashDirectorioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImaCashDirectorio' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.ImaCashDirectorioColumn) = value
            End Set
        End Property

        Public Property PriorizarCantidadFondoCaja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.PriorizarCantidadFondoCajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriorizarCantidadFondoCaja' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.PriorizarCantidadFondoCajaColumn) = value
            End Set
        End Property

        Public Property CantidadFondoCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.CantidadFondoCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CantidadFondoCaja' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.CantidadFondoCajaColumn) = value
            End Set
        End Property

        Public Property ProsegurIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.ProsegurIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProsegurIP' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.ProsegurIPColumn) = value
            End Set
        End Property

        Public Property ProsegurUser() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.ProsegurUserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProsegurUser' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.ProsegurUserColumn) = value
            End Set
        End Property

        Public Property ProsegurPassword() As String
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico.ProsegurPasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProsegurPassword' in table 'Config_CajonAutomatico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico.ProsegurPasswordColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CajonAutomatico.TerminalColumn)
        End Function
    End Class

    Public Class Config_CajonAutomaticoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_CajonAutomaticoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_CajonAutomaticoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_CajonAutomaticoRow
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

    Partial Public Class Config_CajonAutomatico_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Config_CajonAutomatico_LineasRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnValorMoneda As Global.System.Data.DataColumn

        Private columnDescripMoneda As Global.System.Data.DataColumn

        Private columnFondoCaja As Global.System.Data.DataColumn

        Private columnAlarmaMinimo As Global.System.Data.DataColumn

        Private columnAlarmaMaximo As Global.System.Data.DataColumn

        Private columnDeshabilitar As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Config_CajonAutomatico_Lineas"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property ValorMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValorMoneda
            End Get
        End Property

        Public ReadOnly Property DescripMonedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripMoneda
            End Get
        End Property

        Public ReadOnly Property FondoCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondoCaja
            End Get
        End Property

        Public ReadOnly Property AlarmaMinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarmaMinimo
            End Get
        End Property

        Public ReadOnly Property AlarmaMaximoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarmaMaximo
            End Get
        End Property

        Public ReadOnly Property DeshabilitarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeshabilitar
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Config_CajonAutomatico_LineasRow
            Get
                Return CType(Me.Rows(index),Config_CajonAutomatico_LineasRow)
            End Get
        End Property

        Public Event Config_CajonAutomatico_LineasRowChanging As Config_CajonAutomatico_LineasRowChangeEventHandler

        Public Event Config_CajonAutomatico_LineasRowChanged As Config_CajonAutomatico_LineasRowChangeEventHandler

        Public Event Config_CajonAutomatico_LineasRowDeleting As Config_CajonAutomatico_LineasRowChangeEventHandler

        Public Event Config_CajonAutomatico_LineasRowDeleted As Config_CajonAutomatico_LineasRowChangeEventHandler

        Public Overloads Sub AddConfig_CajonAutomatico_LineasRow(ByVal row As Config_CajonAutomatico_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddConfig_CajonAutomatico_LineasRow(ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal ValorMoneda As Decimal, ByVal DescripMoneda As String, ByVal FondoCaja As Decimal, ByVal AlarmaMinimo As Decimal, ByVal AlarmaMaximo As Decimal, ByVal Deshabilitar As Boolean) As Config_CajonAutomatico_LineasRow
            Dim rowConfig_CajonAutomatico_LineasRow As Config_CajonAutomatico_LineasRow = CType(Me.NewRow,Config_CajonAutomatico_LineasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Linea, ValorMoneda, DescripMoneda, FondoCaja, AlarmaMinimo, AlarmaMaximo, Deshabilitar}
            rowConfig_CajonAutomatico_LineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowConfig_CajonAutomatico_LineasRow)
            Return rowConfig_CajonAutomatico_LineasRow
        End Function

        Public Function FindByLineaTerminal(ByVal Linea As Decimal, ByVal Terminal As Decimal) As Config_CajonAutomatico_LineasRow
            Return CType(Me.Rows.Find(New Object() {Linea, Terminal}),Config_CajonAutomatico_LineasRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Config_CajonAutomatico_LineasDataTable = CType(MyBase.Clone,Config_CajonAutomatico_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Config_CajonAutomatico_LineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnValorMoneda = MyBase.Columns("ValorMoneda")
            Me.columnDescripMoneda = MyBase.Columns("DescripMoneda")
            Me.columnFondoCaja = MyBase.Columns("FondoCaja")
            Me.columnAlarmaMinimo = MyBase.Columns("AlarmaMinimo")
            Me.columnAlarmaMaximo = MyBase.Columns("AlarmaMaximo")
            Me.columnDeshabilitar = MyBase.Columns("Deshabilitar")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnValorMoneda = New Global.System.Data.DataColumn("ValorMoneda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValorMoneda)
            Me.columnDescripMoneda = New Global.System.Data.DataColumn("DescripMoneda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripMoneda)
            Me.columnFondoCaja = New Global.System.Data.DataColumn("FondoCaja", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFondoCaja)
            Me.columnAlarmaMinimo = New Global.System.Data.DataColumn("AlarmaMinimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarmaMinimo)
            Me.columnAlarmaMaximo = New Global.System.Data.DataColumn("AlarmaMaximo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarmaMaximo)
            Me.columnDeshabilitar = New Global.System.Data.DataColumn("Deshabilitar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeshabilitar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLinea, Me.columnTerminal}, true))
            Me.columnLinea.AllowDBNull = false
            Me.columnTerminal.AllowDBNull = false
        End Sub

        Public Function NewConfig_CajonAutomatico_LineasRow() As Config_CajonAutomatico_LineasRow
            Return CType(Me.NewRow,Config_CajonAutomatico_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Config_CajonAutomatico_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Config_CajonAutomatico_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Config_CajonAutomatico_LineasRowChanged(Me, New Config_CajonAutomatico_LineasRowChangeEvent(CType(e.Row,Config_CajonAutomatico_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Config_CajonAutomatico_LineasRowChanging(Me, New Config_CajonAutomatico_LineasRowChangeEvent(CType(e.Row,Config_CajonAutomatico_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Config_CajonAutomatico_LineasRowDeleted(Me, New Config_CajonAutomatico_LineasRowChangeEvent(CType(e.Row,Config_CajonAutomatico_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Config_CajonAutomatico_LineasRowDeleting(Me, New Config_CajonAutomatico_LineasRowChangeEvent(CType(e.Row,Config_CajonAutomatico_LineasRow), e.Action))
        End Sub

        Public Sub RemoveConfig_CajonAutomatico_LineasRow(ByVal row As Config_CajonAutomatico_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Config_CajonAutomatico_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableConfig_CajonAutomatico_Lineas As Config_CajonAutomatico_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConfig_CajonAutomatico_Lineas = CType(Me.Table,Config_CajonAutomatico_LineasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico_Lineas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Config_CajonAutomatico_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico_Lineas.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico_Lineas.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Config_CajonAutomatico_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico_Lineas.LineaColumn) = value
            End Set
        End Property

        Public Property FondoCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico_Lineas.FondoCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FondoCaja' in table 'Config_CajonAutomatico_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico_Lineas.FondoCajaColumn) = value
            End Set
        End Property

        Public Property Deshabilitar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableConfig_CajonAutomatico_Lineas.DeshabilitarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deshabilitar' in table 'Config_CajonAutomatico_Lineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConfig_CajonAutomatico_Lineas.DeshabilitarColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableConfig_CajonAutomatico_Lineas.TerminalColumn)
        End Function
    End Class

    Public Class Config_CajonAutomatico_LineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Config_CajonAutomatico_LineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Config_CajonAutomatico_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Config_CajonAutomatico_LineasRow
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
