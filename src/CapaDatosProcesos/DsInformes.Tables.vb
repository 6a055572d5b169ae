Option Strict Off
Option Explicit On

' Typed DataSet DsInformes: the members, table and row classes and events that the
' designer pieces name, written in the designer's
' own shape; the columns are those the listings that fill and read each table use.

Partial Public Class DsInformes

    Private tableFp As FpDataTable

    Private tableIva As IvaDataTable

    Private tableDeparPlus As DeparPlusDataTable

    Private tableGeneral As GeneralDataTable

    Private tableGeneral1 As General1DataTable

    Private tablePresencia As PresenciaDataTable

    Private tableDataTable1 As DataTable1DataTable

    Private tableRemesas As RemesasDataTable

    Private tableRemesas_Lineas As Remesas_LineasDataTable

    Private tableComisiones As ComisionesDataTable

    Private tableDtNumerico As DtNumericoDataTable

    Private tableDtNumerico1 As DtNumerico1DataTable

    Private tableDtPlus As DtPlusDataTable

    Private tableDtDepartamentos As DtDepartamentosDataTable

    Private tableDtPersonal As DtPersonalDataTable

    Private tableDtInvitaciones As DtInvitacionesDataTable

    Private tableDtEmpleados As DtEmpleadosDataTable

    Private tableDtDepartamentosPlus As DtDepartamentosPlusDataTable

    Private tableDtMenus As DtMenusDataTable

    Private tableDtFastfood As DtFastfoodDataTable

    Private tableDtDesgloseFF As DtDesgloseFFDataTable

    Private tableDtSuplementos As DtSuplementosDataTable

    Private tableDtCombinados As DtCombinadosDataTable

    Private tableDtPlusEmpledos As DtPlusEmpledosDataTable

    Private tableDtDocCabe4 As DtDocCabe4DataTable

    Private tableDtMesasInvita As DtMesasInvitaDataTable

    Private tableDtComisionPLU As DtComisionPLUDataTable

    Private tableDtComisiones As DtComisionesDataTable

    Private tableDtDetalleHoras As DtDetalleHorasDataTable

    Private tableDtHoras As DtHorasDataTable

    Private tableDtCajon As DtCajonDataTable

    Private tableDtLiquidacionSdo As DtLiquidacionSdoDataTable

    Private tableDtRepartidores As DtRepartidoresDataTable

    Private tableDtInvitaMotivo As DtInvitaMotivoDataTable

    Private tableGeneral2 As General2DataTable

    Private tableDtInvitaMotivoAgrupado As DtInvitaMotivoAgrupadoDataTable

    Private tableDtAbonosLin As DtAbonosLinDataTable

    Private tableDtAbonosLineas As DtAbonosLineasDataTable

    Private tableDataTable2 As DataTable2DataTable

    Private tableDtDepartamentos1 As DtDepartamentos1DataTable

    Private tableDtDiferencias As DtDiferenciasDataTable

    Private tableDtComisiones1 As DtComisiones1DataTable

    Private tableDtDepartamentosPlus1 As DtDepartamentosPlus1DataTable

    Private tableTabla As TablaDataTable

    Private tablePresenciaNocturnas As PresenciaNocturnasDataTable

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
    Public ReadOnly Property Fp() As FpDataTable
        Get
            Return Me.tableFp
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Iva() As IvaDataTable
        Get
            Return Me.tableIva
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DeparPlus() As DeparPlusDataTable
        Get
            Return Me.tableDeparPlus
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General() As GeneralDataTable
        Get
            Return Me.tableGeneral
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General1() As General1DataTable
        Get
            Return Me.tableGeneral1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Presencia() As PresenciaDataTable
        Get
            Return Me.tablePresencia
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable1() As DataTable1DataTable
        Get
            Return Me.tableDataTable1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remesas() As RemesasDataTable
        Get
            Return Me.tableRemesas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Remesas_Lineas() As Remesas_LineasDataTable
        Get
            Return Me.tableRemesas_Lineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Comisiones() As ComisionesDataTable
        Get
            Return Me.tableComisiones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtNumerico() As DtNumericoDataTable
        Get
            Return Me.tableDtNumerico
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtNumerico1() As DtNumerico1DataTable
        Get
            Return Me.tableDtNumerico1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtPlus() As DtPlusDataTable
        Get
            Return Me.tableDtPlus
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDepartamentos() As DtDepartamentosDataTable
        Get
            Return Me.tableDtDepartamentos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtPersonal() As DtPersonalDataTable
        Get
            Return Me.tableDtPersonal
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtInvitaciones() As DtInvitacionesDataTable
        Get
            Return Me.tableDtInvitaciones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEmpleados() As DtEmpleadosDataTable
        Get
            Return Me.tableDtEmpleados
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDepartamentosPlus() As DtDepartamentosPlusDataTable
        Get
            Return Me.tableDtDepartamentosPlus
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtMenus() As DtMenusDataTable
        Get
            Return Me.tableDtMenus
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtFastfood() As DtFastfoodDataTable
        Get
            Return Me.tableDtFastfood
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDesgloseFF() As DtDesgloseFFDataTable
        Get
            Return Me.tableDtDesgloseFF
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSuplementos() As DtSuplementosDataTable
        Get
            Return Me.tableDtSuplementos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCombinados() As DtCombinadosDataTable
        Get
            Return Me.tableDtCombinados
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtPlusEmpledos() As DtPlusEmpledosDataTable
        Get
            Return Me.tableDtPlusEmpledos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe4() As DtDocCabe4DataTable
        Get
            Return Me.tableDtDocCabe4
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtMesasInvita() As DtMesasInvitaDataTable
        Get
            Return Me.tableDtMesasInvita
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtComisionPLU() As DtComisionPLUDataTable
        Get
            Return Me.tableDtComisionPLU
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtComisiones() As DtComisionesDataTable
        Get
            Return Me.tableDtComisiones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDetalleHoras() As DtDetalleHorasDataTable
        Get
            Return Me.tableDtDetalleHoras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtHoras() As DtHorasDataTable
        Get
            Return Me.tableDtHoras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCajon() As DtCajonDataTable
        Get
            Return Me.tableDtCajon
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtLiquidacionSdo() As DtLiquidacionSdoDataTable
        Get
            Return Me.tableDtLiquidacionSdo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtRepartidores() As DtRepartidoresDataTable
        Get
            Return Me.tableDtRepartidores
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtInvitaMotivo() As DtInvitaMotivoDataTable
        Get
            Return Me.tableDtInvitaMotivo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General2() As General2DataTable
        Get
            Return Me.tableGeneral2
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtInvitaMotivoAgrupado() As DtInvitaMotivoAgrupadoDataTable
        Get
            Return Me.tableDtInvitaMotivoAgrupado
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtAbonosLin() As DtAbonosLinDataTable
        Get
            Return Me.tableDtAbonosLin
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtAbonosLineas() As DtAbonosLineasDataTable
        Get
            Return Me.tableDtAbonosLineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DataTable2() As DataTable2DataTable
        Get
            Return Me.tableDataTable2
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDepartamentos1() As DtDepartamentos1DataTable
        Get
            Return Me.tableDtDepartamentos1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDiferencias() As DtDiferenciasDataTable
        Get
            Return Me.tableDtDiferencias
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtComisiones1() As DtComisiones1DataTable
        Get
            Return Me.tableDtComisiones1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDepartamentosPlus1() As DtDepartamentosPlus1DataTable
        Get
            Return Me.tableDtDepartamentosPlus1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tabla() As TablaDataTable
        Get
            Return Me.tableTabla
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PresenciaNocturnas() As PresenciaNocturnasDataTable
        Get
            Return Me.tablePresenciaNocturnas
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsInformes = CType(MyBase.Clone,DsInformes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsInformes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsInformes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFp = New FpDataTable()
        MyBase.Tables.Add(Me.tableFp)
        Me.tableIva = New IvaDataTable()
        MyBase.Tables.Add(Me.tableIva)
        Me.tableDeparPlus = New DeparPlusDataTable()
        MyBase.Tables.Add(Me.tableDeparPlus)
        Me.tableGeneral = New GeneralDataTable()
        MyBase.Tables.Add(Me.tableGeneral)
        Me.tableGeneral1 = New General1DataTable()
        MyBase.Tables.Add(Me.tableGeneral1)
        Me.tablePresencia = New PresenciaDataTable()
        MyBase.Tables.Add(Me.tablePresencia)
        Me.tableDataTable1 = New DataTable1DataTable()
        MyBase.Tables.Add(Me.tableDataTable1)
        Me.tableRemesas = New RemesasDataTable()
        MyBase.Tables.Add(Me.tableRemesas)
        Me.tableRemesas_Lineas = New Remesas_LineasDataTable()
        MyBase.Tables.Add(Me.tableRemesas_Lineas)
        Me.tableComisiones = New ComisionesDataTable()
        MyBase.Tables.Add(Me.tableComisiones)
        Me.tableDtNumerico = New DtNumericoDataTable()
        MyBase.Tables.Add(Me.tableDtNumerico)
        Me.tableDtNumerico1 = New DtNumerico1DataTable()
        MyBase.Tables.Add(Me.tableDtNumerico1)
        Me.tableDtPlus = New DtPlusDataTable()
        MyBase.Tables.Add(Me.tableDtPlus)
        Me.tableDtDepartamentos = New DtDepartamentosDataTable()
        MyBase.Tables.Add(Me.tableDtDepartamentos)
        Me.tableDtPersonal = New DtPersonalDataTable()
        MyBase.Tables.Add(Me.tableDtPersonal)
        Me.tableDtInvitaciones = New DtInvitacionesDataTable()
        MyBase.Tables.Add(Me.tableDtInvitaciones)
        Me.tableDtEmpleados = New DtEmpleadosDataTable()
        MyBase.Tables.Add(Me.tableDtEmpleados)
        Me.tableDtDepartamentosPlus = New DtDepartamentosPlusDataTable()
        MyBase.Tables.Add(Me.tableDtDepartamentosPlus)
        Me.tableDtMenus = New DtMenusDataTable()
        MyBase.Tables.Add(Me.tableDtMenus)
        Me.tableDtFastfood = New DtFastfoodDataTable()
        MyBase.Tables.Add(Me.tableDtFastfood)
        Me.tableDtDesgloseFF = New DtDesgloseFFDataTable()
        MyBase.Tables.Add(Me.tableDtDesgloseFF)
        Me.tableDtSuplementos = New DtSuplementosDataTable()
        MyBase.Tables.Add(Me.tableDtSuplementos)
        Me.tableDtCombinados = New DtCombinadosDataTable()
        MyBase.Tables.Add(Me.tableDtCombinados)
        Me.tableDtPlusEmpledos = New DtPlusEmpledosDataTable()
        MyBase.Tables.Add(Me.tableDtPlusEmpledos)
        Me.tableDtDocCabe4 = New DtDocCabe4DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe4)
        Me.tableDtMesasInvita = New DtMesasInvitaDataTable()
        MyBase.Tables.Add(Me.tableDtMesasInvita)
        Me.tableDtComisionPLU = New DtComisionPLUDataTable()
        MyBase.Tables.Add(Me.tableDtComisionPLU)
        Me.tableDtComisiones = New DtComisionesDataTable()
        MyBase.Tables.Add(Me.tableDtComisiones)
        Me.tableDtDetalleHoras = New DtDetalleHorasDataTable()
        MyBase.Tables.Add(Me.tableDtDetalleHoras)
        Me.tableDtHoras = New DtHorasDataTable()
        MyBase.Tables.Add(Me.tableDtHoras)
        Me.tableDtCajon = New DtCajonDataTable()
        MyBase.Tables.Add(Me.tableDtCajon)
        Me.tableDtLiquidacionSdo = New DtLiquidacionSdoDataTable()
        MyBase.Tables.Add(Me.tableDtLiquidacionSdo)
        Me.tableDtRepartidores = New DtRepartidoresDataTable()
        MyBase.Tables.Add(Me.tableDtRepartidores)
        Me.tableDtInvitaMotivo = New DtInvitaMotivoDataTable()
        MyBase.Tables.Add(Me.tableDtInvitaMotivo)
        Me.tableGeneral2 = New General2DataTable()
        MyBase.Tables.Add(Me.tableGeneral2)
        Me.tableDtInvitaMotivoAgrupado = New DtInvitaMotivoAgrupadoDataTable()
        MyBase.Tables.Add(Me.tableDtInvitaMotivoAgrupado)
        Me.tableDtAbonosLin = New DtAbonosLinDataTable()
        MyBase.Tables.Add(Me.tableDtAbonosLin)
        Me.tableDtAbonosLineas = New DtAbonosLineasDataTable()
        MyBase.Tables.Add(Me.tableDtAbonosLineas)
        Me.tableDataTable2 = New DataTable2DataTable()
        MyBase.Tables.Add(Me.tableDataTable2)
        Me.tableDtDepartamentos1 = New DtDepartamentos1DataTable()
        MyBase.Tables.Add(Me.tableDtDepartamentos1)
        Me.tableDtDiferencias = New DtDiferenciasDataTable()
        MyBase.Tables.Add(Me.tableDtDiferencias)
        Me.tableDtComisiones1 = New DtComisiones1DataTable()
        MyBase.Tables.Add(Me.tableDtComisiones1)
        Me.tableDtDepartamentosPlus1 = New DtDepartamentosPlus1DataTable()
        MyBase.Tables.Add(Me.tableDtDepartamentosPlus1)
        Me.tableTabla = New TablaDataTable()
        MyBase.Tables.Add(Me.tableTabla)
        Me.tablePresenciaNocturnas = New PresenciaNocturnasDataTable()
        MyBase.Tables.Add(Me.tablePresenciaNocturnas)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class FpDataTable
        Inherits Global.System.Data.TypedTableBase(Of FpRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnNumerico2 As Global.System.Data.DataColumn

        Private columnNumerico3 As Global.System.Data.DataColumn

        Private columnNumericoInt1 As Global.System.Data.DataColumn

        Private columnNumericoInt2 As Global.System.Data.DataColumn

        Private columnNumericoInt3 As Global.System.Data.DataColumn

        Private columnCadena1 As Global.System.Data.DataColumn

        Private columnCadena2 As Global.System.Data.DataColumn

        Private columnCadena3 As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Public Event FpRowChanging As FpRowChangeEventHandler

        Public Event FpRowChanged As FpRowChangeEventHandler

        Public Event FpRowDeleting As FpRowChangeEventHandler

        Public Event FpRowDeleted As FpRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Fp"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Numerico1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico1
            End Get
        End Property

        Public ReadOnly Property Numerico2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico2
            End Get
        End Property

        Public ReadOnly Property Numerico3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico3
            End Get
        End Property

        Public ReadOnly Property NumericoInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt1
            End Get
        End Property

        Public ReadOnly Property NumericoInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt2
            End Get
        End Property

        Public ReadOnly Property NumericoInt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt3
            End Get
        End Property

        Public ReadOnly Property Cadena1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena1
            End Get
        End Property

        Public ReadOnly Property Cadena2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena2
            End Get
        End Property

        Public ReadOnly Property Cadena3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena3
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As FpRow
            Get
                Return CType(Me.Rows(index),FpRow)
            End Get
        End Property

        Public Overloads Sub AddFpRow(ByVal row As FpRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddFpRow(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Numerico1 As Decimal, ByVal Numerico2 As Decimal, ByVal Numerico3 As Decimal, ByVal NumericoInt1 As Integer, ByVal NumericoInt2 As Integer, ByVal NumericoInt3 As Integer, ByVal Cadena1 As String, ByVal Cadena2 As String, ByVal Cadena3 As String, ByVal Terminal As Decimal) As FpRow
            Dim rowFpRow As FpRow = CType(Me.NewRow,FpRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Numerico1, Numerico2, Numerico3, NumericoInt1, NumericoInt2, NumericoInt3, Cadena1, Cadena2, Cadena3, Terminal}
            rowFpRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFpRow)
            Return rowFpRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FpDataTable = CType(MyBase.Clone,FpDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FpDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnNumerico2 = MyBase.Columns("Numerico2")
            Me.columnNumerico3 = MyBase.Columns("Numerico3")
            Me.columnNumericoInt1 = MyBase.Columns("NumericoInt1")
            Me.columnNumericoInt2 = MyBase.Columns("NumericoInt2")
            Me.columnNumericoInt3 = MyBase.Columns("NumericoInt3")
            Me.columnCadena1 = MyBase.Columns("Cadena1")
            Me.columnCadena2 = MyBase.Columns("Cadena2")
            Me.columnCadena3 = MyBase.Columns("Cadena3")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnNumerico2 = New Global.System.Data.DataColumn("Numerico2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico2)
            Me.columnNumerico3 = New Global.System.Data.DataColumn("Numerico3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico3)
            Me.columnNumericoInt1 = New Global.System.Data.DataColumn("NumericoInt1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt1)
            Me.columnNumericoInt2 = New Global.System.Data.DataColumn("NumericoInt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt2)
            Me.columnNumericoInt3 = New Global.System.Data.DataColumn("NumericoInt3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt3)
            Me.columnCadena1 = New Global.System.Data.DataColumn("Cadena1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena1)
            Me.columnCadena2 = New Global.System.Data.DataColumn("Cadena2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena2)
            Me.columnCadena3 = New Global.System.Data.DataColumn("Cadena3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena3)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
        End Sub

        Public Function NewFpRow() As FpRow
            Return CType(Me.NewRow,FpRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FpRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FpRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent FpRowChanged(Me, New FpRowChangeEvent(CType(e.Row,FpRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent FpRowChanging(Me, New FpRowChangeEvent(CType(e.Row,FpRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent FpRowDeleted(Me, New FpRowChangeEvent(CType(e.Row,FpRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent FpRowDeleting(Me, New FpRowChangeEvent(CType(e.Row,FpRow), e.Action))
        End Sub

        Public Sub RemoveFpRow(ByVal row As FpRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class FpRow
        Inherits Global.System.Data.DataRow

        Private tableFp As FpDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFp = CType(Me.Table,FpDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFp.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableFp.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.FechaColumn) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFp.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.Numerico1Column) = value
            End Set
        End Property

        Public Property Numerico2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFp.Numerico2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico2' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.Numerico2Column) = value
            End Set
        End Property

        Public Property Numerico3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFp.Numerico3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico3' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.Numerico3Column) = value
            End Set
        End Property

        Public Property NumericoInt1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFp.NumericoInt1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt1' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.NumericoInt1Column) = value
            End Set
        End Property

        Public Property NumericoInt2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFp.NumericoInt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt2' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.NumericoInt2Column) = value
            End Set
        End Property

        Public Property NumericoInt3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFp.NumericoInt3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt3' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.NumericoInt3Column) = value
            End Set
        End Property

        Public Property Cadena1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFp.Cadena1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena1' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.Cadena1Column) = value
            End Set
        End Property

        Public Property Cadena2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFp.Cadena2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena2' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.Cadena2Column) = value
            End Set
        End Property

        Public Property Cadena3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFp.Cadena3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena3' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.Cadena3Column) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFp.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Fp' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFp.TerminalColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableFp.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableFp.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableFp.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableFp.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableFp.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableFp.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico2Null() As Boolean
            Return Me.IsNull(Me.tableFp.Numerico2Column)
        End Function

        Public Sub SetNumerico2Null()
            Me(Me.tableFp.Numerico2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico3Null() As Boolean
            Return Me.IsNull(Me.tableFp.Numerico3Column)
        End Function

        Public Sub SetNumerico3Null()
            Me(Me.tableFp.Numerico3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt1Null() As Boolean
            Return Me.IsNull(Me.tableFp.NumericoInt1Column)
        End Function

        Public Sub SetNumericoInt1Null()
            Me(Me.tableFp.NumericoInt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt2Null() As Boolean
            Return Me.IsNull(Me.tableFp.NumericoInt2Column)
        End Function

        Public Sub SetNumericoInt2Null()
            Me(Me.tableFp.NumericoInt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt3Null() As Boolean
            Return Me.IsNull(Me.tableFp.NumericoInt3Column)
        End Function

        Public Sub SetNumericoInt3Null()
            Me(Me.tableFp.NumericoInt3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena1Null() As Boolean
            Return Me.IsNull(Me.tableFp.Cadena1Column)
        End Function

        Public Sub SetCadena1Null()
            Me(Me.tableFp.Cadena1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena2Null() As Boolean
            Return Me.IsNull(Me.tableFp.Cadena2Column)
        End Function

        Public Sub SetCadena2Null()
            Me(Me.tableFp.Cadena2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena3Null() As Boolean
            Return Me.IsNull(Me.tableFp.Cadena3Column)
        End Function

        Public Sub SetCadena3Null()
            Me(Me.tableFp.Cadena3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableFp.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableFp.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class FpRowChangeEvent

        Private eventRow As FpRow

        Public Sub New(ByVal row As FpRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As FpRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class IvaDataTable
        Inherits Global.System.Data.TypedTableBase(Of IvaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnNumerico2 As Global.System.Data.DataColumn

        Private columnNumerico3 As Global.System.Data.DataColumn

        Private columnNumericoInt1 As Global.System.Data.DataColumn

        Private columnNumericoInt2 As Global.System.Data.DataColumn

        Private columnNumericoInt3 As Global.System.Data.DataColumn

        Private columnCadena1 As Global.System.Data.DataColumn

        Private columnCadena2 As Global.System.Data.DataColumn

        Private columnCadena3 As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Public Event IvaRowChanging As IvaRowChangeEventHandler

        Public Event IvaRowChanged As IvaRowChangeEventHandler

        Public Event IvaRowDeleting As IvaRowChangeEventHandler

        Public Event IvaRowDeleted As IvaRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Iva"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Numerico1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico1
            End Get
        End Property

        Public ReadOnly Property Numerico2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico2
            End Get
        End Property

        Public ReadOnly Property Numerico3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico3
            End Get
        End Property

        Public ReadOnly Property NumericoInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt1
            End Get
        End Property

        Public ReadOnly Property NumericoInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt2
            End Get
        End Property

        Public ReadOnly Property NumericoInt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt3
            End Get
        End Property

        Public ReadOnly Property Cadena1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena1
            End Get
        End Property

        Public ReadOnly Property Cadena2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena2
            End Get
        End Property

        Public ReadOnly Property Cadena3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena3
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As IvaRow
            Get
                Return CType(Me.Rows(index),IvaRow)
            End Get
        End Property

        Public Overloads Sub AddIvaRow(ByVal row As IvaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddIvaRow(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Numerico1 As Decimal, ByVal Numerico2 As Decimal, ByVal Numerico3 As Decimal, ByVal NumericoInt1 As Integer, ByVal NumericoInt2 As Integer, ByVal NumericoInt3 As Integer, ByVal Cadena1 As String, ByVal Cadena2 As String, ByVal Cadena3 As String, ByVal Terminal As Decimal) As IvaRow
            Dim rowIvaRow As IvaRow = CType(Me.NewRow,IvaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Numerico1, Numerico2, Numerico3, NumericoInt1, NumericoInt2, NumericoInt3, Cadena1, Cadena2, Cadena3, Terminal}
            rowIvaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowIvaRow)
            Return rowIvaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IvaDataTable = CType(MyBase.Clone,IvaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IvaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnNumerico2 = MyBase.Columns("Numerico2")
            Me.columnNumerico3 = MyBase.Columns("Numerico3")
            Me.columnNumericoInt1 = MyBase.Columns("NumericoInt1")
            Me.columnNumericoInt2 = MyBase.Columns("NumericoInt2")
            Me.columnNumericoInt3 = MyBase.Columns("NumericoInt3")
            Me.columnCadena1 = MyBase.Columns("Cadena1")
            Me.columnCadena2 = MyBase.Columns("Cadena2")
            Me.columnCadena3 = MyBase.Columns("Cadena3")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnNumerico2 = New Global.System.Data.DataColumn("Numerico2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico2)
            Me.columnNumerico3 = New Global.System.Data.DataColumn("Numerico3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico3)
            Me.columnNumericoInt1 = New Global.System.Data.DataColumn("NumericoInt1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt1)
            Me.columnNumericoInt2 = New Global.System.Data.DataColumn("NumericoInt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt2)
            Me.columnNumericoInt3 = New Global.System.Data.DataColumn("NumericoInt3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt3)
            Me.columnCadena1 = New Global.System.Data.DataColumn("Cadena1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena1)
            Me.columnCadena2 = New Global.System.Data.DataColumn("Cadena2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena2)
            Me.columnCadena3 = New Global.System.Data.DataColumn("Cadena3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena3)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
        End Sub

        Public Function NewIvaRow() As IvaRow
            Return CType(Me.NewRow,IvaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New IvaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(IvaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent IvaRowChanged(Me, New IvaRowChangeEvent(CType(e.Row,IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent IvaRowChanging(Me, New IvaRowChangeEvent(CType(e.Row,IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent IvaRowDeleted(Me, New IvaRowChangeEvent(CType(e.Row,IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent IvaRowDeleting(Me, New IvaRowChangeEvent(CType(e.Row,IvaRow), e.Action))
        End Sub

        Public Sub RemoveIvaRow(ByVal row As IvaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class IvaRow
        Inherits Global.System.Data.DataRow

        Private tableIva As IvaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableIva = CType(Me.Table,IvaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableIva.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.FechaColumn) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.Numerico1Column) = value
            End Set
        End Property

        Public Property Numerico2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.Numerico2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico2' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.Numerico2Column) = value
            End Set
        End Property

        Public Property Numerico3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.Numerico3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico3' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.Numerico3Column) = value
            End Set
        End Property

        Public Property NumericoInt1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIva.NumericoInt1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt1' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.NumericoInt1Column) = value
            End Set
        End Property

        Public Property NumericoInt2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIva.NumericoInt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt2' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.NumericoInt2Column) = value
            End Set
        End Property

        Public Property NumericoInt3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableIva.NumericoInt3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt3' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.NumericoInt3Column) = value
            End Set
        End Property

        Public Property Cadena1() As String
            Get
                Try 
                    Return CType(Me(Me.tableIva.Cadena1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena1' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.Cadena1Column) = value
            End Set
        End Property

        Public Property Cadena2() As String
            Get
                Try 
                    Return CType(Me(Me.tableIva.Cadena2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena2' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.Cadena2Column) = value
            End Set
        End Property

        Public Property Cadena3() As String
            Get
                Try 
                    Return CType(Me(Me.tableIva.Cadena3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena3' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.Cadena3Column) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableIva.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIva.TerminalColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableIva.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableIva.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableIva.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableIva.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableIva.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableIva.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico2Null() As Boolean
            Return Me.IsNull(Me.tableIva.Numerico2Column)
        End Function

        Public Sub SetNumerico2Null()
            Me(Me.tableIva.Numerico2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico3Null() As Boolean
            Return Me.IsNull(Me.tableIva.Numerico3Column)
        End Function

        Public Sub SetNumerico3Null()
            Me(Me.tableIva.Numerico3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt1Null() As Boolean
            Return Me.IsNull(Me.tableIva.NumericoInt1Column)
        End Function

        Public Sub SetNumericoInt1Null()
            Me(Me.tableIva.NumericoInt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt2Null() As Boolean
            Return Me.IsNull(Me.tableIva.NumericoInt2Column)
        End Function

        Public Sub SetNumericoInt2Null()
            Me(Me.tableIva.NumericoInt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt3Null() As Boolean
            Return Me.IsNull(Me.tableIva.NumericoInt3Column)
        End Function

        Public Sub SetNumericoInt3Null()
            Me(Me.tableIva.NumericoInt3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena1Null() As Boolean
            Return Me.IsNull(Me.tableIva.Cadena1Column)
        End Function

        Public Sub SetCadena1Null()
            Me(Me.tableIva.Cadena1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena2Null() As Boolean
            Return Me.IsNull(Me.tableIva.Cadena2Column)
        End Function

        Public Sub SetCadena2Null()
            Me(Me.tableIva.Cadena2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena3Null() As Boolean
            Return Me.IsNull(Me.tableIva.Cadena3Column)
        End Function

        Public Sub SetCadena3Null()
            Me(Me.tableIva.Cadena3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableIva.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableIva.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class IvaRowChangeEvent

        Private eventRow As IvaRow

        Public Sub New(ByVal row As IvaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As IvaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DeparPlusDataTable
        Inherits Global.System.Data.TypedTableBase(Of DeparPlusRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnNumerico2 As Global.System.Data.DataColumn

        Private columnNumerico3 As Global.System.Data.DataColumn

        Private columnNumerico4 As Global.System.Data.DataColumn

        Private columnNumericoInt1 As Global.System.Data.DataColumn

        Private columnNumericoInt2 As Global.System.Data.DataColumn

        Private columnCadena1 As Global.System.Data.DataColumn

        Private columnCadena2 As Global.System.Data.DataColumn

        Private columnCadena3 As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Public Event DeparPlusRowChanging As DeparPlusRowChangeEventHandler

        Public Event DeparPlusRowChanged As DeparPlusRowChangeEventHandler

        Public Event DeparPlusRowDeleting As DeparPlusRowChangeEventHandler

        Public Event DeparPlusRowDeleted As DeparPlusRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DeparPlus"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Numerico1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico1
            End Get
        End Property

        Public ReadOnly Property Numerico2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico2
            End Get
        End Property

        Public ReadOnly Property Numerico3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico3
            End Get
        End Property

        Public ReadOnly Property Numerico4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico4
            End Get
        End Property

        Public ReadOnly Property NumericoInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt1
            End Get
        End Property

        Public ReadOnly Property NumericoInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt2
            End Get
        End Property

        Public ReadOnly Property Cadena1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena1
            End Get
        End Property

        Public ReadOnly Property Cadena2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena2
            End Get
        End Property

        Public ReadOnly Property Cadena3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena3
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DeparPlusRow
            Get
                Return CType(Me.Rows(index),DeparPlusRow)
            End Get
        End Property

        Public Overloads Sub AddDeparPlusRow(ByVal row As DeparPlusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDeparPlusRow(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Numerico1 As Decimal, ByVal Numerico2 As Decimal, ByVal Numerico3 As Decimal, ByVal Numerico4 As Decimal, ByVal NumericoInt1 As Integer, ByVal NumericoInt2 As Integer, ByVal Cadena1 As String, ByVal Cadena2 As String, ByVal Cadena3 As String, ByVal Terminal As Decimal) As DeparPlusRow
            Dim rowDeparPlusRow As DeparPlusRow = CType(Me.NewRow,DeparPlusRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Numerico1, Numerico2, Numerico3, Numerico4, NumericoInt1, NumericoInt2, Cadena1, Cadena2, Cadena3, Terminal}
            rowDeparPlusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDeparPlusRow)
            Return rowDeparPlusRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DeparPlusDataTable = CType(MyBase.Clone,DeparPlusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DeparPlusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnNumerico2 = MyBase.Columns("Numerico2")
            Me.columnNumerico3 = MyBase.Columns("Numerico3")
            Me.columnNumerico4 = MyBase.Columns("Numerico4")
            Me.columnNumericoInt1 = MyBase.Columns("NumericoInt1")
            Me.columnNumericoInt2 = MyBase.Columns("NumericoInt2")
            Me.columnCadena1 = MyBase.Columns("Cadena1")
            Me.columnCadena2 = MyBase.Columns("Cadena2")
            Me.columnCadena3 = MyBase.Columns("Cadena3")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnNumerico2 = New Global.System.Data.DataColumn("Numerico2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico2)
            Me.columnNumerico3 = New Global.System.Data.DataColumn("Numerico3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico3)
            Me.columnNumerico4 = New Global.System.Data.DataColumn("Numerico4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico4)
            Me.columnNumericoInt1 = New Global.System.Data.DataColumn("NumericoInt1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt1)
            Me.columnNumericoInt2 = New Global.System.Data.DataColumn("NumericoInt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt2)
            Me.columnCadena1 = New Global.System.Data.DataColumn("Cadena1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena1)
            Me.columnCadena2 = New Global.System.Data.DataColumn("Cadena2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena2)
            Me.columnCadena3 = New Global.System.Data.DataColumn("Cadena3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena3)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
        End Sub

        Public Function NewDeparPlusRow() As DeparPlusRow
            Return CType(Me.NewRow,DeparPlusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DeparPlusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DeparPlusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DeparPlusRowChanged(Me, New DeparPlusRowChangeEvent(CType(e.Row,DeparPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DeparPlusRowChanging(Me, New DeparPlusRowChangeEvent(CType(e.Row,DeparPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DeparPlusRowDeleted(Me, New DeparPlusRowChangeEvent(CType(e.Row,DeparPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DeparPlusRowDeleting(Me, New DeparPlusRowChangeEvent(CType(e.Row,DeparPlusRow), e.Action))
        End Sub

        Public Sub RemoveDeparPlusRow(ByVal row As DeparPlusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DeparPlusRow
        Inherits Global.System.Data.DataRow

        Private tableDeparPlus As DeparPlusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDeparPlus = CType(Me.Table,DeparPlusDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.FechaColumn) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.Numerico1Column) = value
            End Set
        End Property

        Public Property Numerico2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.Numerico2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico2' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.Numerico2Column) = value
            End Set
        End Property

        Public Property Numerico3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.Numerico3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico3' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.Numerico3Column) = value
            End Set
        End Property

        Public Property Numerico4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.Numerico4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico4' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.Numerico4Column) = value
            End Set
        End Property

        Public Property NumericoInt1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.NumericoInt1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt1' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.NumericoInt1Column) = value
            End Set
        End Property

        Public Property NumericoInt2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.NumericoInt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt2' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.NumericoInt2Column) = value
            End Set
        End Property

        Public Property Cadena1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.Cadena1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena1' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.Cadena1Column) = value
            End Set
        End Property

        Public Property Cadena2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.Cadena2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena2' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.Cadena2Column) = value
            End Set
        End Property

        Public Property Cadena3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.Cadena3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena3' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.Cadena3Column) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDeparPlus.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DeparPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDeparPlus.TerminalColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDeparPlus.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDeparPlus.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableDeparPlus.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico2Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.Numerico2Column)
        End Function

        Public Sub SetNumerico2Null()
            Me(Me.tableDeparPlus.Numerico2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico3Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.Numerico3Column)
        End Function

        Public Sub SetNumerico3Null()
            Me(Me.tableDeparPlus.Numerico3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico4Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.Numerico4Column)
        End Function

        Public Sub SetNumerico4Null()
            Me(Me.tableDeparPlus.Numerico4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt1Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.NumericoInt1Column)
        End Function

        Public Sub SetNumericoInt1Null()
            Me(Me.tableDeparPlus.NumericoInt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt2Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.NumericoInt2Column)
        End Function

        Public Sub SetNumericoInt2Null()
            Me(Me.tableDeparPlus.NumericoInt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena1Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.Cadena1Column)
        End Function

        Public Sub SetCadena1Null()
            Me(Me.tableDeparPlus.Cadena1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena2Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.Cadena2Column)
        End Function

        Public Sub SetCadena2Null()
            Me(Me.tableDeparPlus.Cadena2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena3Null() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.Cadena3Column)
        End Function

        Public Sub SetCadena3Null()
            Me(Me.tableDeparPlus.Cadena3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDeparPlus.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDeparPlus.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DeparPlusRowChangeEvent

        Private eventRow As DeparPlusRow

        Public Sub New(ByVal row As DeparPlusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DeparPlusRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class GeneralDataTable
        Inherits Global.System.Data.TypedTableBase(Of GeneralRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnNumerico2 As Global.System.Data.DataColumn

        Private columnNumerico3 As Global.System.Data.DataColumn

        Private columnNumerico4 As Global.System.Data.DataColumn

        Private columnNumerico5 As Global.System.Data.DataColumn

        Private columnNumerico6 As Global.System.Data.DataColumn

        Private columnNumerico7 As Global.System.Data.DataColumn

        Private columnNumerico8 As Global.System.Data.DataColumn

        Private columnNumerico9 As Global.System.Data.DataColumn

        Private columnNumerico10 As Global.System.Data.DataColumn

        Private columnNumericoInt1 As Global.System.Data.DataColumn

        Private columnNumericoInt2 As Global.System.Data.DataColumn

        Private columnNumericoInt3 As Global.System.Data.DataColumn

        Private columnNumericoInt4 As Global.System.Data.DataColumn

        Private columnNumericoInt5 As Global.System.Data.DataColumn

        Private columnCadena1 As Global.System.Data.DataColumn

        Private columnCadena2 As Global.System.Data.DataColumn

        Private columnCadena3 As Global.System.Data.DataColumn

        Private columnCadena4 As Global.System.Data.DataColumn

        Private columnCadena5 As Global.System.Data.DataColumn

        Private columnCadena6 As Global.System.Data.DataColumn

        Private columnCadena7 As Global.System.Data.DataColumn

        Private columnCadena8 As Global.System.Data.DataColumn

        Private columnCadena9 As Global.System.Data.DataColumn

        Private columnCadena10 As Global.System.Data.DataColumn

        Public Event GeneralRowChanging As GeneralRowChangeEventHandler

        Public Event GeneralRowChanged As GeneralRowChangeEventHandler

        Public Event GeneralRowDeleting As GeneralRowChangeEventHandler

        Public Event GeneralRowDeleted As GeneralRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "General"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Numerico1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico1
            End Get
        End Property

        Public ReadOnly Property Numerico2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico2
            End Get
        End Property

        Public ReadOnly Property Numerico3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico3
            End Get
        End Property

        Public ReadOnly Property Numerico4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico4
            End Get
        End Property

        Public ReadOnly Property Numerico5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico5
            End Get
        End Property

        Public ReadOnly Property Numerico6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico6
            End Get
        End Property

        Public ReadOnly Property Numerico7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico7
            End Get
        End Property

        Public ReadOnly Property Numerico8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico8
            End Get
        End Property

        Public ReadOnly Property Numerico9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico9
            End Get
        End Property

        Public ReadOnly Property Numerico10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico10
            End Get
        End Property

        Public ReadOnly Property NumericoInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt1
            End Get
        End Property

        Public ReadOnly Property NumericoInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt2
            End Get
        End Property

        Public ReadOnly Property NumericoInt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt3
            End Get
        End Property

        Public ReadOnly Property NumericoInt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt4
            End Get
        End Property

        Public ReadOnly Property NumericoInt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt5
            End Get
        End Property

        Public ReadOnly Property Cadena1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena1
            End Get
        End Property

        Public ReadOnly Property Cadena2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena2
            End Get
        End Property

        Public ReadOnly Property Cadena3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena3
            End Get
        End Property

        Public ReadOnly Property Cadena4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena4
            End Get
        End Property

        Public ReadOnly Property Cadena5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena5
            End Get
        End Property

        Public ReadOnly Property Cadena6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena6
            End Get
        End Property

        Public ReadOnly Property Cadena7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena7
            End Get
        End Property

        Public ReadOnly Property Cadena8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena8
            End Get
        End Property

        Public ReadOnly Property Cadena9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena9
            End Get
        End Property

        Public ReadOnly Property Cadena10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena10
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As GeneralRow
            Get
                Return CType(Me.Rows(index),GeneralRow)
            End Get
        End Property

        Public Overloads Sub AddGeneralRow(ByVal row As GeneralRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddGeneralRow(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Numerico1 As Decimal, ByVal Numerico2 As Decimal, ByVal Numerico3 As Decimal, ByVal Numerico4 As Decimal, ByVal Numerico5 As Decimal, ByVal Numerico6 As Decimal, ByVal Numerico7 As Decimal, ByVal Numerico8 As Decimal, ByVal Numerico9 As Decimal, ByVal Numerico10 As Decimal, ByVal NumericoInt1 As Integer, ByVal NumericoInt2 As Integer, ByVal NumericoInt3 As Integer, ByVal NumericoInt4 As Integer, ByVal NumericoInt5 As Integer, ByVal Cadena1 As String, ByVal Cadena2 As String, ByVal Cadena3 As String, ByVal Cadena4 As String, ByVal Cadena5 As String, ByVal Cadena6 As String, ByVal Cadena7 As String, ByVal Cadena8 As String, ByVal Cadena9 As String, ByVal Cadena10 As String) As GeneralRow
            Dim rowGeneralRow As GeneralRow = CType(Me.NewRow,GeneralRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Numerico1, Numerico2, Numerico3, Numerico4, Numerico5, Numerico6, Numerico7, Numerico8, Numerico9, Numerico10, NumericoInt1, NumericoInt2, NumericoInt3, NumericoInt4, NumericoInt5, Cadena1, Cadena2, Cadena3, Cadena4, Cadena5, Cadena6, Cadena7, Cadena8, Cadena9, Cadena10}
            rowGeneralRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGeneralRow)
            Return rowGeneralRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GeneralDataTable = CType(MyBase.Clone,GeneralDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GeneralDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnNumerico2 = MyBase.Columns("Numerico2")
            Me.columnNumerico3 = MyBase.Columns("Numerico3")
            Me.columnNumerico4 = MyBase.Columns("Numerico4")
            Me.columnNumerico5 = MyBase.Columns("Numerico5")
            Me.columnNumerico6 = MyBase.Columns("Numerico6")
            Me.columnNumerico7 = MyBase.Columns("Numerico7")
            Me.columnNumerico8 = MyBase.Columns("Numerico8")
            Me.columnNumerico9 = MyBase.Columns("Numerico9")
            Me.columnNumerico10 = MyBase.Columns("Numerico10")
            Me.columnNumericoInt1 = MyBase.Columns("NumericoInt1")
            Me.columnNumericoInt2 = MyBase.Columns("NumericoInt2")
            Me.columnNumericoInt3 = MyBase.Columns("NumericoInt3")
            Me.columnNumericoInt4 = MyBase.Columns("NumericoInt4")
            Me.columnNumericoInt5 = MyBase.Columns("NumericoInt5")
            Me.columnCadena1 = MyBase.Columns("Cadena1")
            Me.columnCadena2 = MyBase.Columns("Cadena2")
            Me.columnCadena3 = MyBase.Columns("Cadena3")
            Me.columnCadena4 = MyBase.Columns("Cadena4")
            Me.columnCadena5 = MyBase.Columns("Cadena5")
            Me.columnCadena6 = MyBase.Columns("Cadena6")
            Me.columnCadena7 = MyBase.Columns("Cadena7")
            Me.columnCadena8 = MyBase.Columns("Cadena8")
            Me.columnCadena9 = MyBase.Columns("Cadena9")
            Me.columnCadena10 = MyBase.Columns("Cadena10")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnNumerico2 = New Global.System.Data.DataColumn("Numerico2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico2)
            Me.columnNumerico3 = New Global.System.Data.DataColumn("Numerico3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico3)
            Me.columnNumerico4 = New Global.System.Data.DataColumn("Numerico4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico4)
            Me.columnNumerico5 = New Global.System.Data.DataColumn("Numerico5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico5)
            Me.columnNumerico6 = New Global.System.Data.DataColumn("Numerico6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico6)
            Me.columnNumerico7 = New Global.System.Data.DataColumn("Numerico7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico7)
            Me.columnNumerico8 = New Global.System.Data.DataColumn("Numerico8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico8)
            Me.columnNumerico9 = New Global.System.Data.DataColumn("Numerico9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico9)
            Me.columnNumerico10 = New Global.System.Data.DataColumn("Numerico10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico10)
            Me.columnNumericoInt1 = New Global.System.Data.DataColumn("NumericoInt1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt1)
            Me.columnNumericoInt2 = New Global.System.Data.DataColumn("NumericoInt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt2)
            Me.columnNumericoInt3 = New Global.System.Data.DataColumn("NumericoInt3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt3)
            Me.columnNumericoInt4 = New Global.System.Data.DataColumn("NumericoInt4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt4)
            Me.columnNumericoInt5 = New Global.System.Data.DataColumn("NumericoInt5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt5)
            Me.columnCadena1 = New Global.System.Data.DataColumn("Cadena1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena1)
            Me.columnCadena2 = New Global.System.Data.DataColumn("Cadena2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena2)
            Me.columnCadena3 = New Global.System.Data.DataColumn("Cadena3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena3)
            Me.columnCadena4 = New Global.System.Data.DataColumn("Cadena4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena4)
            Me.columnCadena5 = New Global.System.Data.DataColumn("Cadena5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena5)
            Me.columnCadena6 = New Global.System.Data.DataColumn("Cadena6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena6)
            Me.columnCadena7 = New Global.System.Data.DataColumn("Cadena7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena7)
            Me.columnCadena8 = New Global.System.Data.DataColumn("Cadena8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena8)
            Me.columnCadena9 = New Global.System.Data.DataColumn("Cadena9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena9)
            Me.columnCadena10 = New Global.System.Data.DataColumn("Cadena10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena10)
        End Sub

        Public Function NewGeneralRow() As GeneralRow
            Return CType(Me.NewRow,GeneralRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GeneralRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GeneralRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent GeneralRowChanged(Me, New GeneralRowChangeEvent(CType(e.Row,GeneralRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent GeneralRowChanging(Me, New GeneralRowChangeEvent(CType(e.Row,GeneralRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent GeneralRowDeleted(Me, New GeneralRowChangeEvent(CType(e.Row,GeneralRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent GeneralRowDeleting(Me, New GeneralRowChangeEvent(CType(e.Row,GeneralRow), e.Action))
        End Sub

        Public Sub RemoveGeneralRow(ByVal row As GeneralRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class GeneralRow
        Inherits Global.System.Data.DataRow

        Private tableGeneral As GeneralDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGeneral = CType(Me.Table,GeneralDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.FechaColumn) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico1Column) = value
            End Set
        End Property

        Public Property Numerico2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico2' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico2Column) = value
            End Set
        End Property

        Public Property Numerico3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico3' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico3Column) = value
            End Set
        End Property

        Public Property Numerico4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico4' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico4Column) = value
            End Set
        End Property

        Public Property Numerico5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico5' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico5Column) = value
            End Set
        End Property

        Public Property Numerico6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico6' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico6Column) = value
            End Set
        End Property

        Public Property Numerico7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico7' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico7Column) = value
            End Set
        End Property

        Public Property Numerico8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico8' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico8Column) = value
            End Set
        End Property

        Public Property Numerico9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico9' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico9Column) = value
            End Set
        End Property

        Public Property Numerico10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Numerico10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico10' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Numerico10Column) = value
            End Set
        End Property

        Public Property NumericoInt1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.NumericoInt1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt1' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.NumericoInt1Column) = value
            End Set
        End Property

        Public Property NumericoInt2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.NumericoInt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt2' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.NumericoInt2Column) = value
            End Set
        End Property

        Public Property NumericoInt3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.NumericoInt3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt3' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.NumericoInt3Column) = value
            End Set
        End Property

        Public Property NumericoInt4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.NumericoInt4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt4' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.NumericoInt4Column) = value
            End Set
        End Property

        Public Property NumericoInt5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.NumericoInt5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt5' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.NumericoInt5Column) = value
            End Set
        End Property

        Public Property Cadena1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena1' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena1Column) = value
            End Set
        End Property

        Public Property Cadena2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena2' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena2Column) = value
            End Set
        End Property

        Public Property Cadena3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena3' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena3Column) = value
            End Set
        End Property

        Public Property Cadena4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena4' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena4Column) = value
            End Set
        End Property

        Public Property Cadena5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena5' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena5Column) = value
            End Set
        End Property

        Public Property Cadena6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena6' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena6Column) = value
            End Set
        End Property

        Public Property Cadena7() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena7' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena7Column) = value
            End Set
        End Property

        Public Property Cadena8() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena8' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena8Column) = value
            End Set
        End Property

        Public Property Cadena9() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena9' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena9Column) = value
            End Set
        End Property

        Public Property Cadena10() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral.Cadena10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena10' in table 'General' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral.Cadena10Column) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableGeneral.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableGeneral.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableGeneral.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableGeneral.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico2Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico2Column)
        End Function

        Public Sub SetNumerico2Null()
            Me(Me.tableGeneral.Numerico2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico3Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico3Column)
        End Function

        Public Sub SetNumerico3Null()
            Me(Me.tableGeneral.Numerico3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico4Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico4Column)
        End Function

        Public Sub SetNumerico4Null()
            Me(Me.tableGeneral.Numerico4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico5Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico5Column)
        End Function

        Public Sub SetNumerico5Null()
            Me(Me.tableGeneral.Numerico5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico6Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico6Column)
        End Function

        Public Sub SetNumerico6Null()
            Me(Me.tableGeneral.Numerico6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico7Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico7Column)
        End Function

        Public Sub SetNumerico7Null()
            Me(Me.tableGeneral.Numerico7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico8Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico8Column)
        End Function

        Public Sub SetNumerico8Null()
            Me(Me.tableGeneral.Numerico8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico9Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico9Column)
        End Function

        Public Sub SetNumerico9Null()
            Me(Me.tableGeneral.Numerico9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico10Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Numerico10Column)
        End Function

        Public Sub SetNumerico10Null()
            Me(Me.tableGeneral.Numerico10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt1Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.NumericoInt1Column)
        End Function

        Public Sub SetNumericoInt1Null()
            Me(Me.tableGeneral.NumericoInt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt2Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.NumericoInt2Column)
        End Function

        Public Sub SetNumericoInt2Null()
            Me(Me.tableGeneral.NumericoInt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt3Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.NumericoInt3Column)
        End Function

        Public Sub SetNumericoInt3Null()
            Me(Me.tableGeneral.NumericoInt3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt4Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.NumericoInt4Column)
        End Function

        Public Sub SetNumericoInt4Null()
            Me(Me.tableGeneral.NumericoInt4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt5Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.NumericoInt5Column)
        End Function

        Public Sub SetNumericoInt5Null()
            Me(Me.tableGeneral.NumericoInt5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena1Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena1Column)
        End Function

        Public Sub SetCadena1Null()
            Me(Me.tableGeneral.Cadena1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena2Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena2Column)
        End Function

        Public Sub SetCadena2Null()
            Me(Me.tableGeneral.Cadena2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena3Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena3Column)
        End Function

        Public Sub SetCadena3Null()
            Me(Me.tableGeneral.Cadena3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena4Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena4Column)
        End Function

        Public Sub SetCadena4Null()
            Me(Me.tableGeneral.Cadena4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena5Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena5Column)
        End Function

        Public Sub SetCadena5Null()
            Me(Me.tableGeneral.Cadena5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena6Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena6Column)
        End Function

        Public Sub SetCadena6Null()
            Me(Me.tableGeneral.Cadena6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena7Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena7Column)
        End Function

        Public Sub SetCadena7Null()
            Me(Me.tableGeneral.Cadena7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena8Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena8Column)
        End Function

        Public Sub SetCadena8Null()
            Me(Me.tableGeneral.Cadena8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena9Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena9Column)
        End Function

        Public Sub SetCadena9Null()
            Me(Me.tableGeneral.Cadena9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena10Null() As Boolean
            Return Me.IsNull(Me.tableGeneral.Cadena10Column)
        End Function

        Public Sub SetCadena10Null()
            Me(Me.tableGeneral.Cadena10Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class GeneralRowChangeEvent

        Private eventRow As GeneralRow

        Public Sub New(ByVal row As GeneralRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As GeneralRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class General1DataTable
        Inherits Global.System.Data.TypedTableBase(Of General1Row)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnNumerico2 As Global.System.Data.DataColumn

        Private columnNumerico3 As Global.System.Data.DataColumn

        Private columnNumerico4 As Global.System.Data.DataColumn

        Private columnNumerico5 As Global.System.Data.DataColumn

        Private columnNumerico6 As Global.System.Data.DataColumn

        Private columnNumerico7 As Global.System.Data.DataColumn

        Private columnNumerico8 As Global.System.Data.DataColumn

        Private columnNumerico9 As Global.System.Data.DataColumn

        Private columnNumerico10 As Global.System.Data.DataColumn

        Private columnNumericoInt1 As Global.System.Data.DataColumn

        Private columnNumericoInt2 As Global.System.Data.DataColumn

        Private columnNumericoInt3 As Global.System.Data.DataColumn

        Private columnNumericoInt4 As Global.System.Data.DataColumn

        Private columnNumericoInt5 As Global.System.Data.DataColumn

        Private columnNumericoInt6 As Global.System.Data.DataColumn

        Private columnNumerico11 As Global.System.Data.DataColumn

        Private columnNumerico12 As Global.System.Data.DataColumn

        Private columnNumerico13 As Global.System.Data.DataColumn

        Private columnNumerico14 As Global.System.Data.DataColumn

        Private columnNumerico15 As Global.System.Data.DataColumn

        Private columnCadena1 As Global.System.Data.DataColumn

        Private columnCadena2 As Global.System.Data.DataColumn

        Private columnCadena3 As Global.System.Data.DataColumn

        Private columnCadena4 As Global.System.Data.DataColumn

        Private columnCadena5 As Global.System.Data.DataColumn

        Private columnCadena6 As Global.System.Data.DataColumn

        Private columnCadena7 As Global.System.Data.DataColumn

        Private columnCadena8 As Global.System.Data.DataColumn

        Private columnCadena9 As Global.System.Data.DataColumn

        Private columnNumerico16 As Global.System.Data.DataColumn

        Private columnNumerico17 As Global.System.Data.DataColumn

        Private columnNumerico18 As Global.System.Data.DataColumn

        Private columnNumerico19 As Global.System.Data.DataColumn

        Private columnNumerico20 As Global.System.Data.DataColumn

        Public Event General1RowChanging As General1RowChangeEventHandler

        Public Event General1RowChanged As General1RowChangeEventHandler

        Public Event General1RowDeleting As General1RowChangeEventHandler

        Public Event General1RowDeleted As General1RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "General1"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Numerico1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico1
            End Get
        End Property

        Public ReadOnly Property Numerico2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico2
            End Get
        End Property

        Public ReadOnly Property Numerico3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico3
            End Get
        End Property

        Public ReadOnly Property Numerico4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico4
            End Get
        End Property

        Public ReadOnly Property Numerico5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico5
            End Get
        End Property

        Public ReadOnly Property Numerico6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico6
            End Get
        End Property

        Public ReadOnly Property Numerico7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico7
            End Get
        End Property

        Public ReadOnly Property Numerico8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico8
            End Get
        End Property

        Public ReadOnly Property Numerico9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico9
            End Get
        End Property

        Public ReadOnly Property Numerico10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico10
            End Get
        End Property

        Public ReadOnly Property NumericoInt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt1
            End Get
        End Property

        Public ReadOnly Property NumericoInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt2
            End Get
        End Property

        Public ReadOnly Property NumericoInt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt3
            End Get
        End Property

        Public ReadOnly Property NumericoInt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt4
            End Get
        End Property

        Public ReadOnly Property NumericoInt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt5
            End Get
        End Property

        Public ReadOnly Property NumericoInt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt6
            End Get
        End Property

        Public ReadOnly Property Numerico11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico11
            End Get
        End Property

        Public ReadOnly Property Numerico12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico12
            End Get
        End Property

        Public ReadOnly Property Numerico13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico13
            End Get
        End Property

        Public ReadOnly Property Numerico14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico14
            End Get
        End Property

        Public ReadOnly Property Numerico15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico15
            End Get
        End Property

        Public ReadOnly Property Cadena1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena1
            End Get
        End Property

        Public ReadOnly Property Cadena2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena2
            End Get
        End Property

        Public ReadOnly Property Cadena3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena3
            End Get
        End Property

        Public ReadOnly Property Cadena4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena4
            End Get
        End Property

        Public ReadOnly Property Cadena5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena5
            End Get
        End Property

        Public ReadOnly Property Cadena6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena6
            End Get
        End Property

        Public ReadOnly Property Cadena7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena7
            End Get
        End Property

        Public ReadOnly Property Cadena8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena8
            End Get
        End Property

        Public ReadOnly Property Cadena9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena9
            End Get
        End Property

        Public ReadOnly Property Numerico16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico16
            End Get
        End Property

        Public ReadOnly Property Numerico17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico17
            End Get
        End Property

        Public ReadOnly Property Numerico18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico18
            End Get
        End Property

        Public ReadOnly Property Numerico19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico19
            End Get
        End Property

        Public ReadOnly Property Numerico20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico20
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As General1Row
            Get
                Return CType(Me.Rows(index),General1Row)
            End Get
        End Property

        Public Overloads Sub AddGeneral1Row(ByVal row As General1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddGeneral1Row(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Numerico1 As Decimal, ByVal Numerico2 As Decimal, ByVal Numerico3 As Decimal, ByVal Numerico4 As Decimal, ByVal Numerico5 As Decimal, ByVal Numerico6 As Decimal, ByVal Numerico7 As Decimal, ByVal Numerico8 As Decimal, ByVal Numerico9 As Decimal, ByVal Numerico10 As Decimal, ByVal NumericoInt1 As Integer, ByVal NumericoInt2 As Integer, ByVal NumericoInt3 As Integer, ByVal NumericoInt4 As Integer, ByVal NumericoInt5 As Integer, ByVal NumericoInt6 As Integer, ByVal Numerico11 As Decimal, ByVal Numerico12 As Decimal, ByVal Numerico13 As Decimal, ByVal Numerico14 As Decimal, ByVal Numerico15 As Decimal, ByVal Cadena1 As String, ByVal Cadena2 As String, ByVal Cadena3 As String, ByVal Cadena4 As String, ByVal Cadena5 As String, ByVal Cadena6 As String, ByVal Cadena7 As String, ByVal Cadena8 As String, ByVal Cadena9 As String, ByVal Numerico16 As Decimal, ByVal Numerico17 As Decimal, ByVal Numerico18 As Decimal, ByVal Numerico19 As Decimal, ByVal Numerico20 As Decimal) As General1Row
            Dim rowGeneral1Row As General1Row = CType(Me.NewRow,General1Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Numerico1, Numerico2, Numerico3, Numerico4, Numerico5, Numerico6, Numerico7, Numerico8, Numerico9, Numerico10, NumericoInt1, NumericoInt2, NumericoInt3, NumericoInt4, NumericoInt5, NumericoInt6, Numerico11, Numerico12, Numerico13, Numerico14, Numerico15, Cadena1, Cadena2, Cadena3, Cadena4, Cadena5, Cadena6, Cadena7, Cadena8, Cadena9, Numerico16, Numerico17, Numerico18, Numerico19, Numerico20}
            rowGeneral1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowGeneral1Row)
            Return rowGeneral1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As General1DataTable = CType(MyBase.Clone,General1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New General1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnNumerico2 = MyBase.Columns("Numerico2")
            Me.columnNumerico3 = MyBase.Columns("Numerico3")
            Me.columnNumerico4 = MyBase.Columns("Numerico4")
            Me.columnNumerico5 = MyBase.Columns("Numerico5")
            Me.columnNumerico6 = MyBase.Columns("Numerico6")
            Me.columnNumerico7 = MyBase.Columns("Numerico7")
            Me.columnNumerico8 = MyBase.Columns("Numerico8")
            Me.columnNumerico9 = MyBase.Columns("Numerico9")
            Me.columnNumerico10 = MyBase.Columns("Numerico10")
            Me.columnNumericoInt1 = MyBase.Columns("NumericoInt1")
            Me.columnNumericoInt2 = MyBase.Columns("NumericoInt2")
            Me.columnNumericoInt3 = MyBase.Columns("NumericoInt3")
            Me.columnNumericoInt4 = MyBase.Columns("NumericoInt4")
            Me.columnNumericoInt5 = MyBase.Columns("NumericoInt5")
            Me.columnNumericoInt6 = MyBase.Columns("NumericoInt6")
            Me.columnNumerico11 = MyBase.Columns("Numerico11")
            Me.columnNumerico12 = MyBase.Columns("Numerico12")
            Me.columnNumerico13 = MyBase.Columns("Numerico13")
            Me.columnNumerico14 = MyBase.Columns("Numerico14")
            Me.columnNumerico15 = MyBase.Columns("Numerico15")
            Me.columnCadena1 = MyBase.Columns("Cadena1")
            Me.columnCadena2 = MyBase.Columns("Cadena2")
            Me.columnCadena3 = MyBase.Columns("Cadena3")
            Me.columnCadena4 = MyBase.Columns("Cadena4")
            Me.columnCadena5 = MyBase.Columns("Cadena5")
            Me.columnCadena6 = MyBase.Columns("Cadena6")
            Me.columnCadena7 = MyBase.Columns("Cadena7")
            Me.columnCadena8 = MyBase.Columns("Cadena8")
            Me.columnCadena9 = MyBase.Columns("Cadena9")
            Me.columnNumerico16 = MyBase.Columns("Numerico16")
            Me.columnNumerico17 = MyBase.Columns("Numerico17")
            Me.columnNumerico18 = MyBase.Columns("Numerico18")
            Me.columnNumerico19 = MyBase.Columns("Numerico19")
            Me.columnNumerico20 = MyBase.Columns("Numerico20")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnNumerico2 = New Global.System.Data.DataColumn("Numerico2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico2)
            Me.columnNumerico3 = New Global.System.Data.DataColumn("Numerico3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico3)
            Me.columnNumerico4 = New Global.System.Data.DataColumn("Numerico4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico4)
            Me.columnNumerico5 = New Global.System.Data.DataColumn("Numerico5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico5)
            Me.columnNumerico6 = New Global.System.Data.DataColumn("Numerico6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico6)
            Me.columnNumerico7 = New Global.System.Data.DataColumn("Numerico7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico7)
            Me.columnNumerico8 = New Global.System.Data.DataColumn("Numerico8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico8)
            Me.columnNumerico9 = New Global.System.Data.DataColumn("Numerico9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico9)
            Me.columnNumerico10 = New Global.System.Data.DataColumn("Numerico10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico10)
            Me.columnNumericoInt1 = New Global.System.Data.DataColumn("NumericoInt1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt1)
            Me.columnNumericoInt2 = New Global.System.Data.DataColumn("NumericoInt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt2)
            Me.columnNumericoInt3 = New Global.System.Data.DataColumn("NumericoInt3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt3)
            Me.columnNumericoInt4 = New Global.System.Data.DataColumn("NumericoInt4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt4)
            Me.columnNumericoInt5 = New Global.System.Data.DataColumn("NumericoInt5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt5)
            Me.columnNumericoInt6 = New Global.System.Data.DataColumn("NumericoInt6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt6)
            Me.columnNumerico11 = New Global.System.Data.DataColumn("Numerico11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico11)
            Me.columnNumerico12 = New Global.System.Data.DataColumn("Numerico12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico12)
            Me.columnNumerico13 = New Global.System.Data.DataColumn("Numerico13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico13)
            Me.columnNumerico14 = New Global.System.Data.DataColumn("Numerico14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico14)
            Me.columnNumerico15 = New Global.System.Data.DataColumn("Numerico15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico15)
            Me.columnCadena1 = New Global.System.Data.DataColumn("Cadena1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena1)
            Me.columnCadena2 = New Global.System.Data.DataColumn("Cadena2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena2)
            Me.columnCadena3 = New Global.System.Data.DataColumn("Cadena3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena3)
            Me.columnCadena4 = New Global.System.Data.DataColumn("Cadena4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena4)
            Me.columnCadena5 = New Global.System.Data.DataColumn("Cadena5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena5)
            Me.columnCadena6 = New Global.System.Data.DataColumn("Cadena6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena6)
            Me.columnCadena7 = New Global.System.Data.DataColumn("Cadena7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena7)
            Me.columnCadena8 = New Global.System.Data.DataColumn("Cadena8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena8)
            Me.columnCadena9 = New Global.System.Data.DataColumn("Cadena9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena9)
            Me.columnNumerico16 = New Global.System.Data.DataColumn("Numerico16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico16)
            Me.columnNumerico17 = New Global.System.Data.DataColumn("Numerico17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico17)
            Me.columnNumerico18 = New Global.System.Data.DataColumn("Numerico18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico18)
            Me.columnNumerico19 = New Global.System.Data.DataColumn("Numerico19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico19)
            Me.columnNumerico20 = New Global.System.Data.DataColumn("Numerico20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico20)
        End Sub

        Public Function NewGeneral1Row() As General1Row
            Return CType(Me.NewRow,General1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New General1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(General1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent General1RowChanged(Me, New General1RowChangeEvent(CType(e.Row,General1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent General1RowChanging(Me, New General1RowChangeEvent(CType(e.Row,General1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent General1RowDeleted(Me, New General1RowChangeEvent(CType(e.Row,General1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent General1RowDeleting(Me, New General1RowChangeEvent(CType(e.Row,General1Row), e.Action))
        End Sub

        Public Sub RemoveGeneral1Row(ByVal row As General1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class General1Row
        Inherits Global.System.Data.DataRow

        Private tableGeneral1 As General1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGeneral1 = CType(Me.Table,General1DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.FechaColumn) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico1Column) = value
            End Set
        End Property

        Public Property Numerico2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico2' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico2Column) = value
            End Set
        End Property

        Public Property Numerico3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico3' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico3Column) = value
            End Set
        End Property

        Public Property Numerico4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico4' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico4Column) = value
            End Set
        End Property

        Public Property Numerico5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico5' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico5Column) = value
            End Set
        End Property

        Public Property Numerico6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico6' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico6Column) = value
            End Set
        End Property

        Public Property Numerico7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico7' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico7Column) = value
            End Set
        End Property

        Public Property Numerico8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico8' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico8Column) = value
            End Set
        End Property

        Public Property Numerico9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico9' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico9Column) = value
            End Set
        End Property

        Public Property Numerico10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico10' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico10Column) = value
            End Set
        End Property

        Public Property NumericoInt1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.NumericoInt1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt1' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.NumericoInt1Column) = value
            End Set
        End Property

        Public Property NumericoInt2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.NumericoInt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt2' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.NumericoInt2Column) = value
            End Set
        End Property

        Public Property NumericoInt3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.NumericoInt3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt3' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.NumericoInt3Column) = value
            End Set
        End Property

        Public Property NumericoInt4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.NumericoInt4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt4' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.NumericoInt4Column) = value
            End Set
        End Property

        Public Property NumericoInt5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.NumericoInt5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt5' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.NumericoInt5Column) = value
            End Set
        End Property

        Public Property NumericoInt6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.NumericoInt6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt6' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.NumericoInt6Column) = value
            End Set
        End Property

        Public Property Numerico11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico11' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico11Column) = value
            End Set
        End Property

        Public Property Numerico12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico12' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico12Column) = value
            End Set
        End Property

        Public Property Numerico13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico13' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico13Column) = value
            End Set
        End Property

        Public Property Numerico14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico14' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico14Column) = value
            End Set
        End Property

        Public Property Numerico15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico15' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico15Column) = value
            End Set
        End Property

        Public Property Cadena1() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena1' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena1Column) = value
            End Set
        End Property

        Public Property Cadena2() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena2' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena2Column) = value
            End Set
        End Property

        Public Property Cadena3() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena3' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena3Column) = value
            End Set
        End Property

        Public Property Cadena4() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena4' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena4Column) = value
            End Set
        End Property

        Public Property Cadena5() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena5' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena5Column) = value
            End Set
        End Property

        Public Property Cadena6() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena6' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena6Column) = value
            End Set
        End Property

        Public Property Cadena7() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena7' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena7Column) = value
            End Set
        End Property

        Public Property Cadena8() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena8' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena8Column) = value
            End Set
        End Property

        Public Property Cadena9() As String
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Cadena9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena9' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Cadena9Column) = value
            End Set
        End Property

        Public Property Numerico16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico16' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico16Column) = value
            End Set
        End Property

        Public Property Numerico17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico17' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico17Column) = value
            End Set
        End Property

        Public Property Numerico18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico18' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico18Column) = value
            End Set
        End Property

        Public Property Numerico19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico19' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico19Column) = value
            End Set
        End Property

        Public Property Numerico20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableGeneral1.Numerico20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico20' in table 'General1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGeneral1.Numerico20Column) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableGeneral1.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableGeneral1.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableGeneral1.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableGeneral1.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableGeneral1.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico2Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico2Column)
        End Function

        Public Sub SetNumerico2Null()
            Me(Me.tableGeneral1.Numerico2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico3Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico3Column)
        End Function

        Public Sub SetNumerico3Null()
            Me(Me.tableGeneral1.Numerico3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico4Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico4Column)
        End Function

        Public Sub SetNumerico4Null()
            Me(Me.tableGeneral1.Numerico4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico5Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico5Column)
        End Function

        Public Sub SetNumerico5Null()
            Me(Me.tableGeneral1.Numerico5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico6Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico6Column)
        End Function

        Public Sub SetNumerico6Null()
            Me(Me.tableGeneral1.Numerico6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico7Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico7Column)
        End Function

        Public Sub SetNumerico7Null()
            Me(Me.tableGeneral1.Numerico7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico8Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico8Column)
        End Function

        Public Sub SetNumerico8Null()
            Me(Me.tableGeneral1.Numerico8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico9Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico9Column)
        End Function

        Public Sub SetNumerico9Null()
            Me(Me.tableGeneral1.Numerico9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico10Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico10Column)
        End Function

        Public Sub SetNumerico10Null()
            Me(Me.tableGeneral1.Numerico10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt1Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.NumericoInt1Column)
        End Function

        Public Sub SetNumericoInt1Null()
            Me(Me.tableGeneral1.NumericoInt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt2Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.NumericoInt2Column)
        End Function

        Public Sub SetNumericoInt2Null()
            Me(Me.tableGeneral1.NumericoInt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt3Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.NumericoInt3Column)
        End Function

        Public Sub SetNumericoInt3Null()
            Me(Me.tableGeneral1.NumericoInt3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt4Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.NumericoInt4Column)
        End Function

        Public Sub SetNumericoInt4Null()
            Me(Me.tableGeneral1.NumericoInt4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt5Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.NumericoInt5Column)
        End Function

        Public Sub SetNumericoInt5Null()
            Me(Me.tableGeneral1.NumericoInt5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt6Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.NumericoInt6Column)
        End Function

        Public Sub SetNumericoInt6Null()
            Me(Me.tableGeneral1.NumericoInt6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico11Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico11Column)
        End Function

        Public Sub SetNumerico11Null()
            Me(Me.tableGeneral1.Numerico11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico12Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico12Column)
        End Function

        Public Sub SetNumerico12Null()
            Me(Me.tableGeneral1.Numerico12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico13Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico13Column)
        End Function

        Public Sub SetNumerico13Null()
            Me(Me.tableGeneral1.Numerico13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico14Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico14Column)
        End Function

        Public Sub SetNumerico14Null()
            Me(Me.tableGeneral1.Numerico14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico15Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico15Column)
        End Function

        Public Sub SetNumerico15Null()
            Me(Me.tableGeneral1.Numerico15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena1Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena1Column)
        End Function

        Public Sub SetCadena1Null()
            Me(Me.tableGeneral1.Cadena1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena2Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena2Column)
        End Function

        Public Sub SetCadena2Null()
            Me(Me.tableGeneral1.Cadena2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena3Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena3Column)
        End Function

        Public Sub SetCadena3Null()
            Me(Me.tableGeneral1.Cadena3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena4Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena4Column)
        End Function

        Public Sub SetCadena4Null()
            Me(Me.tableGeneral1.Cadena4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena5Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena5Column)
        End Function

        Public Sub SetCadena5Null()
            Me(Me.tableGeneral1.Cadena5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena6Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena6Column)
        End Function

        Public Sub SetCadena6Null()
            Me(Me.tableGeneral1.Cadena6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena7Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena7Column)
        End Function

        Public Sub SetCadena7Null()
            Me(Me.tableGeneral1.Cadena7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena8Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena8Column)
        End Function

        Public Sub SetCadena8Null()
            Me(Me.tableGeneral1.Cadena8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena9Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Cadena9Column)
        End Function

        Public Sub SetCadena9Null()
            Me(Me.tableGeneral1.Cadena9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico16Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico16Column)
        End Function

        Public Sub SetNumerico16Null()
            Me(Me.tableGeneral1.Numerico16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico17Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico17Column)
        End Function

        Public Sub SetNumerico17Null()
            Me(Me.tableGeneral1.Numerico17Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico18Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico18Column)
        End Function

        Public Sub SetNumerico18Null()
            Me(Me.tableGeneral1.Numerico18Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico19Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico19Column)
        End Function

        Public Sub SetNumerico19Null()
            Me(Me.tableGeneral1.Numerico19Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico20Null() As Boolean
            Return Me.IsNull(Me.tableGeneral1.Numerico20Column)
        End Function

        Public Sub SetNumerico20Null()
            Me(Me.tableGeneral1.Numerico20Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class General1RowChangeEvent

        Private eventRow As General1Row

        Public Sub New(ByVal row As General1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As General1Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class PresenciaDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresenciaRow)

        Public Event PresenciaRowChanging As PresenciaRowChangeEventHandler

        Public Event PresenciaRowChanged As PresenciaRowChangeEventHandler

        Public Event PresenciaRowDeleting As PresenciaRowChangeEventHandler

        Public Event PresenciaRowDeleted As PresenciaRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Presencia"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As PresenciaRow
            Get
                Return CType(Me.Rows(index),PresenciaRow)
            End Get
        End Property

        Public Overloads Sub AddPresenciaRow(ByVal row As PresenciaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PresenciaDataTable = CType(MyBase.Clone,PresenciaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PresenciaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewPresenciaRow() As PresenciaRow
            Return CType(Me.NewRow,PresenciaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PresenciaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PresenciaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PresenciaRowChanged(Me, New PresenciaRowChangeEvent(CType(e.Row,PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PresenciaRowChanging(Me, New PresenciaRowChangeEvent(CType(e.Row,PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PresenciaRowDeleted(Me, New PresenciaRowChangeEvent(CType(e.Row,PresenciaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PresenciaRowDeleting(Me, New PresenciaRowChangeEvent(CType(e.Row,PresenciaRow), e.Action))
        End Sub

        Public Sub RemovePresenciaRow(ByVal row As PresenciaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PresenciaRow
        Inherits Global.System.Data.DataRow

        Private tablePresencia As PresenciaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePresencia = CType(Me.Table,PresenciaDataTable)
        End Sub

    End Class

    Partial Public Class PresenciaRowChangeEvent

        Private eventRow As PresenciaRow

        Public Sub New(ByVal row As PresenciaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As PresenciaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DataTable1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable1Row)

        Public Event DataTable1RowChanging As DataTable1RowChangeEventHandler

        Public Event DataTable1RowChanged As DataTable1RowChangeEventHandler

        Public Event DataTable1RowDeleting As DataTable1RowChangeEventHandler

        Public Event DataTable1RowDeleted As DataTable1RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable1"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DataTable1Row
            Get
                Return CType(Me.Rows(index),DataTable1Row)
            End Get
        End Property

        Public Overloads Sub AddDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable1DataTable = CType(MyBase.Clone,DataTable1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable1DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDataTable1Row() As DataTable1Row
            Return CType(Me.NewRow,DataTable1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataTable1RowChanged(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataTable1RowChanging(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataTable1RowDeleted(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataTable1RowDeleting(Me, New DataTable1RowChangeEvent(CType(e.Row,DataTable1Row), e.Action))
        End Sub

        Public Sub RemoveDataTable1Row(ByVal row As DataTable1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DataTable1Row
        Inherits Global.System.Data.DataRow

        Private tableDataTable1 As DataTable1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable1 = CType(Me.Table,DataTable1DataTable)
        End Sub

    End Class

    Partial Public Class DataTable1RowChangeEvent

        Private eventRow As DataTable1Row

        Public Sub New(ByVal row As DataTable1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DataTable1Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class RemesasDataTable
        Inherits Global.System.Data.TypedTableBase(Of RemesasRow)

        Public Event RemesasRowChanging As RemesasRowChangeEventHandler

        Public Event RemesasRowChanged As RemesasRowChangeEventHandler

        Public Event RemesasRowDeleting As RemesasRowChangeEventHandler

        Public Event RemesasRowDeleted As RemesasRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Remesas"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As RemesasRow
            Get
                Return CType(Me.Rows(index),RemesasRow)
            End Get
        End Property

        Public Overloads Sub AddRemesasRow(ByVal row As RemesasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RemesasDataTable = CType(MyBase.Clone,RemesasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RemesasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewRemesasRow() As RemesasRow
            Return CType(Me.NewRow,RemesasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RemesasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RemesasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RemesasRowChanged(Me, New RemesasRowChangeEvent(CType(e.Row,RemesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RemesasRowChanging(Me, New RemesasRowChangeEvent(CType(e.Row,RemesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RemesasRowDeleted(Me, New RemesasRowChangeEvent(CType(e.Row,RemesasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RemesasRowDeleting(Me, New RemesasRowChangeEvent(CType(e.Row,RemesasRow), e.Action))
        End Sub

        Public Sub RemoveRemesasRow(ByVal row As RemesasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class RemesasRow
        Inherits Global.System.Data.DataRow

        Private tableRemesas As RemesasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemesas = CType(Me.Table,RemesasDataTable)
        End Sub

    End Class

    Partial Public Class RemesasRowChangeEvent

        Private eventRow As RemesasRow

        Public Sub New(ByVal row As RemesasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As RemesasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class Remesas_LineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of Remesas_LineasRow)

        Public Event Remesas_LineasRowChanging As Remesas_LineasRowChangeEventHandler

        Public Event Remesas_LineasRowChanged As Remesas_LineasRowChangeEventHandler

        Public Event Remesas_LineasRowDeleting As Remesas_LineasRowChangeEventHandler

        Public Event Remesas_LineasRowDeleted As Remesas_LineasRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Remesas_Lineas"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As Remesas_LineasRow
            Get
                Return CType(Me.Rows(index),Remesas_LineasRow)
            End Get
        End Property

        Public Overloads Sub AddRemesas_LineasRow(ByVal row As Remesas_LineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Remesas_LineasDataTable = CType(MyBase.Clone,Remesas_LineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Remesas_LineasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewRemesas_LineasRow() As Remesas_LineasRow
            Return CType(Me.NewRow,Remesas_LineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Remesas_LineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Remesas_LineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Remesas_LineasRowChanged(Me, New Remesas_LineasRowChangeEvent(CType(e.Row,Remesas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Remesas_LineasRowChanging(Me, New Remesas_LineasRowChangeEvent(CType(e.Row,Remesas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Remesas_LineasRowDeleted(Me, New Remesas_LineasRowChangeEvent(CType(e.Row,Remesas_LineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Remesas_LineasRowDeleting(Me, New Remesas_LineasRowChangeEvent(CType(e.Row,Remesas_LineasRow), e.Action))
        End Sub

        Public Sub RemoveRemesas_LineasRow(ByVal row As Remesas_LineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Remesas_LineasRow
        Inherits Global.System.Data.DataRow

        Private tableRemesas_Lineas As Remesas_LineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemesas_Lineas = CType(Me.Table,Remesas_LineasDataTable)
        End Sub

    End Class

    Partial Public Class Remesas_LineasRowChangeEvent

        Private eventRow As Remesas_LineasRow

        Public Sub New(ByVal row As Remesas_LineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As Remesas_LineasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class ComisionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ComisionesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnRepresentante As Global.System.Data.DataColumn

        Private columnNombre_Representante As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNum_Albaran As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnImporte_Vendido As Global.System.Data.DataColumn

        Private columnImporte_Comision As Global.System.Data.DataColumn

        Private columnImporte_Retencion As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnPorcentaje As Global.System.Data.DataColumn

        Public Event ComisionesRowChanging As ComisionesRowChangeEventHandler

        Public Event ComisionesRowChanged As ComisionesRowChangeEventHandler

        Public Event ComisionesRowDeleting As ComisionesRowChangeEventHandler

        Public Event ComisionesRowDeleted As ComisionesRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Comisiones"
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

        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        Public ReadOnly Property Nombre_RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Representante
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Num_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Albaran
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Importe_VendidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Vendido
            End Get
        End Property

        Public ReadOnly Property Importe_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Comision
            End Get
        End Property

        Public ReadOnly Property Importe_RetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Retencion
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property PorcentajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcentaje
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ComisionesRow
            Get
                Return CType(Me.Rows(index),ComisionesRow)
            End Get
        End Property

        Public Overloads Sub AddComisionesRow(ByVal row As ComisionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddComisionesRow(ByVal Codigo As Decimal, ByVal Representante As Decimal, ByVal Nombre_Representante As String, ByVal Serie As String, ByVal Num_Albaran As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal Importe_Vendido As Decimal, ByVal Importe_Comision As Decimal, ByVal Importe_Retencion As Decimal, ByVal Total As Decimal, ByVal Porcentaje As Decimal) As ComisionesRow
            Dim rowComisionesRow As ComisionesRow = CType(Me.NewRow,ComisionesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Representante, Nombre_Representante, Serie, Num_Albaran, Articulo, Descripcion, Importe_Vendido, Importe_Comision, Importe_Retencion, Total, Porcentaje}
            rowComisionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowComisionesRow)
            Return rowComisionesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ComisionesDataTable = CType(MyBase.Clone,ComisionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ComisionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnNombre_Representante = MyBase.Columns("Nombre_Representante")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNum_Albaran = MyBase.Columns("Num_Albaran")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnImporte_Vendido = MyBase.Columns("Importe_Vendido")
            Me.columnImporte_Comision = MyBase.Columns("Importe_Comision")
            Me.columnImporte_Retencion = MyBase.Columns("Importe_Retencion")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnPorcentaje = MyBase.Columns("Porcentaje")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnRepresentante = New Global.System.Data.DataColumn("Representante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepresentante)
            Me.columnNombre_Representante = New Global.System.Data.DataColumn("Nombre_Representante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Representante)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNum_Albaran = New Global.System.Data.DataColumn("Num_Albaran", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Albaran)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnImporte_Vendido = New Global.System.Data.DataColumn("Importe_Vendido", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Vendido)
            Me.columnImporte_Comision = New Global.System.Data.DataColumn("Importe_Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Comision)
            Me.columnImporte_Retencion = New Global.System.Data.DataColumn("Importe_Retencion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Retencion)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnPorcentaje = New Global.System.Data.DataColumn("Porcentaje", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcentaje)
        End Sub

        Public Function NewComisionesRow() As ComisionesRow
            Return CType(Me.NewRow,ComisionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ComisionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ComisionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ComisionesRowChanged(Me, New ComisionesRowChangeEvent(CType(e.Row,ComisionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ComisionesRowChanging(Me, New ComisionesRowChangeEvent(CType(e.Row,ComisionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ComisionesRowDeleted(Me, New ComisionesRowChangeEvent(CType(e.Row,ComisionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ComisionesRowDeleting(Me, New ComisionesRowChangeEvent(CType(e.Row,ComisionesRow), e.Action))
        End Sub

        Public Sub RemoveComisionesRow(ByVal row As ComisionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ComisionesRow
        Inherits Global.System.Data.DataRow

        Private tableComisiones As ComisionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableComisiones = CType(Me.Table,ComisionesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.CodigoColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.RepresentanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Representante' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.RepresentanteColumn) = value
            End Set
        End Property

        Public Property Nombre_Representante() As String
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.Nombre_RepresentanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Representante' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.Nombre_RepresentanteColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.SerieColumn) = value
            End Set
        End Property

        Public Property Num_Albaran() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.Num_AlbaranColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Albaran' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.Num_AlbaranColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.DescripcionColumn) = value
            End Set
        End Property

        Public Property Importe_Vendido() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.Importe_VendidoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Vendido' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.Importe_VendidoColumn) = value
            End Set
        End Property

        Public Property Importe_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.Importe_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Comision' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.Importe_ComisionColumn) = value
            End Set
        End Property

        Public Property Importe_Retencion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.Importe_RetencionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Retencion' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.Importe_RetencionColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.TotalColumn) = value
            End Set
        End Property

        Public Property Porcentaje() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableComisiones.PorcentajeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcentaje' in table 'Comisiones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisiones.PorcentajeColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableComisiones.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.RepresentanteColumn)
        End Function

        Public Sub SetRepresentanteNull()
            Me(Me.tableComisiones.RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_RepresentanteNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.Nombre_RepresentanteColumn)
        End Function

        Public Sub SetNombre_RepresentanteNull()
            Me(Me.tableComisiones.Nombre_RepresentanteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableComisiones.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_AlbaranNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.Num_AlbaranColumn)
        End Function

        Public Sub SetNum_AlbaranNull()
            Me(Me.tableComisiones.Num_AlbaranColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableComisiones.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableComisiones.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_VendidoNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.Importe_VendidoColumn)
        End Function

        Public Sub SetImporte_VendidoNull()
            Me(Me.tableComisiones.Importe_VendidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_ComisionNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.Importe_ComisionColumn)
        End Function

        Public Sub SetImporte_ComisionNull()
            Me(Me.tableComisiones.Importe_ComisionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_RetencionNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.Importe_RetencionColumn)
        End Function

        Public Sub SetImporte_RetencionNull()
            Me(Me.tableComisiones.Importe_RetencionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableComisiones.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcentajeNull() As Boolean
            Return Me.IsNull(Me.tableComisiones.PorcentajeColumn)
        End Function

        Public Sub SetPorcentajeNull()
            Me(Me.tableComisiones.PorcentajeColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class ComisionesRowChangeEvent

        Private eventRow As ComisionesRow

        Public Sub New(ByVal row As ComisionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As ComisionesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtNumericoDataTable

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNum1 As Global.System.Data.DataColumn

        Private columnNum2 As Global.System.Data.DataColumn

        Private columnNum3 As Global.System.Data.DataColumn

        Private columnNum4 As Global.System.Data.DataColumn

        Private columnNum5 As Global.System.Data.DataColumn

        Private columnNum6 As Global.System.Data.DataColumn

        Private columnNum7 As Global.System.Data.DataColumn

        Private columnNum8 As Global.System.Data.DataColumn

        Private columnNum9 As Global.System.Data.DataColumn

        Private columnNum10 As Global.System.Data.DataColumn

        Private columnNum11 As Global.System.Data.DataColumn

        Private columnNum12 As Global.System.Data.DataColumn

        Private columnNum13 As Global.System.Data.DataColumn

        Private columnNum14 As Global.System.Data.DataColumn

        Private columnNum15 As Global.System.Data.DataColumn

        Private columnNum16 As Global.System.Data.DataColumn

        Private columnNum17 As Global.System.Data.DataColumn

        Private columnNum18 As Global.System.Data.DataColumn

        Private columnNum19 As Global.System.Data.DataColumn

        Private columnNum20 As Global.System.Data.DataColumn

        Private columnNum21 As Global.System.Data.DataColumn

        Private columnNum22 As Global.System.Data.DataColumn

        Private columnNum23 As Global.System.Data.DataColumn

        Private columnNum24 As Global.System.Data.DataColumn

        Private columnNum25 As Global.System.Data.DataColumn

        Private columnNum26 As Global.System.Data.DataColumn

        Private columnNum27 As Global.System.Data.DataColumn

        Private columnNum28 As Global.System.Data.DataColumn

        Private columnNum29 As Global.System.Data.DataColumn

        Private columnNum30 As Global.System.Data.DataColumn

        Private columnNum31 As Global.System.Data.DataColumn

        Private columnNum32 As Global.System.Data.DataColumn

        Private columnNum33 As Global.System.Data.DataColumn

        Private columnNum34 As Global.System.Data.DataColumn

        Private columnNum35 As Global.System.Data.DataColumn

        Private columnNum36 As Global.System.Data.DataColumn

        Private columnNum37 As Global.System.Data.DataColumn

        Private columnNum38 As Global.System.Data.DataColumn

        Private columnNum39 As Global.System.Data.DataColumn

        Public Event DtNumericoRowChanging As DtNumericoRowChangeEventHandler

        Public Event DtNumericoRowChanged As DtNumericoRowChangeEventHandler

        Public Event DtNumericoRowDeleting As DtNumericoRowChangeEventHandler

        Public Event DtNumericoRowDeleted As DtNumericoRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtNumerico"
            Me.BeginInit
            Me.InitializeNumericColumns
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

        Public ReadOnly Property Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum1
            End Get
        End Property

        Public ReadOnly Property Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum2
            End Get
        End Property

        Public ReadOnly Property Num3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum3
            End Get
        End Property

        Public ReadOnly Property Num4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum4
            End Get
        End Property

        Public ReadOnly Property Num5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum5
            End Get
        End Property

        Public ReadOnly Property Num6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum6
            End Get
        End Property

        Public ReadOnly Property Num7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum7
            End Get
        End Property

        Public ReadOnly Property Num8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum8
            End Get
        End Property

        Public ReadOnly Property Num9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum9
            End Get
        End Property

        Public ReadOnly Property Num10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum10
            End Get
        End Property

        Public ReadOnly Property Num11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum11
            End Get
        End Property

        Public ReadOnly Property Num12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum12
            End Get
        End Property

        Public ReadOnly Property Num13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum13
            End Get
        End Property

        Public ReadOnly Property Num14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum14
            End Get
        End Property

        Public ReadOnly Property Num15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum15
            End Get
        End Property

        Public ReadOnly Property Num16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum16
            End Get
        End Property

        Public ReadOnly Property Num17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum17
            End Get
        End Property

        Public ReadOnly Property Num18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum18
            End Get
        End Property

        Public ReadOnly Property Num19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum19
            End Get
        End Property

        Public ReadOnly Property Num20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum20
            End Get
        End Property

        Public ReadOnly Property Num21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum21
            End Get
        End Property

        Public ReadOnly Property Num22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum22
            End Get
        End Property

        Public ReadOnly Property Num23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum23
            End Get
        End Property

        Public ReadOnly Property Num24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum24
            End Get
        End Property

        Public ReadOnly Property Num25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum25
            End Get
        End Property

        Public ReadOnly Property Num26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum26
            End Get
        End Property

        Public ReadOnly Property Num27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum27
            End Get
        End Property

        Public ReadOnly Property Num28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum28
            End Get
        End Property

        Public ReadOnly Property Num29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum29
            End Get
        End Property

        Public ReadOnly Property Num30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum30
            End Get
        End Property

        Public ReadOnly Property Num31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum31
            End Get
        End Property

        Public ReadOnly Property Num32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum32
            End Get
        End Property

        Public ReadOnly Property Num33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum33
            End Get
        End Property

        Public ReadOnly Property Num34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum34
            End Get
        End Property

        Public ReadOnly Property Num35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum35
            End Get
        End Property

        Public ReadOnly Property Num36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum36
            End Get
        End Property

        Public ReadOnly Property Num37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum37
            End Get
        End Property

        Public ReadOnly Property Num38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum38
            End Get
        End Property

        Public ReadOnly Property Num39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum39
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtNumericoRow
            Get
                Return CType(Me.Rows(index),DtNumericoRow)
            End Get
        End Property

        Public Overloads Sub AddDtNumericoRow(ByVal row As DtNumericoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtNumericoRow(ByVal Codigo As Decimal, ByVal Num1 As Decimal, ByVal Num2 As Decimal, ByVal Num3 As Decimal, ByVal Num4 As Decimal, ByVal Num5 As Decimal, ByVal Num6 As Decimal, ByVal Num7 As Decimal, ByVal Num8 As Decimal, ByVal Num9 As Decimal, ByVal Num10 As Decimal, ByVal Num11 As Decimal, ByVal Num12 As Decimal, ByVal Num13 As Decimal, ByVal Num14 As Decimal, ByVal Num15 As Decimal, ByVal Num16 As Decimal, ByVal Num17 As Decimal, ByVal Num18 As Decimal, ByVal Num19 As Decimal, ByVal Num20 As Decimal, ByVal Num21 As Decimal, ByVal Num22 As Decimal, ByVal Num23 As Decimal, ByVal Num24 As Decimal, ByVal Num25 As Decimal, ByVal Num26 As Decimal, ByVal Num27 As Decimal, ByVal Num28 As Decimal, ByVal Num29 As Decimal, ByVal Num30 As Decimal, ByVal Num31 As Decimal, ByVal Num32 As Decimal, ByVal Num33 As Decimal, ByVal Num34 As Decimal, ByVal Num35 As Decimal, ByVal Num36 As Decimal, ByVal Num37 As Decimal, ByVal Num38 As Decimal, ByVal Num39 As Decimal) As DtNumericoRow
            Dim rowDtNumericoRow As DtNumericoRow = CType(Me.NewRow,DtNumericoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Num1, Num2, Num3, Num4, Num5, Num6, Num7, Num8, Num9, Num10, Num11, Num12, Num13, Num14, Num15, Num16, Num17, Num18, Num19, Num20, Num21, Num22, Num23, Num24, Num25, Num26, Num27, Num28, Num29, Num30, Num31, Num32, Num33, Num34, Num35, Num36, Num37, Num38, Num39}
            rowDtNumericoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtNumericoRow)
            Return rowDtNumericoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtNumericoDataTable = CType(MyBase.Clone,DtNumericoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtNumericoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNum1 = MyBase.Columns("Num1")
            Me.columnNum2 = MyBase.Columns("Num2")
            Me.columnNum3 = MyBase.Columns("Num3")
            Me.columnNum4 = MyBase.Columns("Num4")
            Me.columnNum5 = MyBase.Columns("Num5")
            Me.columnNum6 = MyBase.Columns("Num6")
            Me.columnNum7 = MyBase.Columns("Num7")
            Me.columnNum8 = MyBase.Columns("Num8")
            Me.columnNum9 = MyBase.Columns("Num9")
            Me.columnNum10 = MyBase.Columns("Num10")
            Me.columnNum11 = MyBase.Columns("Num11")
            Me.columnNum12 = MyBase.Columns("Num12")
            Me.columnNum13 = MyBase.Columns("Num13")
            Me.columnNum14 = MyBase.Columns("Num14")
            Me.columnNum15 = MyBase.Columns("Num15")
            Me.columnNum16 = MyBase.Columns("Num16")
            Me.columnNum17 = MyBase.Columns("Num17")
            Me.columnNum18 = MyBase.Columns("Num18")
            Me.columnNum19 = MyBase.Columns("Num19")
            Me.columnNum20 = MyBase.Columns("Num20")
            Me.columnNum21 = MyBase.Columns("Num21")
            Me.columnNum22 = MyBase.Columns("Num22")
            Me.columnNum23 = MyBase.Columns("Num23")
            Me.columnNum24 = MyBase.Columns("Num24")
            Me.columnNum25 = MyBase.Columns("Num25")
            Me.columnNum26 = MyBase.Columns("Num26")
            Me.columnNum27 = MyBase.Columns("Num27")
            Me.columnNum28 = MyBase.Columns("Num28")
            Me.columnNum29 = MyBase.Columns("Num29")
            Me.columnNum30 = MyBase.Columns("Num30")
            Me.columnNum31 = MyBase.Columns("Num31")
            Me.columnNum32 = MyBase.Columns("Num32")
            Me.columnNum33 = MyBase.Columns("Num33")
            Me.columnNum34 = MyBase.Columns("Num34")
            Me.columnNum35 = MyBase.Columns("Num35")
            Me.columnNum36 = MyBase.Columns("Num36")
            Me.columnNum37 = MyBase.Columns("Num37")
            Me.columnNum38 = MyBase.Columns("Num38")
            Me.columnNum39 = MyBase.Columns("Num39")
        End Sub

        Public Function NewDtNumericoRow() As DtNumericoRow
            Return CType(Me.NewRow,DtNumericoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtNumericoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtNumericoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtNumericoRowChanged(Me, New DtNumericoRowChangeEvent(CType(e.Row,DtNumericoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtNumericoRowChanging(Me, New DtNumericoRowChangeEvent(CType(e.Row,DtNumericoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtNumericoRowDeleted(Me, New DtNumericoRowChangeEvent(CType(e.Row,DtNumericoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtNumericoRowDeleting(Me, New DtNumericoRowChangeEvent(CType(e.Row,DtNumericoRow), e.Action))
        End Sub

        Public Sub RemoveDtNumericoRow(ByVal row As DtNumericoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtNumericoRow
        Inherits Global.System.Data.DataRow

        Private tableDtNumerico As DtNumericoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtNumerico = CType(Me.Table,DtNumericoDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.CodigoColumn) = value
            End Set
        End Property

        Public Property Num1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num1' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num1Column) = value
            End Set
        End Property

        Public Property Num2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num2' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num2Column) = value
            End Set
        End Property

        Public Property Num3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num3' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num3Column) = value
            End Set
        End Property

        Public Property Num4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num4' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num4Column) = value
            End Set
        End Property

        Public Property Num5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num5' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num5Column) = value
            End Set
        End Property

        Public Property Num6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num6' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num6Column) = value
            End Set
        End Property

        Public Property Num7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num7' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num7Column) = value
            End Set
        End Property

        Public Property Num8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num8' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num8Column) = value
            End Set
        End Property

        Public Property Num9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num9' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num9Column) = value
            End Set
        End Property

        Public Property Num10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num10' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num10Column) = value
            End Set
        End Property

        Public Property Num11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num11' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num11Column) = value
            End Set
        End Property

        Public Property Num12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num12' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num12Column) = value
            End Set
        End Property

        Public Property Num13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num13' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num13Column) = value
            End Set
        End Property

        Public Property Num14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num14' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num14Column) = value
            End Set
        End Property

        Public Property Num15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num15' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num15Column) = value
            End Set
        End Property

        Public Property Num16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num16' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num16Column) = value
            End Set
        End Property

        Public Property Num17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num17' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num17Column) = value
            End Set
        End Property

        Public Property Num18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num18' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num18Column) = value
            End Set
        End Property

        Public Property Num19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num19' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num19Column) = value
            End Set
        End Property

        Public Property Num20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num20' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num20Column) = value
            End Set
        End Property

        Public Property Num21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num21' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num21Column) = value
            End Set
        End Property

        Public Property Num22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num22' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num22Column) = value
            End Set
        End Property

        Public Property Num23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num23' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num23Column) = value
            End Set
        End Property

        Public Property Num24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num24' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num24Column) = value
            End Set
        End Property

        Public Property Num25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num25' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num25Column) = value
            End Set
        End Property

        Public Property Num26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num26' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num26Column) = value
            End Set
        End Property

        Public Property Num27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num27' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num27Column) = value
            End Set
        End Property

        Public Property Num28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num28' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num28Column) = value
            End Set
        End Property

        Public Property Num29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num29' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num29Column) = value
            End Set
        End Property

        Public Property Num30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num30' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num30Column) = value
            End Set
        End Property

        Public Property Num31() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num31Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num31' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num31Column) = value
            End Set
        End Property

        Public Property Num32() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num32Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num32' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num32Column) = value
            End Set
        End Property

        Public Property Num33() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num33Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num33' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num33Column) = value
            End Set
        End Property

        Public Property Num34() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num34Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num34' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num34Column) = value
            End Set
        End Property

        Public Property Num35() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num35Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num35' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num35Column) = value
            End Set
        End Property

        Public Property Num36() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num36Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num36' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num36Column) = value
            End Set
        End Property

        Public Property Num37() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num37Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num37' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num37Column) = value
            End Set
        End Property

        Public Property Num38() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num38Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num38' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num38Column) = value
            End Set
        End Property

        Public Property Num39() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico.Num39Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num39' in table 'DtNumerico' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico.Num39Column) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtNumerico.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum1Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num1Column)
        End Function

        Public Sub SetNum1Null()
            Me(Me.tableDtNumerico.Num1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum2Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num2Column)
        End Function

        Public Sub SetNum2Null()
            Me(Me.tableDtNumerico.Num2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum3Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num3Column)
        End Function

        Public Sub SetNum3Null()
            Me(Me.tableDtNumerico.Num3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum4Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num4Column)
        End Function

        Public Sub SetNum4Null()
            Me(Me.tableDtNumerico.Num4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum5Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num5Column)
        End Function

        Public Sub SetNum5Null()
            Me(Me.tableDtNumerico.Num5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum6Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num6Column)
        End Function

        Public Sub SetNum6Null()
            Me(Me.tableDtNumerico.Num6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum7Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num7Column)
        End Function

        Public Sub SetNum7Null()
            Me(Me.tableDtNumerico.Num7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum8Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num8Column)
        End Function

        Public Sub SetNum8Null()
            Me(Me.tableDtNumerico.Num8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum9Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num9Column)
        End Function

        Public Sub SetNum9Null()
            Me(Me.tableDtNumerico.Num9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum10Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num10Column)
        End Function

        Public Sub SetNum10Null()
            Me(Me.tableDtNumerico.Num10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum11Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num11Column)
        End Function

        Public Sub SetNum11Null()
            Me(Me.tableDtNumerico.Num11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum12Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num12Column)
        End Function

        Public Sub SetNum12Null()
            Me(Me.tableDtNumerico.Num12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum13Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num13Column)
        End Function

        Public Sub SetNum13Null()
            Me(Me.tableDtNumerico.Num13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum14Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num14Column)
        End Function

        Public Sub SetNum14Null()
            Me(Me.tableDtNumerico.Num14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum15Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num15Column)
        End Function

        Public Sub SetNum15Null()
            Me(Me.tableDtNumerico.Num15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum16Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num16Column)
        End Function

        Public Sub SetNum16Null()
            Me(Me.tableDtNumerico.Num16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum17Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num17Column)
        End Function

        Public Sub SetNum17Null()
            Me(Me.tableDtNumerico.Num17Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum18Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num18Column)
        End Function

        Public Sub SetNum18Null()
            Me(Me.tableDtNumerico.Num18Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum19Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num19Column)
        End Function

        Public Sub SetNum19Null()
            Me(Me.tableDtNumerico.Num19Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum20Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num20Column)
        End Function

        Public Sub SetNum20Null()
            Me(Me.tableDtNumerico.Num20Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum21Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num21Column)
        End Function

        Public Sub SetNum21Null()
            Me(Me.tableDtNumerico.Num21Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum22Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num22Column)
        End Function

        Public Sub SetNum22Null()
            Me(Me.tableDtNumerico.Num22Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum23Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num23Column)
        End Function

        Public Sub SetNum23Null()
            Me(Me.tableDtNumerico.Num23Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum24Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num24Column)
        End Function

        Public Sub SetNum24Null()
            Me(Me.tableDtNumerico.Num24Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum25Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num25Column)
        End Function

        Public Sub SetNum25Null()
            Me(Me.tableDtNumerico.Num25Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum26Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num26Column)
        End Function

        Public Sub SetNum26Null()
            Me(Me.tableDtNumerico.Num26Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum27Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num27Column)
        End Function

        Public Sub SetNum27Null()
            Me(Me.tableDtNumerico.Num27Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum28Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num28Column)
        End Function

        Public Sub SetNum28Null()
            Me(Me.tableDtNumerico.Num28Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum29Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num29Column)
        End Function

        Public Sub SetNum29Null()
            Me(Me.tableDtNumerico.Num29Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum30Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num30Column)
        End Function

        Public Sub SetNum30Null()
            Me(Me.tableDtNumerico.Num30Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum31Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num31Column)
        End Function

        Public Sub SetNum31Null()
            Me(Me.tableDtNumerico.Num31Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum32Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num32Column)
        End Function

        Public Sub SetNum32Null()
            Me(Me.tableDtNumerico.Num32Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum33Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num33Column)
        End Function

        Public Sub SetNum33Null()
            Me(Me.tableDtNumerico.Num33Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum34Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num34Column)
        End Function

        Public Sub SetNum34Null()
            Me(Me.tableDtNumerico.Num34Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum35Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num35Column)
        End Function

        Public Sub SetNum35Null()
            Me(Me.tableDtNumerico.Num35Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum36Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num36Column)
        End Function

        Public Sub SetNum36Null()
            Me(Me.tableDtNumerico.Num36Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum37Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num37Column)
        End Function

        Public Sub SetNum37Null()
            Me(Me.tableDtNumerico.Num37Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum38Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num38Column)
        End Function

        Public Sub SetNum38Null()
            Me(Me.tableDtNumerico.Num38Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum39Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico.Num39Column)
        End Function

        Public Sub SetNum39Null()
            Me(Me.tableDtNumerico.Num39Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtNumericoRowChangeEvent

        Private eventRow As DtNumericoRow

        Public Sub New(ByVal row As DtNumericoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtNumericoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtNumerico1DataTable

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNum1 As Global.System.Data.DataColumn

        Private columnNum2 As Global.System.Data.DataColumn

        Private columnNum3 As Global.System.Data.DataColumn

        Private columnNum4 As Global.System.Data.DataColumn

        Private columnNum5 As Global.System.Data.DataColumn

        Private columnNum6 As Global.System.Data.DataColumn

        Private columnNum7 As Global.System.Data.DataColumn

        Private columnNum8 As Global.System.Data.DataColumn

        Private columnNum9 As Global.System.Data.DataColumn

        Private columnNum10 As Global.System.Data.DataColumn

        Private columnNum11 As Global.System.Data.DataColumn

        Private columnNum12 As Global.System.Data.DataColumn

        Private columnNum13 As Global.System.Data.DataColumn

        Private columnNum14 As Global.System.Data.DataColumn

        Private columnNum15 As Global.System.Data.DataColumn

        Private columnNum16 As Global.System.Data.DataColumn

        Private columnNum17 As Global.System.Data.DataColumn

        Private columnNum18 As Global.System.Data.DataColumn

        Private columnNum19 As Global.System.Data.DataColumn

        Private columnNum20 As Global.System.Data.DataColumn

        Private columnNum21 As Global.System.Data.DataColumn

        Private columnNum22 As Global.System.Data.DataColumn

        Private columnNum23 As Global.System.Data.DataColumn

        Private columnNum24 As Global.System.Data.DataColumn

        Private columnNum25 As Global.System.Data.DataColumn

        Private columnNum26 As Global.System.Data.DataColumn

        Private columnNum27 As Global.System.Data.DataColumn

        Private columnNum28 As Global.System.Data.DataColumn

        Private columnNum29 As Global.System.Data.DataColumn

        Private columnNum30 As Global.System.Data.DataColumn

        Private columnNUm31 As Global.System.Data.DataColumn

        Private columnNum32 As Global.System.Data.DataColumn

        Private columnNum33 As Global.System.Data.DataColumn

        Private columnNum34 As Global.System.Data.DataColumn

        Private columnNum35 As Global.System.Data.DataColumn

        Private columnNum36 As Global.System.Data.DataColumn

        Private columnNum37 As Global.System.Data.DataColumn

        Private columnNum38 As Global.System.Data.DataColumn

        Private columnNum39 As Global.System.Data.DataColumn

        Private columnNum40 As Global.System.Data.DataColumn

        Private columnNum41 As Global.System.Data.DataColumn

        Private columnNum42 As Global.System.Data.DataColumn

        Private columnNum43 As Global.System.Data.DataColumn

        Private columnNum44 As Global.System.Data.DataColumn

        Private columnNum45 As Global.System.Data.DataColumn

        Private columnNum46 As Global.System.Data.DataColumn

        Private columnNum47 As Global.System.Data.DataColumn

        Private columnNum48 As Global.System.Data.DataColumn

        Public Event DtNumerico1RowChanging As DtNumerico1RowChangeEventHandler

        Public Event DtNumerico1RowChanged As DtNumerico1RowChangeEventHandler

        Public Event DtNumerico1RowDeleting As DtNumerico1RowChangeEventHandler

        Public Event DtNumerico1RowDeleted As DtNumerico1RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtNumerico1"
            Me.BeginInit
            Me.InitializeNumeric1Columns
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

        Public ReadOnly Property Num1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum1
            End Get
        End Property

        Public ReadOnly Property Num2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum2
            End Get
        End Property

        Public ReadOnly Property Num3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum3
            End Get
        End Property

        Public ReadOnly Property Num4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum4
            End Get
        End Property

        Public ReadOnly Property Num5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum5
            End Get
        End Property

        Public ReadOnly Property Num6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum6
            End Get
        End Property

        Public ReadOnly Property Num7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum7
            End Get
        End Property

        Public ReadOnly Property Num8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum8
            End Get
        End Property

        Public ReadOnly Property Num9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum9
            End Get
        End Property

        Public ReadOnly Property Num10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum10
            End Get
        End Property

        Public ReadOnly Property Num11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum11
            End Get
        End Property

        Public ReadOnly Property Num12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum12
            End Get
        End Property

        Public ReadOnly Property Num13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum13
            End Get
        End Property

        Public ReadOnly Property Num14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum14
            End Get
        End Property

        Public ReadOnly Property Num15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum15
            End Get
        End Property

        Public ReadOnly Property Num16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum16
            End Get
        End Property

        Public ReadOnly Property Num17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum17
            End Get
        End Property

        Public ReadOnly Property Num18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum18
            End Get
        End Property

        Public ReadOnly Property Num19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum19
            End Get
        End Property

        Public ReadOnly Property Num20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum20
            End Get
        End Property

        Public ReadOnly Property Num21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum21
            End Get
        End Property

        Public ReadOnly Property Num22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum22
            End Get
        End Property

        Public ReadOnly Property Num23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum23
            End Get
        End Property

        Public ReadOnly Property Num24Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum24
            End Get
        End Property

        Public ReadOnly Property Num25Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum25
            End Get
        End Property

        Public ReadOnly Property Num26Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum26
            End Get
        End Property

        Public ReadOnly Property Num27Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum27
            End Get
        End Property

        Public ReadOnly Property Num28Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum28
            End Get
        End Property

        Public ReadOnly Property Num29Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum29
            End Get
        End Property

        Public ReadOnly Property Num30Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum30
            End Get
        End Property

        Public ReadOnly Property NUm31Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUm31
            End Get
        End Property

        Public ReadOnly Property Num32Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum32
            End Get
        End Property

        Public ReadOnly Property Num33Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum33
            End Get
        End Property

        Public ReadOnly Property Num34Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum34
            End Get
        End Property

        Public ReadOnly Property Num35Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum35
            End Get
        End Property

        Public ReadOnly Property Num36Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum36
            End Get
        End Property

        Public ReadOnly Property Num37Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum37
            End Get
        End Property

        Public ReadOnly Property Num38Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum38
            End Get
        End Property

        Public ReadOnly Property Num39Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum39
            End Get
        End Property

        Public ReadOnly Property Num40Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum40
            End Get
        End Property

        Public ReadOnly Property Num41Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum41
            End Get
        End Property

        Public ReadOnly Property Num42Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum42
            End Get
        End Property

        Public ReadOnly Property Num43Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum43
            End Get
        End Property

        Public ReadOnly Property Num44Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum44
            End Get
        End Property

        Public ReadOnly Property Num45Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum45
            End Get
        End Property

        Public ReadOnly Property Num46Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum46
            End Get
        End Property

        Public ReadOnly Property Num47Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum47
            End Get
        End Property

        Public ReadOnly Property Num48Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum48
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtNumerico1Row
            Get
                Return CType(Me.Rows(index),DtNumerico1Row)
            End Get
        End Property

        Public Overloads Sub AddDtNumerico1Row(ByVal row As DtNumerico1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtNumerico1Row(ByVal Codigo As Decimal, ByVal Num1 As Decimal, ByVal Num2 As Decimal, ByVal Num3 As Decimal, ByVal Num4 As Decimal, ByVal Num5 As Decimal, ByVal Num6 As Decimal, ByVal Num7 As Decimal, ByVal Num8 As Decimal, ByVal Num9 As Decimal, ByVal Num10 As Decimal, ByVal Num11 As Decimal, ByVal Num12 As Decimal, ByVal Num13 As Decimal, ByVal Num14 As Decimal, ByVal Num15 As Decimal, ByVal Num16 As Decimal, ByVal Num17 As Decimal, ByVal Num18 As Decimal, ByVal Num19 As Decimal, ByVal Num20 As Decimal, ByVal Num21 As Decimal, ByVal Num22 As Decimal, ByVal Num23 As Decimal, ByVal Num24 As Decimal, ByVal Num25 As Decimal, ByVal Num26 As Decimal, ByVal Num27 As Decimal, ByVal Num28 As Decimal, ByVal Num29 As Decimal, ByVal Num30 As Decimal, ByVal NUm31 As Decimal, ByVal Num32 As Decimal, ByVal Num33 As Decimal, ByVal Num34 As Decimal, ByVal Num35 As Decimal, ByVal Num36 As Decimal, ByVal Num37 As Decimal, ByVal Num38 As Decimal, ByVal Num39 As Decimal, ByVal Num40 As Decimal, ByVal Num41 As Decimal, ByVal Num42 As Decimal, ByVal Num43 As Decimal, ByVal Num44 As Decimal, ByVal Num45 As Decimal, ByVal Num46 As Decimal, ByVal Num47 As Decimal, ByVal Num48 As Decimal) As DtNumerico1Row
            Dim rowDtNumerico1Row As DtNumerico1Row = CType(Me.NewRow,DtNumerico1Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, Num1, Num2, Num3, Num4, Num5, Num6, Num7, Num8, Num9, Num10, Num11, Num12, Num13, Num14, Num15, Num16, Num17, Num18, Num19, Num20, Num21, Num22, Num23, Num24, Num25, Num26, Num27, Num28, Num29, Num30, NUm31, Num32, Num33, Num34, Num35, Num36, Num37, Num38, Num39, Num40, Num41, Num42, Num43, Num44, Num45, Num46, Num47, Num48}
            rowDtNumerico1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtNumerico1Row)
            Return rowDtNumerico1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtNumerico1DataTable = CType(MyBase.Clone,DtNumerico1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtNumerico1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNum1 = MyBase.Columns("Num1")
            Me.columnNum2 = MyBase.Columns("Num2")
            Me.columnNum3 = MyBase.Columns("Num3")
            Me.columnNum4 = MyBase.Columns("Num4")
            Me.columnNum5 = MyBase.Columns("Num5")
            Me.columnNum6 = MyBase.Columns("Num6")
            Me.columnNum7 = MyBase.Columns("Num7")
            Me.columnNum8 = MyBase.Columns("Num8")
            Me.columnNum9 = MyBase.Columns("Num9")
            Me.columnNum10 = MyBase.Columns("Num10")
            Me.columnNum11 = MyBase.Columns("Num11")
            Me.columnNum12 = MyBase.Columns("Num12")
            Me.columnNum13 = MyBase.Columns("Num13")
            Me.columnNum14 = MyBase.Columns("Num14")
            Me.columnNum15 = MyBase.Columns("Num15")
            Me.columnNum16 = MyBase.Columns("Num16")
            Me.columnNum17 = MyBase.Columns("Num17")
            Me.columnNum18 = MyBase.Columns("Num18")
            Me.columnNum19 = MyBase.Columns("Num19")
            Me.columnNum20 = MyBase.Columns("Num20")
            Me.columnNum21 = MyBase.Columns("Num21")
            Me.columnNum22 = MyBase.Columns("Num22")
            Me.columnNum23 = MyBase.Columns("Num23")
            Me.columnNum24 = MyBase.Columns("Num24")
            Me.columnNum25 = MyBase.Columns("Num25")
            Me.columnNum26 = MyBase.Columns("Num26")
            Me.columnNum27 = MyBase.Columns("Num27")
            Me.columnNum28 = MyBase.Columns("Num28")
            Me.columnNum29 = MyBase.Columns("Num29")
            Me.columnNum30 = MyBase.Columns("Num30")
            Me.columnNUm31 = MyBase.Columns("Num31")
            Me.columnNum32 = MyBase.Columns("Num32")
            Me.columnNum33 = MyBase.Columns("Num33")
            Me.columnNum34 = MyBase.Columns("Num34")
            Me.columnNum35 = MyBase.Columns("Num35")
            Me.columnNum36 = MyBase.Columns("Num36")
            Me.columnNum37 = MyBase.Columns("Num37")
            Me.columnNum38 = MyBase.Columns("Num38")
            Me.columnNum39 = MyBase.Columns("Num39")
            Me.columnNum40 = MyBase.Columns("Num40")
            Me.columnNum41 = MyBase.Columns("Num41")
            Me.columnNum42 = MyBase.Columns("Num42")
            Me.columnNum43 = MyBase.Columns("Num43")
            Me.columnNum44 = MyBase.Columns("Num44")
            Me.columnNum45 = MyBase.Columns("Num45")
            Me.columnNum46 = MyBase.Columns("Num46")
            Me.columnNum47 = MyBase.Columns("Num47")
            Me.columnNum48 = MyBase.Columns("Num48")
        End Sub

        Public Function NewDtNumerico1Row() As DtNumerico1Row
            Return CType(Me.NewRow,DtNumerico1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtNumerico1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtNumerico1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtNumerico1RowChanged(Me, New DtNumerico1RowChangeEvent(CType(e.Row,DtNumerico1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtNumerico1RowChanging(Me, New DtNumerico1RowChangeEvent(CType(e.Row,DtNumerico1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtNumerico1RowDeleted(Me, New DtNumerico1RowChangeEvent(CType(e.Row,DtNumerico1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtNumerico1RowDeleting(Me, New DtNumerico1RowChangeEvent(CType(e.Row,DtNumerico1Row), e.Action))
        End Sub

        Public Sub RemoveDtNumerico1Row(ByVal row As DtNumerico1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtNumerico1Row
        Inherits Global.System.Data.DataRow

        Private tableDtNumerico1 As DtNumerico1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtNumerico1 = CType(Me.Table,DtNumerico1DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.CodigoColumn) = value
            End Set
        End Property

        Public Property Num1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num1' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num1Column) = value
            End Set
        End Property

        Public Property Num2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num2' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num2Column) = value
            End Set
        End Property

        Public Property Num3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num3' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num3Column) = value
            End Set
        End Property

        Public Property Num4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num4' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num4Column) = value
            End Set
        End Property

        Public Property Num5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num5' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num5Column) = value
            End Set
        End Property

        Public Property Num6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num6' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num6Column) = value
            End Set
        End Property

        Public Property Num7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num7' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num7Column) = value
            End Set
        End Property

        Public Property Num8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num8' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num8Column) = value
            End Set
        End Property

        Public Property Num9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num9' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num9Column) = value
            End Set
        End Property

        Public Property Num10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num10' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num10Column) = value
            End Set
        End Property

        Public Property Num11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num11' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num11Column) = value
            End Set
        End Property

        Public Property Num12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num12' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num12Column) = value
            End Set
        End Property

        Public Property Num13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num13' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num13Column) = value
            End Set
        End Property

        Public Property Num14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num14' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num14Column) = value
            End Set
        End Property

        Public Property Num15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num15' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num15Column) = value
            End Set
        End Property

        Public Property Num16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num16' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num16Column) = value
            End Set
        End Property

        Public Property Num17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num17' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num17Column) = value
            End Set
        End Property

        Public Property Num18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num18' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num18Column) = value
            End Set
        End Property

        Public Property Num19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num19' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num19Column) = value
            End Set
        End Property

        Public Property Num20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num20' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num20Column) = value
            End Set
        End Property

        Public Property Num21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num21' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num21Column) = value
            End Set
        End Property

        Public Property Num22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num22' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num22Column) = value
            End Set
        End Property

        Public Property Num23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num23' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num23Column) = value
            End Set
        End Property

        Public Property Num24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num24Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num24' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num24Column) = value
            End Set
        End Property

        Public Property Num25() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num25Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num25' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num25Column) = value
            End Set
        End Property

        Public Property Num26() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num26Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num26' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num26Column) = value
            End Set
        End Property

        Public Property Num27() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num27Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num27' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num27Column) = value
            End Set
        End Property

        Public Property Num28() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num28Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num28' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num28Column) = value
            End Set
        End Property

        Public Property Num29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num29' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num29Column) = value
            End Set
        End Property

        Public Property Num30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num30' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num30Column) = value
            End Set
        End Property

        Public Property NUm31() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.NUm31Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num31' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.NUm31Column) = value
            End Set
        End Property

        Public Property Num32() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num32Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num32' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num32Column) = value
            End Set
        End Property

        Public Property Num33() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num33Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num33' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num33Column) = value
            End Set
        End Property

        Public Property Num34() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num34Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num34' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num34Column) = value
            End Set
        End Property

        Public Property Num35() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num35Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num35' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num35Column) = value
            End Set
        End Property

        Public Property Num36() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num36Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num36' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num36Column) = value
            End Set
        End Property

        Public Property Num37() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num37Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num37' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num37Column) = value
            End Set
        End Property

        Public Property Num38() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num38Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num38' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num38Column) = value
            End Set
        End Property

        Public Property Num39() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num39Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num39' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num39Column) = value
            End Set
        End Property

        Public Property Num40() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num40Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num40' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num40Column) = value
            End Set
        End Property

        Public Property Num41() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num41Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num41' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num41Column) = value
            End Set
        End Property

        Public Property Num42() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num42Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num42' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num42Column) = value
            End Set
        End Property

        Public Property Num43() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num43Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num43' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num43Column) = value
            End Set
        End Property

        Public Property Num44() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num44Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num44' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num44Column) = value
            End Set
        End Property

        Public Property Num45() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num45Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num45' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num45Column) = value
            End Set
        End Property

        Public Property Num46() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num46Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num46' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num46Column) = value
            End Set
        End Property

        Public Property Num47() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num47Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num47' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num47Column) = value
            End Set
        End Property

        Public Property Num48() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtNumerico1.Num48Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num48' in table 'DtNumerico1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtNumerico1.Num48Column) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtNumerico1.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum1Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num1Column)
        End Function

        Public Sub SetNum1Null()
            Me(Me.tableDtNumerico1.Num1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum2Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num2Column)
        End Function

        Public Sub SetNum2Null()
            Me(Me.tableDtNumerico1.Num2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum3Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num3Column)
        End Function

        Public Sub SetNum3Null()
            Me(Me.tableDtNumerico1.Num3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum4Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num4Column)
        End Function

        Public Sub SetNum4Null()
            Me(Me.tableDtNumerico1.Num4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum5Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num5Column)
        End Function

        Public Sub SetNum5Null()
            Me(Me.tableDtNumerico1.Num5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum6Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num6Column)
        End Function

        Public Sub SetNum6Null()
            Me(Me.tableDtNumerico1.Num6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum7Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num7Column)
        End Function

        Public Sub SetNum7Null()
            Me(Me.tableDtNumerico1.Num7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum8Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num8Column)
        End Function

        Public Sub SetNum8Null()
            Me(Me.tableDtNumerico1.Num8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum9Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num9Column)
        End Function

        Public Sub SetNum9Null()
            Me(Me.tableDtNumerico1.Num9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum10Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num10Column)
        End Function

        Public Sub SetNum10Null()
            Me(Me.tableDtNumerico1.Num10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum11Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num11Column)
        End Function

        Public Sub SetNum11Null()
            Me(Me.tableDtNumerico1.Num11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum12Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num12Column)
        End Function

        Public Sub SetNum12Null()
            Me(Me.tableDtNumerico1.Num12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum13Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num13Column)
        End Function

        Public Sub SetNum13Null()
            Me(Me.tableDtNumerico1.Num13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum14Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num14Column)
        End Function

        Public Sub SetNum14Null()
            Me(Me.tableDtNumerico1.Num14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum15Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num15Column)
        End Function

        Public Sub SetNum15Null()
            Me(Me.tableDtNumerico1.Num15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum16Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num16Column)
        End Function

        Public Sub SetNum16Null()
            Me(Me.tableDtNumerico1.Num16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum17Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num17Column)
        End Function

        Public Sub SetNum17Null()
            Me(Me.tableDtNumerico1.Num17Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum18Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num18Column)
        End Function

        Public Sub SetNum18Null()
            Me(Me.tableDtNumerico1.Num18Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum19Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num19Column)
        End Function

        Public Sub SetNum19Null()
            Me(Me.tableDtNumerico1.Num19Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum20Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num20Column)
        End Function

        Public Sub SetNum20Null()
            Me(Me.tableDtNumerico1.Num20Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum21Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num21Column)
        End Function

        Public Sub SetNum21Null()
            Me(Me.tableDtNumerico1.Num21Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum22Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num22Column)
        End Function

        Public Sub SetNum22Null()
            Me(Me.tableDtNumerico1.Num22Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum23Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num23Column)
        End Function

        Public Sub SetNum23Null()
            Me(Me.tableDtNumerico1.Num23Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum24Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num24Column)
        End Function

        Public Sub SetNum24Null()
            Me(Me.tableDtNumerico1.Num24Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum25Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num25Column)
        End Function

        Public Sub SetNum25Null()
            Me(Me.tableDtNumerico1.Num25Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum26Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num26Column)
        End Function

        Public Sub SetNum26Null()
            Me(Me.tableDtNumerico1.Num26Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum27Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num27Column)
        End Function

        Public Sub SetNum27Null()
            Me(Me.tableDtNumerico1.Num27Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum28Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num28Column)
        End Function

        Public Sub SetNum28Null()
            Me(Me.tableDtNumerico1.Num28Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum29Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num29Column)
        End Function

        Public Sub SetNum29Null()
            Me(Me.tableDtNumerico1.Num29Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum30Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num30Column)
        End Function

        Public Sub SetNum30Null()
            Me(Me.tableDtNumerico1.Num30Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNUm31Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.NUm31Column)
        End Function

        Public Sub SetNUm31Null()
            Me(Me.tableDtNumerico1.NUm31Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum32Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num32Column)
        End Function

        Public Sub SetNum32Null()
            Me(Me.tableDtNumerico1.Num32Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum33Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num33Column)
        End Function

        Public Sub SetNum33Null()
            Me(Me.tableDtNumerico1.Num33Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum34Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num34Column)
        End Function

        Public Sub SetNum34Null()
            Me(Me.tableDtNumerico1.Num34Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum35Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num35Column)
        End Function

        Public Sub SetNum35Null()
            Me(Me.tableDtNumerico1.Num35Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum36Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num36Column)
        End Function

        Public Sub SetNum36Null()
            Me(Me.tableDtNumerico1.Num36Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum37Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num37Column)
        End Function

        Public Sub SetNum37Null()
            Me(Me.tableDtNumerico1.Num37Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum38Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num38Column)
        End Function

        Public Sub SetNum38Null()
            Me(Me.tableDtNumerico1.Num38Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum39Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num39Column)
        End Function

        Public Sub SetNum39Null()
            Me(Me.tableDtNumerico1.Num39Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum40Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num40Column)
        End Function

        Public Sub SetNum40Null()
            Me(Me.tableDtNumerico1.Num40Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum41Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num41Column)
        End Function

        Public Sub SetNum41Null()
            Me(Me.tableDtNumerico1.Num41Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum42Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num42Column)
        End Function

        Public Sub SetNum42Null()
            Me(Me.tableDtNumerico1.Num42Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum43Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num43Column)
        End Function

        Public Sub SetNum43Null()
            Me(Me.tableDtNumerico1.Num43Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum44Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num44Column)
        End Function

        Public Sub SetNum44Null()
            Me(Me.tableDtNumerico1.Num44Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum45Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num45Column)
        End Function

        Public Sub SetNum45Null()
            Me(Me.tableDtNumerico1.Num45Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum46Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num46Column)
        End Function

        Public Sub SetNum46Null()
            Me(Me.tableDtNumerico1.Num46Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum47Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num47Column)
        End Function

        Public Sub SetNum47Null()
            Me(Me.tableDtNumerico1.Num47Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum48Null() As Boolean
            Return Me.IsNull(Me.tableDtNumerico1.Num48Column)
        End Function

        Public Sub SetNum48Null()
            Me(Me.tableDtNumerico1.Num48Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtNumerico1RowChangeEvent

        Private eventRow As DtNumerico1Row

        Public Sub New(ByVal row As DtNumerico1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtNumerico1Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtPlusDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPlusRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnEsCompuesto As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Public Event DtPlusRowChanging As DtPlusRowChangeEventHandler

        Public Event DtPlusRowChanged As DtPlusRowChangeEventHandler

        Public Event DtPlusRowDeleting As DtPlusRowChangeEventHandler

        Public Event DtPlusRowDeleted As DtPlusRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtPlus"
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property EsCompuestoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsCompuesto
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

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Tipo_De_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_De_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Descripcion_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Base
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Con_Rec_Dto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtPlusRow
            Get
                Return CType(Me.Rows(index),DtPlusRow)
            End Get
        End Property

        Public Overloads Sub AddDtPlusRow(ByVal row As DtPlusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtPlusRow(ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal EsCompuesto As Boolean, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal IVA_Incluido As Boolean, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Tipo_De_Auxiliar As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal) As DtPlusRow
            Dim rowDtPlusRow As DtPlusRow = CType(Me.NewRow,DtPlusRow)
            Dim columnValuesArray() As Object = New Object() {PLU, PLU_Aux_Combinado, EsCompuesto, Descripcion, Unidades, IVA_Incluido, Total_Real_Linea, Total_Con_Rec_Dto, Tipo_De_Auxiliar, Descripcion_Base, Descripcion_Auxiliar, Total_Base_Comb_Real_Linea, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Real_Linea, Total_Aux_Comb_Con_Rec_Dto}
            rowDtPlusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtPlusRow)
            Return rowDtPlusRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtPlusDataTable = CType(MyBase.Clone,DtPlusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtPlusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnEsCompuesto = MyBase.Columns("EsCompuesto")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnTipo_De_Auxiliar = MyBase.Columns("Tipo_De_Auxiliar")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnEsCompuesto = New Global.System.Data.DataColumn("EsCompuesto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsCompuesto)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnTipo_De_Auxiliar = New Global.System.Data.DataColumn("Tipo_De_Auxiliar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_De_Auxiliar)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
        End Sub

        Public Function NewDtPlusRow() As DtPlusRow
            Return CType(Me.NewRow,DtPlusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtPlusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtPlusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtPlusRowChanged(Me, New DtPlusRowChangeEvent(CType(e.Row,DtPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtPlusRowChanging(Me, New DtPlusRowChangeEvent(CType(e.Row,DtPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtPlusRowDeleted(Me, New DtPlusRowChangeEvent(CType(e.Row,DtPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtPlusRowDeleting(Me, New DtPlusRowChangeEvent(CType(e.Row,DtPlusRow), e.Action))
        End Sub

        Public Sub RemoveDtPlusRow(ByVal row As DtPlusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtPlusRow
        Inherits Global.System.Data.DataRow

        Private tableDtPlus As DtPlusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPlus = CType(Me.Table,DtPlusDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property EsCompuesto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.EsCompuestoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EsCompuesto' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.EsCompuestoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.UnidadesColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Tipo_De_Auxiliar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Tipo_De_AuxiliarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_De_Auxiliar' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Tipo_De_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Total_Base_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Real_Linea' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Total_Base_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Total_Aux_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Real_Linea' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Total_Aux_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPlus.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPlus.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtPlus.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtPlus.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEsCompuestoNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.EsCompuestoColumn)
        End Function

        Public Sub SetEsCompuestoNull()
            Me(Me.tableDtPlus.EsCompuestoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtPlus.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtPlus.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtPlus.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtPlus.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtPlus.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_De_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Tipo_De_AuxiliarColumn)
        End Function

        Public Sub SetTipo_De_AuxiliarNull()
            Me(Me.tableDtPlus.Tipo_De_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtPlus.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtPlus.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Total_Base_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Real_LineaNull()
            Me(Me.tableDtPlus.Total_Base_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtPlus.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Total_Aux_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Real_LineaNull()
            Me(Me.tableDtPlus.Total_Aux_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtPlus.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtPlus.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtPlusRowChangeEvent

        Private eventRow As DtPlusRow

        Public Sub New(ByVal row As DtPlusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtPlusRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtDepartamentosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDepartamentosRow)

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnNom_Depar As Global.System.Data.DataColumn

        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn

        Private columnNom_Depar_Aux As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Public Event DtDepartamentosRowChanging As DtDepartamentosRowChangeEventHandler

        Public Event DtDepartamentosRowChanged As DtDepartamentosRowChangeEventHandler

        Public Event DtDepartamentosRowDeleting As DtDepartamentosRowChangeEventHandler

        Public Event DtDepartamentosRowDeleted As DtDepartamentosRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDepartamentos"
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

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property Nom_DeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_Depar
            End Get
        End Property

        Public ReadOnly Property Departamento_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Nom_Depar_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_Depar_Aux
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Con_Rec_Dto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDepartamentosRow
            Get
                Return CType(Me.Rows(index),DtDepartamentosRow)
            End Get
        End Property

        Public Overloads Sub AddDtDepartamentosRow(ByVal row As DtDepartamentosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDepartamentosRow(ByVal Departamento As Decimal, ByVal Nom_Depar As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal Nom_Depar_Aux As String, ByVal Unidades As Decimal, ByVal IVA_Incluido As Boolean, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal) As DtDepartamentosRow
            Dim rowDtDepartamentosRow As DtDepartamentosRow = CType(Me.NewRow,DtDepartamentosRow)
            Dim columnValuesArray() As Object = New Object() {Departamento, Nom_Depar, Departamento_Aux_Combinado, Nom_Depar_Aux, Unidades, IVA_Incluido, Total_Real_Linea, Total_Con_Rec_Dto, Total_Base_Comb_Real_Linea, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Real_Linea, Total_Aux_Comb_Con_Rec_Dto}
            rowDtDepartamentosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDepartamentosRow)
            Return rowDtDepartamentosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDepartamentosDataTable = CType(MyBase.Clone,DtDepartamentosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDepartamentosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnNom_Depar = MyBase.Columns("Nom_Depar")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnNom_Depar_Aux = MyBase.Columns("Nom_Depar_Aux")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
        End Sub

        Private Sub InitClass()
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnNom_Depar = New Global.System.Data.DataColumn("Nom_Depar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Depar)
            Me.columnDepartamento_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Aux_Combinado)
            Me.columnNom_Depar_Aux = New Global.System.Data.DataColumn("Nom_Depar_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Depar_Aux)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
        End Sub

        Public Function NewDtDepartamentosRow() As DtDepartamentosRow
            Return CType(Me.NewRow,DtDepartamentosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDepartamentosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDepartamentosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDepartamentosRowChanged(Me, New DtDepartamentosRowChangeEvent(CType(e.Row,DtDepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDepartamentosRowChanging(Me, New DtDepartamentosRowChangeEvent(CType(e.Row,DtDepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDepartamentosRowDeleted(Me, New DtDepartamentosRowChangeEvent(CType(e.Row,DtDepartamentosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDepartamentosRowDeleting(Me, New DtDepartamentosRowChangeEvent(CType(e.Row,DtDepartamentosRow), e.Action))
        End Sub

        Public Sub RemoveDtDepartamentosRow(ByVal row As DtDepartamentosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDepartamentosRow
        Inherits Global.System.Data.DataRow

        Private tableDtDepartamentos As DtDepartamentosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDepartamentos = CType(Me.Table,DtDepartamentosDataTable)
        End Sub

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Nom_Depar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Nom_DeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Depar' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Nom_DeparColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Nom_Depar_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Nom_Depar_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Depar_Aux' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Nom_Depar_AuxColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.UnidadesColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Total_Base_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Real_Linea' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Total_Base_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Total_Aux_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Real_Linea' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Total_Aux_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtDepartamentos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtDepartamentos.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNom_DeparNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Nom_DeparColumn)
        End Function

        Public Sub SetNom_DeparNull()
            Me(Me.tableDtDepartamentos.Nom_DeparColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamento_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Departamento_Aux_CombinadoColumn)
        End Function

        Public Sub SetDepartamento_Aux_CombinadoNull()
            Me(Me.tableDtDepartamentos.Departamento_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNom_Depar_AuxNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Nom_Depar_AuxColumn)
        End Function

        Public Sub SetNom_Depar_AuxNull()
            Me(Me.tableDtDepartamentos.Nom_Depar_AuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtDepartamentos.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtDepartamentos.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtDepartamentos.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentos.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Total_Base_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Real_LineaNull()
            Me(Me.tableDtDepartamentos.Total_Base_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentos.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Total_Aux_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Real_LineaNull()
            Me(Me.tableDtDepartamentos.Total_Aux_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentos.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtDepartamentosRowChangeEvent

        Private eventRow As DtDepartamentosRow

        Public Sub New(ByVal row As DtDepartamentosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDepartamentosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtPersonalDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPersonalRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnNum_Proporcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnPrecio_Teorico_Venta As Global.System.Data.DataColumn

        Private columnPMC_Aux As Global.System.Data.DataColumn

        Private columnPMC_Base As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Event DtPersonalRowChanging As DtPersonalRowChangeEventHandler

        Public Event DtPersonalRowChanged As DtPersonalRowChangeEventHandler

        Public Event DtPersonalRowDeleting As DtPersonalRowChangeEventHandler

        Public Event DtPersonalRowDeleted As DtPersonalRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtPersonal"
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Num_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proporcion
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Precio_Teorico_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Teorico_Venta
            End Get
        End Property

        Public ReadOnly Property PMC_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Aux
            End Get
        End Property

        Public ReadOnly Property PMC_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Base
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtPersonalRow
            Get
                Return CType(Me.Rows(index),DtPersonalRow)
            End Get
        End Property

        Public Overloads Sub AddDtPersonalRow(ByVal row As DtPersonalRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtPersonalRow(ByVal PLU As Decimal, ByVal Empleado As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Num_Proporcion As Decimal, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Precio_Teorico_Venta As Decimal, ByVal PMC_Aux As Decimal, ByVal PMC_Base As Decimal, ByVal PMC As Decimal, ByVal Nombre As String, ByVal Descripcion As String) As DtPersonalRow
            Dim rowDtPersonalRow As DtPersonalRow = CType(Me.NewRow,DtPersonalRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Empleado, PLU_Aux_Combinado, Num_Proporcion, Unidades, Total_Con_Rec_Dto, Precio_Teorico_Venta, PMC_Aux, PMC_Base, PMC, Nombre, Descripcion}
            rowDtPersonalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtPersonalRow)
            Return rowDtPersonalRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtPersonalDataTable = CType(MyBase.Clone,DtPersonalDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtPersonalDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnNum_Proporcion = MyBase.Columns("Num_Proporcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnPrecio_Teorico_Venta = MyBase.Columns("Precio_Teorico_Venta")
            Me.columnPMC_Aux = MyBase.Columns("PMC_Aux")
            Me.columnPMC_Base = MyBase.Columns("PMC_Base")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnNum_Proporcion = New Global.System.Data.DataColumn("Num_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proporcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnPrecio_Teorico_Venta = New Global.System.Data.DataColumn("Precio_Teorico_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teorico_Venta)
            Me.columnPMC_Aux = New Global.System.Data.DataColumn("PMC_Aux", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Aux)
            Me.columnPMC_Base = New Global.System.Data.DataColumn("PMC_Base", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Base)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewDtPersonalRow() As DtPersonalRow
            Return CType(Me.NewRow,DtPersonalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtPersonalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtPersonalRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtPersonalRowChanged(Me, New DtPersonalRowChangeEvent(CType(e.Row,DtPersonalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtPersonalRowChanging(Me, New DtPersonalRowChangeEvent(CType(e.Row,DtPersonalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtPersonalRowDeleted(Me, New DtPersonalRowChangeEvent(CType(e.Row,DtPersonalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtPersonalRowDeleting(Me, New DtPersonalRowChangeEvent(CType(e.Row,DtPersonalRow), e.Action))
        End Sub

        Public Sub RemoveDtPersonalRow(ByVal row As DtPersonalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtPersonalRow
        Inherits Global.System.Data.DataRow

        Private tableDtPersonal As DtPersonalDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPersonal = CType(Me.Table,DtPersonalDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.PLUColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.EmpleadoColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Num_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.Num_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Proporcion' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.Num_ProporcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Precio_Teorico_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.Precio_Teorico_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Teorico_Venta' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.Precio_Teorico_VentaColumn) = value
            End Set
        End Property

        Public Property PMC_Aux() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.PMC_AuxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Aux' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.PMC_AuxColumn) = value
            End Set
        End Property

        Public Property PMC_Base() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.PMC_BaseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Base' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.PMC_BaseColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.PMCColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.NombreColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtPersonal.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtPersonal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPersonal.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtPersonal.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.EmpleadoColumn)
        End Function

        Public Sub SetEmpleadoNull()
            Me(Me.tableDtPersonal.EmpleadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtPersonal.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ProporcionNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.Num_ProporcionColumn)
        End Function

        Public Sub SetNum_ProporcionNull()
            Me(Me.tableDtPersonal.Num_ProporcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtPersonal.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtPersonal.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecio_Teorico_VentaNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.Precio_Teorico_VentaColumn)
        End Function

        Public Sub SetPrecio_Teorico_VentaNull()
            Me(Me.tableDtPersonal.Precio_Teorico_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_AuxNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.PMC_AuxColumn)
        End Function

        Public Sub SetPMC_AuxNull()
            Me(Me.tableDtPersonal.PMC_AuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.PMC_BaseColumn)
        End Function

        Public Sub SetPMC_BaseNull()
            Me(Me.tableDtPersonal.PMC_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableDtPersonal.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableDtPersonal.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtPersonal.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtPersonal.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtPersonalRowChangeEvent

        Private eventRow As DtPersonalRow

        Public Sub New(ByVal row As DtPersonalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtPersonalRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtInvitacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtInvitacionesRow)

        Public Event DtInvitacionesRowChanging As DtInvitacionesRowChangeEventHandler

        Public Event DtInvitacionesRowChanged As DtInvitacionesRowChangeEventHandler

        Public Event DtInvitacionesRowDeleting As DtInvitacionesRowChangeEventHandler

        Public Event DtInvitacionesRowDeleted As DtInvitacionesRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtInvitaciones"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtInvitacionesRow
            Get
                Return CType(Me.Rows(index),DtInvitacionesRow)
            End Get
        End Property

        Public Overloads Sub AddDtInvitacionesRow(ByVal row As DtInvitacionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtInvitacionesDataTable = CType(MyBase.Clone,DtInvitacionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtInvitacionesDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtInvitacionesRow() As DtInvitacionesRow
            Return CType(Me.NewRow,DtInvitacionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtInvitacionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtInvitacionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtInvitacionesRowChanged(Me, New DtInvitacionesRowChangeEvent(CType(e.Row,DtInvitacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtInvitacionesRowChanging(Me, New DtInvitacionesRowChangeEvent(CType(e.Row,DtInvitacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtInvitacionesRowDeleted(Me, New DtInvitacionesRowChangeEvent(CType(e.Row,DtInvitacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtInvitacionesRowDeleting(Me, New DtInvitacionesRowChangeEvent(CType(e.Row,DtInvitacionesRow), e.Action))
        End Sub

        Public Sub RemoveDtInvitacionesRow(ByVal row As DtInvitacionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtInvitacionesRow
        Inherits Global.System.Data.DataRow

        Private tableDtInvitaciones As DtInvitacionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtInvitaciones = CType(Me.Table,DtInvitacionesDataTable)
        End Sub

    End Class

    Partial Public Class DtInvitacionesRowChangeEvent

        Private eventRow As DtInvitacionesRow

        Public Sub New(ByVal row As DtInvitacionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtInvitacionesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtEmpleadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEmpleadosRow)

        Public Event DtEmpleadosRowChanging As DtEmpleadosRowChangeEventHandler

        Public Event DtEmpleadosRowChanged As DtEmpleadosRowChangeEventHandler

        Public Event DtEmpleadosRowDeleting As DtEmpleadosRowChangeEventHandler

        Public Event DtEmpleadosRowDeleted As DtEmpleadosRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEmpleados"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEmpleadosRow
            Get
                Return CType(Me.Rows(index),DtEmpleadosRow)
            End Get
        End Property

        Public Overloads Sub AddDtEmpleadosRow(ByVal row As DtEmpleadosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEmpleadosDataTable = CType(MyBase.Clone,DtEmpleadosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEmpleadosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEmpleadosRow() As DtEmpleadosRow
            Return CType(Me.NewRow,DtEmpleadosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEmpleadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEmpleadosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEmpleadosRowChanged(Me, New DtEmpleadosRowChangeEvent(CType(e.Row,DtEmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEmpleadosRowChanging(Me, New DtEmpleadosRowChangeEvent(CType(e.Row,DtEmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEmpleadosRowDeleted(Me, New DtEmpleadosRowChangeEvent(CType(e.Row,DtEmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEmpleadosRowDeleting(Me, New DtEmpleadosRowChangeEvent(CType(e.Row,DtEmpleadosRow), e.Action))
        End Sub

        Public Sub RemoveDtEmpleadosRow(ByVal row As DtEmpleadosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEmpleadosRow
        Inherits Global.System.Data.DataRow

        Private tableDtEmpleados As DtEmpleadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEmpleados = CType(Me.Table,DtEmpleadosDataTable)
        End Sub

    End Class

    Partial Public Class DtEmpleadosRowChangeEvent

        Private eventRow As DtEmpleadosRow

        Public Sub New(ByVal row As DtEmpleadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEmpleadosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtDepartamentosPlusDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDepartamentosPlusRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnNomDepar As Global.System.Data.DataColumn

        Public Event DtDepartamentosPlusRowChanging As DtDepartamentosPlusRowChangeEventHandler

        Public Event DtDepartamentosPlusRowChanged As DtDepartamentosPlusRowChangeEventHandler

        Public Event DtDepartamentosPlusRowDeleting As DtDepartamentosPlusRowChangeEventHandler

        Public Event DtDepartamentosPlusRowDeleted As DtDepartamentosPlusRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDepartamentosPlus"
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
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

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property NomDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomDepar
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDepartamentosPlusRow
            Get
                Return CType(Me.Rows(index),DtDepartamentosPlusRow)
            End Get
        End Property

        Public Overloads Sub AddDtDepartamentosPlusRow(ByVal row As DtDepartamentosPlusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDepartamentosPlusRow(ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Departamento As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal IVA_Incluido As Boolean, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal NomDepar As String) As DtDepartamentosPlusRow
            Dim rowDtDepartamentosPlusRow As DtDepartamentosPlusRow = CType(Me.NewRow,DtDepartamentosPlusRow)
            Dim columnValuesArray() As Object = New Object() {PLU, PLU_Aux_Combinado, Departamento, Descripcion, Unidades, IVA_Incluido, Total_Real_Linea, Total_Con_Rec_Dto, NomDepar}
            rowDtDepartamentosPlusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDepartamentosPlusRow)
            Return rowDtDepartamentosPlusRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDepartamentosPlusDataTable = CType(MyBase.Clone,DtDepartamentosPlusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDepartamentosPlusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnNomDepar = MyBase.Columns("NomDepar")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnNomDepar = New Global.System.Data.DataColumn("NomDepar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomDepar)
        End Sub

        Public Function NewDtDepartamentosPlusRow() As DtDepartamentosPlusRow
            Return CType(Me.NewRow,DtDepartamentosPlusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDepartamentosPlusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDepartamentosPlusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDepartamentosPlusRowChanged(Me, New DtDepartamentosPlusRowChangeEvent(CType(e.Row,DtDepartamentosPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDepartamentosPlusRowChanging(Me, New DtDepartamentosPlusRowChangeEvent(CType(e.Row,DtDepartamentosPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDepartamentosPlusRowDeleted(Me, New DtDepartamentosPlusRowChangeEvent(CType(e.Row,DtDepartamentosPlusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDepartamentosPlusRowDeleting(Me, New DtDepartamentosPlusRowChangeEvent(CType(e.Row,DtDepartamentosPlusRow), e.Action))
        End Sub

        Public Sub RemoveDtDepartamentosPlusRow(ByVal row As DtDepartamentosPlusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDepartamentosPlusRow
        Inherits Global.System.Data.DataRow

        Private tableDtDepartamentosPlus As DtDepartamentosPlusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDepartamentosPlus = CType(Me.Table,DtDepartamentosPlusDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.UnidadesColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property NomDepar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus.NomDeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomDepar' in table 'DtDepartamentosPlus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus.NomDeparColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtDepartamentosPlus.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtDepartamentosPlus.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtDepartamentosPlus.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtDepartamentosPlus.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtDepartamentosPlus.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtDepartamentosPlus.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtDepartamentosPlus.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentosPlus.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomDeparNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus.NomDeparColumn)
        End Function

        Public Sub SetNomDeparNull()
            Me(Me.tableDtDepartamentosPlus.NomDeparColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtDepartamentosPlusRowChangeEvent

        Private eventRow As DtDepartamentosPlusRow

        Public Sub New(ByVal row As DtDepartamentosPlusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDepartamentosPlusRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtMenusDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtMenusRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Public Event DtMenusRowChanging As DtMenusRowChangeEventHandler

        Public Event DtMenusRowChanged As DtMenusRowChangeEventHandler

        Public Event DtMenusRowDeleting As DtMenusRowChangeEventHandler

        Public Event DtMenusRowDeleted As DtMenusRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtMenus"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtMenusRow
            Get
                Return CType(Me.Rows(index),DtMenusRow)
            End Get
        End Property

        Public Overloads Sub AddDtMenusRow(ByVal row As DtMenusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtMenusRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal) As DtMenusRow
            Dim rowDtMenusRow As DtMenusRow = CType(Me.NewRow,DtMenusRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Unidades}
            rowDtMenusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtMenusRow)
            Return rowDtMenusRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtMenusDataTable = CType(MyBase.Clone,DtMenusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtMenusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
        End Sub

        Public Function NewDtMenusRow() As DtMenusRow
            Return CType(Me.NewRow,DtMenusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtMenusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtMenusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtMenusRowChanged(Me, New DtMenusRowChangeEvent(CType(e.Row,DtMenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtMenusRowChanging(Me, New DtMenusRowChangeEvent(CType(e.Row,DtMenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtMenusRowDeleted(Me, New DtMenusRowChangeEvent(CType(e.Row,DtMenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtMenusRowDeleting(Me, New DtMenusRowChangeEvent(CType(e.Row,DtMenusRow), e.Action))
        End Sub

        Public Sub RemoveDtMenusRow(ByVal row As DtMenusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtMenusRow
        Inherits Global.System.Data.DataRow

        Private tableDtMenus As DtMenusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtMenus = CType(Me.Table,DtMenusDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMenus.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtMenus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMenus.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtMenus.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtMenus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMenus.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMenus.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtMenus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMenus.UnidadesColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtMenus.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtMenus.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtMenus.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtMenus.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtMenus.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtMenus.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtMenusRowChangeEvent

        Private eventRow As DtMenusRow

        Public Sub New(ByVal row As DtMenusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtMenusRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtFastfoodDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtFastfoodRow)

        Public Event DtFastfoodRowChanging As DtFastfoodRowChangeEventHandler

        Public Event DtFastfoodRowChanged As DtFastfoodRowChangeEventHandler

        Public Event DtFastfoodRowDeleting As DtFastfoodRowChangeEventHandler

        Public Event DtFastfoodRowDeleted As DtFastfoodRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtFastfood"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtFastfoodRow
            Get
                Return CType(Me.Rows(index),DtFastfoodRow)
            End Get
        End Property

        Public Overloads Sub AddDtFastfoodRow(ByVal row As DtFastfoodRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtFastfoodDataTable = CType(MyBase.Clone,DtFastfoodDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtFastfoodDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtFastfoodRow() As DtFastfoodRow
            Return CType(Me.NewRow,DtFastfoodRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtFastfoodRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtFastfoodRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtFastfoodRowChanged(Me, New DtFastfoodRowChangeEvent(CType(e.Row,DtFastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtFastfoodRowChanging(Me, New DtFastfoodRowChangeEvent(CType(e.Row,DtFastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtFastfoodRowDeleted(Me, New DtFastfoodRowChangeEvent(CType(e.Row,DtFastfoodRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtFastfoodRowDeleting(Me, New DtFastfoodRowChangeEvent(CType(e.Row,DtFastfoodRow), e.Action))
        End Sub

        Public Sub RemoveDtFastfoodRow(ByVal row As DtFastfoodRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtFastfoodRow
        Inherits Global.System.Data.DataRow

        Private tableDtFastfood As DtFastfoodDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtFastfood = CType(Me.Table,DtFastfoodDataTable)
        End Sub

    End Class

    Partial Public Class DtFastfoodRowChangeEvent

        Private eventRow As DtFastfoodRow

        Public Sub New(ByVal row As DtFastfoodRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtFastfoodRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtDesgloseFFDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDesgloseFFRow)

        Public Event DtDesgloseFFRowChanging As DtDesgloseFFRowChangeEventHandler

        Public Event DtDesgloseFFRowChanged As DtDesgloseFFRowChangeEventHandler

        Public Event DtDesgloseFFRowDeleting As DtDesgloseFFRowChangeEventHandler

        Public Event DtDesgloseFFRowDeleted As DtDesgloseFFRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDesgloseFF"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDesgloseFFRow
            Get
                Return CType(Me.Rows(index),DtDesgloseFFRow)
            End Get
        End Property

        Public Overloads Sub AddDtDesgloseFFRow(ByVal row As DtDesgloseFFRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDesgloseFFDataTable = CType(MyBase.Clone,DtDesgloseFFDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDesgloseFFDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtDesgloseFFRow() As DtDesgloseFFRow
            Return CType(Me.NewRow,DtDesgloseFFRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDesgloseFFRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDesgloseFFRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDesgloseFFRowChanged(Me, New DtDesgloseFFRowChangeEvent(CType(e.Row,DtDesgloseFFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDesgloseFFRowChanging(Me, New DtDesgloseFFRowChangeEvent(CType(e.Row,DtDesgloseFFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDesgloseFFRowDeleted(Me, New DtDesgloseFFRowChangeEvent(CType(e.Row,DtDesgloseFFRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDesgloseFFRowDeleting(Me, New DtDesgloseFFRowChangeEvent(CType(e.Row,DtDesgloseFFRow), e.Action))
        End Sub

        Public Sub RemoveDtDesgloseFFRow(ByVal row As DtDesgloseFFRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDesgloseFFRow
        Inherits Global.System.Data.DataRow

        Private tableDtDesgloseFF As DtDesgloseFFDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDesgloseFF = CType(Me.Table,DtDesgloseFFDataTable)
        End Sub

    End Class

    Partial Public Class DtDesgloseFFRowChangeEvent

        Private eventRow As DtDesgloseFFRow

        Public Sub New(ByVal row As DtDesgloseFFRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDesgloseFFRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtSuplementosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSuplementosRow)

        Public Event DtSuplementosRowChanging As DtSuplementosRowChangeEventHandler

        Public Event DtSuplementosRowChanged As DtSuplementosRowChangeEventHandler

        Public Event DtSuplementosRowDeleting As DtSuplementosRowChangeEventHandler

        Public Event DtSuplementosRowDeleted As DtSuplementosRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtSuplementos"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtSuplementosRow
            Get
                Return CType(Me.Rows(index),DtSuplementosRow)
            End Get
        End Property

        Public Overloads Sub AddDtSuplementosRow(ByVal row As DtSuplementosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSuplementosDataTable = CType(MyBase.Clone,DtSuplementosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSuplementosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtSuplementosRow() As DtSuplementosRow
            Return CType(Me.NewRow,DtSuplementosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSuplementosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSuplementosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSuplementosRowChanged(Me, New DtSuplementosRowChangeEvent(CType(e.Row,DtSuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSuplementosRowChanging(Me, New DtSuplementosRowChangeEvent(CType(e.Row,DtSuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSuplementosRowDeleted(Me, New DtSuplementosRowChangeEvent(CType(e.Row,DtSuplementosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSuplementosRowDeleting(Me, New DtSuplementosRowChangeEvent(CType(e.Row,DtSuplementosRow), e.Action))
        End Sub

        Public Sub RemoveDtSuplementosRow(ByVal row As DtSuplementosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSuplementosRow
        Inherits Global.System.Data.DataRow

        Private tableDtSuplementos As DtSuplementosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSuplementos = CType(Me.Table,DtSuplementosDataTable)
        End Sub

    End Class

    Partial Public Class DtSuplementosRowChangeEvent

        Private eventRow As DtSuplementosRow

        Public Sub New(ByVal row As DtSuplementosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtSuplementosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtCombinadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCombinadosRow)

        Public Event DtCombinadosRowChanging As DtCombinadosRowChangeEventHandler

        Public Event DtCombinadosRowChanged As DtCombinadosRowChangeEventHandler

        Public Event DtCombinadosRowDeleting As DtCombinadosRowChangeEventHandler

        Public Event DtCombinadosRowDeleted As DtCombinadosRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCombinados"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtCombinadosRow
            Get
                Return CType(Me.Rows(index),DtCombinadosRow)
            End Get
        End Property

        Public Overloads Sub AddDtCombinadosRow(ByVal row As DtCombinadosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCombinadosDataTable = CType(MyBase.Clone,DtCombinadosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCombinadosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtCombinadosRow() As DtCombinadosRow
            Return CType(Me.NewRow,DtCombinadosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCombinadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCombinadosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCombinadosRowChanged(Me, New DtCombinadosRowChangeEvent(CType(e.Row,DtCombinadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCombinadosRowChanging(Me, New DtCombinadosRowChangeEvent(CType(e.Row,DtCombinadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCombinadosRowDeleted(Me, New DtCombinadosRowChangeEvent(CType(e.Row,DtCombinadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCombinadosRowDeleting(Me, New DtCombinadosRowChangeEvent(CType(e.Row,DtCombinadosRow), e.Action))
        End Sub

        Public Sub RemoveDtCombinadosRow(ByVal row As DtCombinadosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCombinadosRow
        Inherits Global.System.Data.DataRow

        Private tableDtCombinados As DtCombinadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCombinados = CType(Me.Table,DtCombinadosDataTable)
        End Sub

    End Class

    Partial Public Class DtCombinadosRowChangeEvent

        Private eventRow As DtCombinadosRow

        Public Sub New(ByVal row As DtCombinadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtCombinadosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtPlusEmpledosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPlusEmpledosRow)

        Public Event DtPlusEmpledosRowChanging As DtPlusEmpledosRowChangeEventHandler

        Public Event DtPlusEmpledosRowChanged As DtPlusEmpledosRowChangeEventHandler

        Public Event DtPlusEmpledosRowDeleting As DtPlusEmpledosRowChangeEventHandler

        Public Event DtPlusEmpledosRowDeleted As DtPlusEmpledosRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtPlusEmpledos"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtPlusEmpledosRow
            Get
                Return CType(Me.Rows(index),DtPlusEmpledosRow)
            End Get
        End Property

        Public Overloads Sub AddDtPlusEmpledosRow(ByVal row As DtPlusEmpledosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtPlusEmpledosDataTable = CType(MyBase.Clone,DtPlusEmpledosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtPlusEmpledosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtPlusEmpledosRow() As DtPlusEmpledosRow
            Return CType(Me.NewRow,DtPlusEmpledosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtPlusEmpledosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtPlusEmpledosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtPlusEmpledosRowChanged(Me, New DtPlusEmpledosRowChangeEvent(CType(e.Row,DtPlusEmpledosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtPlusEmpledosRowChanging(Me, New DtPlusEmpledosRowChangeEvent(CType(e.Row,DtPlusEmpledosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtPlusEmpledosRowDeleted(Me, New DtPlusEmpledosRowChangeEvent(CType(e.Row,DtPlusEmpledosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtPlusEmpledosRowDeleting(Me, New DtPlusEmpledosRowChangeEvent(CType(e.Row,DtPlusEmpledosRow), e.Action))
        End Sub

        Public Sub RemoveDtPlusEmpledosRow(ByVal row As DtPlusEmpledosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtPlusEmpledosRow
        Inherits Global.System.Data.DataRow

        Private tableDtPlusEmpledos As DtPlusEmpledosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPlusEmpledos = CType(Me.Table,DtPlusEmpledosDataTable)
        End Sub

    End Class

    Partial Public Class DtPlusEmpledosRowChangeEvent

        Private eventRow As DtPlusEmpledosRow

        Public Sub New(ByVal row As DtPlusEmpledosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtPlusEmpledosRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtDocCabe4DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocCabe4Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Public Event DtDocCabe4RowChanging As DtDocCabe4RowChangeEventHandler

        Public Event DtDocCabe4RowChanged As DtDocCabe4RowChangeEventHandler

        Public Event DtDocCabe4RowDeleting As DtDocCabe4RowChangeEventHandler

        Public Event DtDocCabe4RowDeleted As DtDocCabe4RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocCabe4"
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

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property NumTicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTic
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDocCabe4Row
            Get
                Return CType(Me.Rows(index),DtDocCabe4Row)
            End Get
        End Property

        Public Overloads Sub AddDtDocCabe4Row(ByVal row As DtDocCabe4Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocCabe4Row(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Tipo As Decimal, ByVal Total_Documento As Decimal, ByVal NumTic As Decimal) As DtDocCabe4Row
            Dim rowDtDocCabe4Row As DtDocCabe4Row = CType(Me.NewRow,DtDocCabe4Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Tipo, Total_Documento, NumTic}
            rowDtDocCabe4Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocCabe4Row)
            Return rowDtDocCabe4Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe4DataTable = CType(MyBase.Clone,DtDocCabe4DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe4DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnNumTic = MyBase.Columns("NumTic")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
        End Sub

        Public Function NewDtDocCabe4Row() As DtDocCabe4Row
            Return CType(Me.NewRow,DtDocCabe4Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocCabe4Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocCabe4Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocCabe4RowChanged(Me, New DtDocCabe4RowChangeEvent(CType(e.Row,DtDocCabe4Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe4RowChanging(Me, New DtDocCabe4RowChangeEvent(CType(e.Row,DtDocCabe4Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe4RowDeleted(Me, New DtDocCabe4RowChangeEvent(CType(e.Row,DtDocCabe4Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe4RowDeleting(Me, New DtDocCabe4RowChangeEvent(CType(e.Row,DtDocCabe4Row), e.Action))
        End Sub

        Public Sub RemoveDtDocCabe4Row(ByVal row As DtDocCabe4Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocCabe4Row
        Inherits Global.System.Data.DataRow

        Private tableDtDocCabe4 As DtDocCabe4DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocCabe4 = CType(Me.Table,DtDocCabe4DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe4.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocCabe4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe4.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe4.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocCabe4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe4.FechaColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe4.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtDocCabe4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe4.TipoColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe4.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtDocCabe4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe4.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocCabe4.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtDocCabe4' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocCabe4.NumTicColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe4.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocCabe4.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe4.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocCabe4.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe4.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtDocCabe4.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe4.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtDocCabe4.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtDocCabe4.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtDocCabe4.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtDocCabe4RowChangeEvent

        Private eventRow As DtDocCabe4Row

        Public Sub New(ByVal row As DtDocCabe4Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocCabe4Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtMesasInvitaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtMesasInvitaRow)

        Private columnMesa As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnPrecio_Teorico_Venta As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnPMC_Aux_Combinado As Global.System.Data.DataColumn

        Private columnPMC_Base_Combinado As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnEmpleado_Cierre As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Public Event DtMesasInvitaRowChanging As DtMesasInvitaRowChangeEventHandler

        Public Event DtMesasInvitaRowChanged As DtMesasInvitaRowChangeEventHandler

        Public Event DtMesasInvitaRowDeleting As DtMesasInvitaRowChangeEventHandler

        Public Event DtMesasInvitaRowDeleted As DtMesasInvitaRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtMesasInvita"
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

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property Precio_Teorico_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Teorico_Venta
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property PMC_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property PMC_Base_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Base_Combinado
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property Empleado_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Cierre
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtMesasInvitaRow
            Get
                Return CType(Me.Rows(index),DtMesasInvitaRow)
            End Get
        End Property

        Public Overloads Sub AddDtMesasInvitaRow(ByVal row As DtMesasInvitaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtMesasInvitaRow(ByVal Mesa As Decimal, ByVal Numero_Documento As String, ByVal Precio_Teorico_Venta As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal PMC_Aux_Combinado As Decimal, ByVal PMC_Base_Combinado As Decimal, ByVal PMC As Decimal, ByVal Empleado_Cierre As Decimal, ByVal Comensales As Decimal, ByVal Total_Documento As Decimal) As DtMesasInvitaRow
            Dim rowDtMesasInvitaRow As DtMesasInvitaRow = CType(Me.NewRow,DtMesasInvitaRow)
            Dim columnValuesArray() As Object = New Object() {Mesa, Numero_Documento, Precio_Teorico_Venta, PLU_Aux_Combinado, PMC_Aux_Combinado, PMC_Base_Combinado, PMC, Empleado_Cierre, Comensales, Total_Documento}
            rowDtMesasInvitaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtMesasInvitaRow)
            Return rowDtMesasInvitaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtMesasInvitaDataTable = CType(MyBase.Clone,DtMesasInvitaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtMesasInvitaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnPrecio_Teorico_Venta = MyBase.Columns("Precio_Teorico_Venta")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnPMC_Aux_Combinado = MyBase.Columns("PMC_Aux_Combinado")
            Me.columnPMC_Base_Combinado = MyBase.Columns("PMC_Base_Combinado")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnEmpleado_Cierre = MyBase.Columns("Empleado_Cierre")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
        End Sub

        Private Sub InitClass()
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnPrecio_Teorico_Venta = New Global.System.Data.DataColumn("Precio_Teorico_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Teorico_Venta)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnPMC_Aux_Combinado = New Global.System.Data.DataColumn("PMC_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Aux_Combinado)
            Me.columnPMC_Base_Combinado = New Global.System.Data.DataColumn("PMC_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Base_Combinado)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnEmpleado_Cierre = New Global.System.Data.DataColumn("Empleado_Cierre", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado_Cierre)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
        End Sub

        Public Function NewDtMesasInvitaRow() As DtMesasInvitaRow
            Return CType(Me.NewRow,DtMesasInvitaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtMesasInvitaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtMesasInvitaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtMesasInvitaRowChanged(Me, New DtMesasInvitaRowChangeEvent(CType(e.Row,DtMesasInvitaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtMesasInvitaRowChanging(Me, New DtMesasInvitaRowChangeEvent(CType(e.Row,DtMesasInvitaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtMesasInvitaRowDeleted(Me, New DtMesasInvitaRowChangeEvent(CType(e.Row,DtMesasInvitaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtMesasInvitaRowDeleting(Me, New DtMesasInvitaRowChangeEvent(CType(e.Row,DtMesasInvitaRow), e.Action))
        End Sub

        Public Sub RemoveDtMesasInvitaRow(ByVal row As DtMesasInvitaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtMesasInvitaRow
        Inherits Global.System.Data.DataRow

        Private tableDtMesasInvita As DtMesasInvitaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtMesasInvita = CType(Me.Table,DtMesasInvitaDataTable)
        End Sub

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.MesaColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Precio_Teorico_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.Precio_Teorico_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Teorico_Venta' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.Precio_Teorico_VentaColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property PMC_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.PMC_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Aux_Combinado' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.PMC_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property PMC_Base_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.PMC_Base_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Base_Combinado' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.PMC_Base_CombinadoColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.PMCColumn) = value
            End Set
        End Property

        Public Property Empleado_Cierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.Empleado_CierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Cierre' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.Empleado_CierreColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.ComensalesColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtMesasInvita.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtMesasInvita' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtMesasInvita.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtMesasInvita.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtMesasInvita.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecio_Teorico_VentaNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.Precio_Teorico_VentaColumn)
        End Function

        Public Sub SetPrecio_Teorico_VentaNull()
            Me(Me.tableDtMesasInvita.Precio_Teorico_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtMesasInvita.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.PMC_Aux_CombinadoColumn)
        End Function

        Public Sub SetPMC_Aux_CombinadoNull()
            Me(Me.tableDtMesasInvita.PMC_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_Base_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.PMC_Base_CombinadoColumn)
        End Function

        Public Sub SetPMC_Base_CombinadoNull()
            Me(Me.tableDtMesasInvita.PMC_Base_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableDtMesasInvita.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpleado_CierreNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.Empleado_CierreColumn)
        End Function

        Public Sub SetEmpleado_CierreNull()
            Me(Me.tableDtMesasInvita.Empleado_CierreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtMesasInvita.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtMesasInvita.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtMesasInvita.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtMesasInvitaRowChangeEvent

        Private eventRow As DtMesasInvitaRow

        Public Sub New(ByVal row As DtMesasInvitaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtMesasInvitaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtComisionPLUDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtComisionPLURow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescripcionPLU As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Public Event DtComisionPLURowChanging As DtComisionPLURowChangeEventHandler

        Public Event DtComisionPLURowChanged As DtComisionPLURowChangeEventHandler

        Public Event DtComisionPLURowDeleting As DtComisionPLURowChangeEventHandler

        Public Event DtComisionPLURowDeleted As DtComisionPLURowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtComisionPLU"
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property DescripcionPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionPLU
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Tipo_De_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_De_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Descripcion_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Base
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Con_Rec_Dto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtComisionPLURow
            Get
                Return CType(Me.Rows(index),DtComisionPLURow)
            End Get
        End Property

        Public Overloads Sub AddDtComisionPLURow(ByVal row As DtComisionPLURow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtComisionPLURow(ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal DescripcionPLU As String, ByVal Total_Con_Rec_Dto As Decimal, ByVal Tipo_De_Auxiliar As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal) As DtComisionPLURow
            Dim rowDtComisionPLURow As DtComisionPLURow = CType(Me.NewRow,DtComisionPLURow)
            Dim columnValuesArray() As Object = New Object() {PLU, PLU_Aux_Combinado, DescripcionPLU, Total_Con_Rec_Dto, Tipo_De_Auxiliar, Descripcion_Base, Descripcion_Auxiliar, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto}
            rowDtComisionPLURow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtComisionPLURow)
            Return rowDtComisionPLURow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtComisionPLUDataTable = CType(MyBase.Clone,DtComisionPLUDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtComisionPLUDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcionPLU = MyBase.Columns("DescripcionPLU")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnTipo_De_Auxiliar = MyBase.Columns("Tipo_De_Auxiliar")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDescripcionPLU = New Global.System.Data.DataColumn("DescripcionPLU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionPLU)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnTipo_De_Auxiliar = New Global.System.Data.DataColumn("Tipo_De_Auxiliar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_De_Auxiliar)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
        End Sub

        Public Function NewDtComisionPLURow() As DtComisionPLURow
            Return CType(Me.NewRow,DtComisionPLURow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtComisionPLURow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtComisionPLURow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtComisionPLURowChanged(Me, New DtComisionPLURowChangeEvent(CType(e.Row,DtComisionPLURow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtComisionPLURowChanging(Me, New DtComisionPLURowChangeEvent(CType(e.Row,DtComisionPLURow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtComisionPLURowDeleted(Me, New DtComisionPLURowChangeEvent(CType(e.Row,DtComisionPLURow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtComisionPLURowDeleting(Me, New DtComisionPLURowChangeEvent(CType(e.Row,DtComisionPLURow), e.Action))
        End Sub

        Public Sub RemoveDtComisionPLURow(ByVal row As DtComisionPLURow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtComisionPLURow
        Inherits Global.System.Data.DataRow

        Private tableDtComisionPLU As DtComisionPLUDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtComisionPLU = CType(Me.Table,DtComisionPLUDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property DescripcionPLU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.DescripcionPLUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionPLU' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.DescripcionPLUColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Tipo_De_Auxiliar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.Tipo_De_AuxiliarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_De_Auxiliar' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.Tipo_De_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisionPLU.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtComisionPLU' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisionPLU.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtComisionPLU.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtComisionPLU.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.DescripcionPLUColumn)
        End Function

        Public Sub SetDescripcionPLUNull()
            Me(Me.tableDtComisionPLU.DescripcionPLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtComisionPLU.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_De_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.Tipo_De_AuxiliarColumn)
        End Function

        Public Sub SetTipo_De_AuxiliarNull()
            Me(Me.tableDtComisionPLU.Tipo_De_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtComisionPLU.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtComisionPLU.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtComisionPLU.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComisionPLU.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtComisionPLU.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtComisionPLURowChangeEvent

        Private eventRow As DtComisionPLURow

        Public Sub New(ByVal row As DtComisionPLURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtComisionPLURow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtComisionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtComisionesRow)

        Public Event DtComisionesRowChanging As DtComisionesRowChangeEventHandler

        Public Event DtComisionesRowChanged As DtComisionesRowChangeEventHandler

        Public Event DtComisionesRowDeleting As DtComisionesRowChangeEventHandler

        Public Event DtComisionesRowDeleted As DtComisionesRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtComisiones"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtComisionesRow
            Get
                Return CType(Me.Rows(index),DtComisionesRow)
            End Get
        End Property

        Public Overloads Sub AddDtComisionesRow(ByVal row As DtComisionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtComisionesDataTable = CType(MyBase.Clone,DtComisionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtComisionesDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtComisionesRow() As DtComisionesRow
            Return CType(Me.NewRow,DtComisionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtComisionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtComisionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtComisionesRowChanged(Me, New DtComisionesRowChangeEvent(CType(e.Row,DtComisionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtComisionesRowChanging(Me, New DtComisionesRowChangeEvent(CType(e.Row,DtComisionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtComisionesRowDeleted(Me, New DtComisionesRowChangeEvent(CType(e.Row,DtComisionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtComisionesRowDeleting(Me, New DtComisionesRowChangeEvent(CType(e.Row,DtComisionesRow), e.Action))
        End Sub

        Public Sub RemoveDtComisionesRow(ByVal row As DtComisionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtComisionesRow
        Inherits Global.System.Data.DataRow

        Private tableDtComisiones As DtComisionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtComisiones = CType(Me.Table,DtComisionesDataTable)
        End Sub

    End Class

    Partial Public Class DtComisionesRowChangeEvent

        Private eventRow As DtComisionesRow

        Public Sub New(ByVal row As DtComisionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtComisionesRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtDetalleHorasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDetalleHorasRow)

        Private columnHora As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescripcionPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Public Event DtDetalleHorasRowChanging As DtDetalleHorasRowChangeEventHandler

        Public Event DtDetalleHorasRowChanged As DtDetalleHorasRowChangeEventHandler

        Public Event DtDetalleHorasRowDeleting As DtDetalleHorasRowChangeEventHandler

        Public Event DtDetalleHorasRowDeleted As DtDetalleHorasRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDetalleHoras"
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

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property DescripcionPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionPLU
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

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDetalleHorasRow
            Get
                Return CType(Me.Rows(index),DtDetalleHorasRow)
            End Get
        End Property

        Public Overloads Sub AddDtDetalleHorasRow(ByVal row As DtDetalleHorasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDetalleHorasRow(ByVal Hora As Integer, ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal DescripcionPLU As String, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal) As DtDetalleHorasRow
            Dim rowDtDetalleHorasRow As DtDetalleHorasRow = CType(Me.NewRow,DtDetalleHorasRow)
            Dim columnValuesArray() As Object = New Object() {Hora, PLU, PLU_Aux_Combinado, DescripcionPLU, Descripcion, Unidades, Total_Con_Rec_Dto}
            rowDtDetalleHorasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDetalleHorasRow)
            Return rowDtDetalleHorasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDetalleHorasDataTable = CType(MyBase.Clone,DtDetalleHorasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDetalleHorasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcionPLU = MyBase.Columns("DescripcionPLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
        End Sub

        Private Sub InitClass()
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDescripcionPLU = New Global.System.Data.DataColumn("DescripcionPLU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
        End Sub

        Public Function NewDtDetalleHorasRow() As DtDetalleHorasRow
            Return CType(Me.NewRow,DtDetalleHorasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDetalleHorasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDetalleHorasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDetalleHorasRowChanged(Me, New DtDetalleHorasRowChangeEvent(CType(e.Row,DtDetalleHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDetalleHorasRowChanging(Me, New DtDetalleHorasRowChangeEvent(CType(e.Row,DtDetalleHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDetalleHorasRowDeleted(Me, New DtDetalleHorasRowChangeEvent(CType(e.Row,DtDetalleHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDetalleHorasRowDeleting(Me, New DtDetalleHorasRowChangeEvent(CType(e.Row,DtDetalleHorasRow), e.Action))
        End Sub

        Public Sub RemoveDtDetalleHorasRow(ByVal row As DtDetalleHorasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDetalleHorasRow
        Inherits Global.System.Data.DataRow

        Private tableDtDetalleHoras As DtDetalleHorasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDetalleHoras = CType(Me.Table,DtDetalleHorasDataTable)
        End Sub

        Public Property Hora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleHoras.HoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'DtDetalleHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleHoras.HoraColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleHoras.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtDetalleHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleHoras.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleHoras.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtDetalleHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleHoras.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property DescripcionPLU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleHoras.DescripcionPLUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionPLU' in table 'DtDetalleHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleHoras.DescripcionPLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleHoras.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtDetalleHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleHoras.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleHoras.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtDetalleHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleHoras.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDetalleHoras.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtDetalleHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDetalleHoras.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Function IsHoraNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleHoras.HoraColumn)
        End Function

        Public Sub SetHoraNull()
            Me(Me.tableDtDetalleHoras.HoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleHoras.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtDetalleHoras.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleHoras.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtDetalleHoras.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleHoras.DescripcionPLUColumn)
        End Function

        Public Sub SetDescripcionPLUNull()
            Me(Me.tableDtDetalleHoras.DescripcionPLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleHoras.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtDetalleHoras.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleHoras.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtDetalleHoras.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDetalleHoras.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtDetalleHoras.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtDetalleHorasRowChangeEvent

        Private eventRow As DtDetalleHorasRow

        Public Sub New(ByVal row As DtDetalleHorasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDetalleHorasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtHorasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtHorasRow)

        Private columnHora As Global.System.Data.DataColumn

        Private columnMinutos As Global.System.Data.DataColumn

        Private columnOperaciones As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Public Event DtHorasRowChanging As DtHorasRowChangeEventHandler

        Public Event DtHorasRowChanged As DtHorasRowChangeEventHandler

        Public Event DtHorasRowDeleting As DtHorasRowChangeEventHandler

        Public Event DtHorasRowDeleted As DtHorasRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtHoras"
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

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property MinutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutos
            End Get
        End Property

        Public ReadOnly Property OperacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperaciones
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtHorasRow
            Get
                Return CType(Me.Rows(index),DtHorasRow)
            End Get
        End Property

        Public Overloads Sub AddDtHorasRow(ByVal row As DtHorasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtHorasRow(ByVal Hora As Integer, ByVal Minutos As Decimal, ByVal Operaciones As Decimal, ByVal Total_Documento As Decimal) As DtHorasRow
            Dim rowDtHorasRow As DtHorasRow = CType(Me.NewRow,DtHorasRow)
            Dim columnValuesArray() As Object = New Object() {Hora, Minutos, Operaciones, Total_Documento}
            rowDtHorasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtHorasRow)
            Return rowDtHorasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtHorasDataTable = CType(MyBase.Clone,DtHorasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtHorasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnMinutos = MyBase.Columns("Minutos")
            Me.columnOperaciones = MyBase.Columns("Operaciones")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
        End Sub

        Private Sub InitClass()
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnMinutos = New Global.System.Data.DataColumn("Minutos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinutos)
            Me.columnOperaciones = New Global.System.Data.DataColumn("Operaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperaciones)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
        End Sub

        Public Function NewDtHorasRow() As DtHorasRow
            Return CType(Me.NewRow,DtHorasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtHorasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtHorasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtHorasRowChanged(Me, New DtHorasRowChangeEvent(CType(e.Row,DtHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtHorasRowChanging(Me, New DtHorasRowChangeEvent(CType(e.Row,DtHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtHorasRowDeleted(Me, New DtHorasRowChangeEvent(CType(e.Row,DtHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtHorasRowDeleting(Me, New DtHorasRowChangeEvent(CType(e.Row,DtHorasRow), e.Action))
        End Sub

        Public Sub RemoveDtHorasRow(ByVal row As DtHorasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtHorasRow
        Inherits Global.System.Data.DataRow

        Private tableDtHoras As DtHorasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtHoras = CType(Me.Table,DtHorasDataTable)
        End Sub

        Public Property Hora() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtHoras.HoraColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'DtHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtHoras.HoraColumn) = value
            End Set
        End Property

        Public Property Minutos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtHoras.MinutosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minutos' in table 'DtHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtHoras.MinutosColumn) = value
            End Set
        End Property

        Public Property Operaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtHoras.OperacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operaciones' in table 'DtHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtHoras.OperacionesColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtHoras.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtHoras' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtHoras.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Function IsHoraNull() As Boolean
            Return Me.IsNull(Me.tableDtHoras.HoraColumn)
        End Function

        Public Sub SetHoraNull()
            Me(Me.tableDtHoras.HoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMinutosNull() As Boolean
            Return Me.IsNull(Me.tableDtHoras.MinutosColumn)
        End Function

        Public Sub SetMinutosNull()
            Me(Me.tableDtHoras.MinutosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsOperacionesNull() As Boolean
            Return Me.IsNull(Me.tableDtHoras.OperacionesColumn)
        End Function

        Public Sub SetOperacionesNull()
            Me(Me.tableDtHoras.OperacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtHoras.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtHoras.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtHorasRowChangeEvent

        Private eventRow As DtHorasRow

        Public Sub New(ByVal row As DtHorasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtHorasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtCajonDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCajonRow)

        Public Event DtCajonRowChanging As DtCajonRowChangeEventHandler

        Public Event DtCajonRowChanged As DtCajonRowChangeEventHandler

        Public Event DtCajonRowDeleting As DtCajonRowChangeEventHandler

        Public Event DtCajonRowDeleted As DtCajonRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCajon"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtCajonRow
            Get
                Return CType(Me.Rows(index),DtCajonRow)
            End Get
        End Property

        Public Overloads Sub AddDtCajonRow(ByVal row As DtCajonRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCajonDataTable = CType(MyBase.Clone,DtCajonDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCajonDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtCajonRow() As DtCajonRow
            Return CType(Me.NewRow,DtCajonRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCajonRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCajonRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCajonRowChanged(Me, New DtCajonRowChangeEvent(CType(e.Row,DtCajonRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCajonRowChanging(Me, New DtCajonRowChangeEvent(CType(e.Row,DtCajonRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCajonRowDeleted(Me, New DtCajonRowChangeEvent(CType(e.Row,DtCajonRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCajonRowDeleting(Me, New DtCajonRowChangeEvent(CType(e.Row,DtCajonRow), e.Action))
        End Sub

        Public Sub RemoveDtCajonRow(ByVal row As DtCajonRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCajonRow
        Inherits Global.System.Data.DataRow

        Private tableDtCajon As DtCajonDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCajon = CType(Me.Table,DtCajonDataTable)
        End Sub

    End Class

    Partial Public Class DtCajonRowChangeEvent

        Private eventRow As DtCajonRow

        Public Sub New(ByVal row As DtCajonRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtCajonRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtLiquidacionSdoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtLiquidacionSdoRow)

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnTotal_Con_Propina As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnRepartidor As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Public Event DtLiquidacionSdoRowChanging As DtLiquidacionSdoRowChangeEventHandler

        Public Event DtLiquidacionSdoRowChanged As DtLiquidacionSdoRowChangeEventHandler

        Public Event DtLiquidacionSdoRowDeleting As DtLiquidacionSdoRowChangeEventHandler

        Public Event DtLiquidacionSdoRowDeleted As DtLiquidacionSdoRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtLiquidacionSdo"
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

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property Total_Con_PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Propina
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property RepartidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepartidor
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtLiquidacionSdoRow
            Get
                Return CType(Me.Rows(index),DtLiquidacionSdoRow)
            End Get
        End Property

        Public Overloads Sub AddDtLiquidacionSdoRow(ByVal row As DtLiquidacionSdoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtLiquidacionSdoRow(ByVal Serie As String, ByVal Numero As Decimal, ByVal Total_Con_Propina As Decimal, ByVal Fecha As Date, ByVal Numero_Documento As String, ByVal Repartidor As Decimal, ByVal Nombre As String) As DtLiquidacionSdoRow
            Dim rowDtLiquidacionSdoRow As DtLiquidacionSdoRow = CType(Me.NewRow,DtLiquidacionSdoRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Total_Con_Propina, Fecha, Numero_Documento, Repartidor, Nombre}
            rowDtLiquidacionSdoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtLiquidacionSdoRow)
            Return rowDtLiquidacionSdoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtLiquidacionSdoDataTable = CType(MyBase.Clone,DtLiquidacionSdoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtLiquidacionSdoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTotal_Con_Propina = MyBase.Columns("Total_Con_Propina")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnRepartidor = MyBase.Columns("Repartidor")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTotal_Con_Propina = New Global.System.Data.DataColumn("Total_Con_Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Propina)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnRepartidor = New Global.System.Data.DataColumn("Repartidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepartidor)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
        End Sub

        Public Function NewDtLiquidacionSdoRow() As DtLiquidacionSdoRow
            Return CType(Me.NewRow,DtLiquidacionSdoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtLiquidacionSdoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtLiquidacionSdoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtLiquidacionSdoRowChanged(Me, New DtLiquidacionSdoRowChangeEvent(CType(e.Row,DtLiquidacionSdoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtLiquidacionSdoRowChanging(Me, New DtLiquidacionSdoRowChangeEvent(CType(e.Row,DtLiquidacionSdoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtLiquidacionSdoRowDeleted(Me, New DtLiquidacionSdoRowChangeEvent(CType(e.Row,DtLiquidacionSdoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtLiquidacionSdoRowDeleting(Me, New DtLiquidacionSdoRowChangeEvent(CType(e.Row,DtLiquidacionSdoRow), e.Action))
        End Sub

        Public Sub RemoveDtLiquidacionSdoRow(ByVal row As DtLiquidacionSdoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtLiquidacionSdoRow
        Inherits Global.System.Data.DataRow

        Private tableDtLiquidacionSdo As DtLiquidacionSdoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtLiquidacionSdo = CType(Me.Table,DtLiquidacionSdoDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtLiquidacionSdo.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtLiquidacionSdo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLiquidacionSdo.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLiquidacionSdo.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtLiquidacionSdo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLiquidacionSdo.NumeroColumn) = value
            End Set
        End Property

        Public Property Total_Con_Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLiquidacionSdo.Total_Con_PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Propina' in table 'DtLiquidacionSdo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLiquidacionSdo.Total_Con_PropinaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtLiquidacionSdo.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtLiquidacionSdo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLiquidacionSdo.FechaColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtLiquidacionSdo.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtLiquidacionSdo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLiquidacionSdo.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Repartidor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtLiquidacionSdo.RepartidorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repartidor' in table 'DtLiquidacionSdo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLiquidacionSdo.RepartidorColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtLiquidacionSdo.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DtLiquidacionSdo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtLiquidacionSdo.NombreColumn) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtLiquidacionSdo.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtLiquidacionSdo.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtLiquidacionSdo.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtLiquidacionSdo.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_PropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtLiquidacionSdo.Total_Con_PropinaColumn)
        End Function

        Public Sub SetTotal_Con_PropinaNull()
            Me(Me.tableDtLiquidacionSdo.Total_Con_PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtLiquidacionSdo.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtLiquidacionSdo.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtLiquidacionSdo.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtLiquidacionSdo.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRepartidorNull() As Boolean
            Return Me.IsNull(Me.tableDtLiquidacionSdo.RepartidorColumn)
        End Function

        Public Sub SetRepartidorNull()
            Me(Me.tableDtLiquidacionSdo.RepartidorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDtLiquidacionSdo.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableDtLiquidacionSdo.NombreColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtLiquidacionSdoRowChangeEvent

        Private eventRow As DtLiquidacionSdoRow

        Public Sub New(ByVal row As DtLiquidacionSdoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtLiquidacionSdoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtRepartidoresDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtRepartidoresRow)

        Public Event DtRepartidoresRowChanging As DtRepartidoresRowChangeEventHandler

        Public Event DtRepartidoresRowChanged As DtRepartidoresRowChangeEventHandler

        Public Event DtRepartidoresRowDeleting As DtRepartidoresRowChangeEventHandler

        Public Event DtRepartidoresRowDeleted As DtRepartidoresRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtRepartidores"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtRepartidoresRow
            Get
                Return CType(Me.Rows(index),DtRepartidoresRow)
            End Get
        End Property

        Public Overloads Sub AddDtRepartidoresRow(ByVal row As DtRepartidoresRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtRepartidoresDataTable = CType(MyBase.Clone,DtRepartidoresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtRepartidoresDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtRepartidoresRow() As DtRepartidoresRow
            Return CType(Me.NewRow,DtRepartidoresRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtRepartidoresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtRepartidoresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtRepartidoresRowChanged(Me, New DtRepartidoresRowChangeEvent(CType(e.Row,DtRepartidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtRepartidoresRowChanging(Me, New DtRepartidoresRowChangeEvent(CType(e.Row,DtRepartidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtRepartidoresRowDeleted(Me, New DtRepartidoresRowChangeEvent(CType(e.Row,DtRepartidoresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtRepartidoresRowDeleting(Me, New DtRepartidoresRowChangeEvent(CType(e.Row,DtRepartidoresRow), e.Action))
        End Sub

        Public Sub RemoveDtRepartidoresRow(ByVal row As DtRepartidoresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtRepartidoresRow
        Inherits Global.System.Data.DataRow

        Private tableDtRepartidores As DtRepartidoresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtRepartidores = CType(Me.Table,DtRepartidoresDataTable)
        End Sub

    End Class

    Partial Public Class DtRepartidoresRowChangeEvent

        Private eventRow As DtRepartidoresRow

        Public Sub New(ByVal row As DtRepartidoresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtRepartidoresRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtInvitaMotivoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtInvitaMotivoRow)

        Public Event DtInvitaMotivoRowChanging As DtInvitaMotivoRowChangeEventHandler

        Public Event DtInvitaMotivoRowChanged As DtInvitaMotivoRowChangeEventHandler

        Public Event DtInvitaMotivoRowDeleting As DtInvitaMotivoRowChangeEventHandler

        Public Event DtInvitaMotivoRowDeleted As DtInvitaMotivoRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtInvitaMotivo"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtInvitaMotivoRow
            Get
                Return CType(Me.Rows(index),DtInvitaMotivoRow)
            End Get
        End Property

        Public Overloads Sub AddDtInvitaMotivoRow(ByVal row As DtInvitaMotivoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtInvitaMotivoDataTable = CType(MyBase.Clone,DtInvitaMotivoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtInvitaMotivoDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtInvitaMotivoRow() As DtInvitaMotivoRow
            Return CType(Me.NewRow,DtInvitaMotivoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtInvitaMotivoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtInvitaMotivoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtInvitaMotivoRowChanged(Me, New DtInvitaMotivoRowChangeEvent(CType(e.Row,DtInvitaMotivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtInvitaMotivoRowChanging(Me, New DtInvitaMotivoRowChangeEvent(CType(e.Row,DtInvitaMotivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtInvitaMotivoRowDeleted(Me, New DtInvitaMotivoRowChangeEvent(CType(e.Row,DtInvitaMotivoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtInvitaMotivoRowDeleting(Me, New DtInvitaMotivoRowChangeEvent(CType(e.Row,DtInvitaMotivoRow), e.Action))
        End Sub

        Public Sub RemoveDtInvitaMotivoRow(ByVal row As DtInvitaMotivoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtInvitaMotivoRow
        Inherits Global.System.Data.DataRow

        Private tableDtInvitaMotivo As DtInvitaMotivoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtInvitaMotivo = CType(Me.Table,DtInvitaMotivoDataTable)
        End Sub

    End Class

    Partial Public Class DtInvitaMotivoRowChangeEvent

        Private eventRow As DtInvitaMotivoRow

        Public Sub New(ByVal row As DtInvitaMotivoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtInvitaMotivoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class General2DataTable
        Inherits Global.System.Data.TypedTableBase(Of General2Row)

        Public Event General2RowChanging As General2RowChangeEventHandler

        Public Event General2RowChanged As General2RowChangeEventHandler

        Public Event General2RowDeleting As General2RowChangeEventHandler

        Public Event General2RowDeleted As General2RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "General2"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As General2Row
            Get
                Return CType(Me.Rows(index),General2Row)
            End Get
        End Property

        Public Overloads Sub AddGeneral2Row(ByVal row As General2Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As General2DataTable = CType(MyBase.Clone,General2DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New General2DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewGeneral2Row() As General2Row
            Return CType(Me.NewRow,General2Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New General2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(General2Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent General2RowChanged(Me, New General2RowChangeEvent(CType(e.Row,General2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent General2RowChanging(Me, New General2RowChangeEvent(CType(e.Row,General2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent General2RowDeleted(Me, New General2RowChangeEvent(CType(e.Row,General2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent General2RowDeleting(Me, New General2RowChangeEvent(CType(e.Row,General2Row), e.Action))
        End Sub

        Public Sub RemoveGeneral2Row(ByVal row As General2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class General2Row
        Inherits Global.System.Data.DataRow

        Private tableGeneral2 As General2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGeneral2 = CType(Me.Table,General2DataTable)
        End Sub

    End Class

    Partial Public Class General2RowChangeEvent

        Private eventRow As General2Row

        Public Sub New(ByVal row As General2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As General2Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtInvitaMotivoAgrupadoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtInvitaMotivoAgrupadoRow)

        Public Event DtInvitaMotivoAgrupadoRowChanging As DtInvitaMotivoAgrupadoRowChangeEventHandler

        Public Event DtInvitaMotivoAgrupadoRowChanged As DtInvitaMotivoAgrupadoRowChangeEventHandler

        Public Event DtInvitaMotivoAgrupadoRowDeleting As DtInvitaMotivoAgrupadoRowChangeEventHandler

        Public Event DtInvitaMotivoAgrupadoRowDeleted As DtInvitaMotivoAgrupadoRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtInvitaMotivoAgrupado"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtInvitaMotivoAgrupadoRow
            Get
                Return CType(Me.Rows(index),DtInvitaMotivoAgrupadoRow)
            End Get
        End Property

        Public Overloads Sub AddDtInvitaMotivoAgrupadoRow(ByVal row As DtInvitaMotivoAgrupadoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtInvitaMotivoAgrupadoDataTable = CType(MyBase.Clone,DtInvitaMotivoAgrupadoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtInvitaMotivoAgrupadoDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtInvitaMotivoAgrupadoRow() As DtInvitaMotivoAgrupadoRow
            Return CType(Me.NewRow,DtInvitaMotivoAgrupadoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtInvitaMotivoAgrupadoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtInvitaMotivoAgrupadoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtInvitaMotivoAgrupadoRowChanged(Me, New DtInvitaMotivoAgrupadoRowChangeEvent(CType(e.Row,DtInvitaMotivoAgrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtInvitaMotivoAgrupadoRowChanging(Me, New DtInvitaMotivoAgrupadoRowChangeEvent(CType(e.Row,DtInvitaMotivoAgrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtInvitaMotivoAgrupadoRowDeleted(Me, New DtInvitaMotivoAgrupadoRowChangeEvent(CType(e.Row,DtInvitaMotivoAgrupadoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtInvitaMotivoAgrupadoRowDeleting(Me, New DtInvitaMotivoAgrupadoRowChangeEvent(CType(e.Row,DtInvitaMotivoAgrupadoRow), e.Action))
        End Sub

        Public Sub RemoveDtInvitaMotivoAgrupadoRow(ByVal row As DtInvitaMotivoAgrupadoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtInvitaMotivoAgrupadoRow
        Inherits Global.System.Data.DataRow

        Private tableDtInvitaMotivoAgrupado As DtInvitaMotivoAgrupadoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtInvitaMotivoAgrupado = CType(Me.Table,DtInvitaMotivoAgrupadoDataTable)
        End Sub

    End Class

    Partial Public Class DtInvitaMotivoAgrupadoRowChangeEvent

        Private eventRow As DtInvitaMotivoAgrupadoRow

        Public Sub New(ByVal row As DtInvitaMotivoAgrupadoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtInvitaMotivoAgrupadoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtAbonosLinDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtAbonosLinRow)

        Public Event DtAbonosLinRowChanging As DtAbonosLinRowChangeEventHandler

        Public Event DtAbonosLinRowChanged As DtAbonosLinRowChangeEventHandler

        Public Event DtAbonosLinRowDeleting As DtAbonosLinRowChangeEventHandler

        Public Event DtAbonosLinRowDeleted As DtAbonosLinRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtAbonosLin"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtAbonosLinRow
            Get
                Return CType(Me.Rows(index),DtAbonosLinRow)
            End Get
        End Property

        Public Overloads Sub AddDtAbonosLinRow(ByVal row As DtAbonosLinRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtAbonosLinDataTable = CType(MyBase.Clone,DtAbonosLinDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtAbonosLinDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtAbonosLinRow() As DtAbonosLinRow
            Return CType(Me.NewRow,DtAbonosLinRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtAbonosLinRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtAbonosLinRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtAbonosLinRowChanged(Me, New DtAbonosLinRowChangeEvent(CType(e.Row,DtAbonosLinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtAbonosLinRowChanging(Me, New DtAbonosLinRowChangeEvent(CType(e.Row,DtAbonosLinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtAbonosLinRowDeleted(Me, New DtAbonosLinRowChangeEvent(CType(e.Row,DtAbonosLinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtAbonosLinRowDeleting(Me, New DtAbonosLinRowChangeEvent(CType(e.Row,DtAbonosLinRow), e.Action))
        End Sub

        Public Sub RemoveDtAbonosLinRow(ByVal row As DtAbonosLinRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtAbonosLinRow
        Inherits Global.System.Data.DataRow

        Private tableDtAbonosLin As DtAbonosLinDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtAbonosLin = CType(Me.Table,DtAbonosLinDataTable)
        End Sub

    End Class

    Partial Public Class DtAbonosLinRowChangeEvent

        Private eventRow As DtAbonosLinRow

        Public Sub New(ByVal row As DtAbonosLinRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtAbonosLinRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtAbonosLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtAbonosLineasRow)

        Public Event DtAbonosLineasRowChanging As DtAbonosLineasRowChangeEventHandler

        Public Event DtAbonosLineasRowChanged As DtAbonosLineasRowChangeEventHandler

        Public Event DtAbonosLineasRowDeleting As DtAbonosLineasRowChangeEventHandler

        Public Event DtAbonosLineasRowDeleted As DtAbonosLineasRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtAbonosLineas"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtAbonosLineasRow
            Get
                Return CType(Me.Rows(index),DtAbonosLineasRow)
            End Get
        End Property

        Public Overloads Sub AddDtAbonosLineasRow(ByVal row As DtAbonosLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtAbonosLineasDataTable = CType(MyBase.Clone,DtAbonosLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtAbonosLineasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtAbonosLineasRow() As DtAbonosLineasRow
            Return CType(Me.NewRow,DtAbonosLineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtAbonosLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtAbonosLineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtAbonosLineasRowChanged(Me, New DtAbonosLineasRowChangeEvent(CType(e.Row,DtAbonosLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtAbonosLineasRowChanging(Me, New DtAbonosLineasRowChangeEvent(CType(e.Row,DtAbonosLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtAbonosLineasRowDeleted(Me, New DtAbonosLineasRowChangeEvent(CType(e.Row,DtAbonosLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtAbonosLineasRowDeleting(Me, New DtAbonosLineasRowChangeEvent(CType(e.Row,DtAbonosLineasRow), e.Action))
        End Sub

        Public Sub RemoveDtAbonosLineasRow(ByVal row As DtAbonosLineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtAbonosLineasRow

        Private tableDtAbonosLineas As DtAbonosLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtAbonosLineas = CType(Me.Table,DtAbonosLineasDataTable)
        End Sub

    End Class

    Partial Public Class DtAbonosLineasRowChangeEvent

        Private eventRow As DtAbonosLineasRow

        Public Sub New(ByVal row As DtAbonosLineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtAbonosLineasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DataTable2DataTable
        Inherits Global.System.Data.TypedTableBase(Of DataTable2Row)

        Public Event DataTable2RowChanging As DataTable2RowChangeEventHandler

        Public Event DataTable2RowChanged As DataTable2RowChangeEventHandler

        Public Event DataTable2RowDeleting As DataTable2RowChangeEventHandler

        Public Event DataTable2RowDeleted As DataTable2RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DataTable2"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DataTable2Row
            Get
                Return CType(Me.Rows(index),DataTable2Row)
            End Get
        End Property

        Public Overloads Sub AddDataTable2Row(ByVal row As DataTable2Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataTable2DataTable = CType(MyBase.Clone,DataTable2DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataTable2DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDataTable2Row() As DataTable2Row
            Return CType(Me.NewRow,DataTable2Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataTable2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataTable2Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DataTable2RowChanged(Me, New DataTable2RowChangeEvent(CType(e.Row,DataTable2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DataTable2RowChanging(Me, New DataTable2RowChangeEvent(CType(e.Row,DataTable2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DataTable2RowDeleted(Me, New DataTable2RowChangeEvent(CType(e.Row,DataTable2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DataTable2RowDeleting(Me, New DataTable2RowChangeEvent(CType(e.Row,DataTable2Row), e.Action))
        End Sub

        Public Sub RemoveDataTable2Row(ByVal row As DataTable2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DataTable2Row
        Inherits Global.System.Data.DataRow

        Private tableDataTable2 As DataTable2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDataTable2 = CType(Me.Table,DataTable2DataTable)
        End Sub

    End Class

    Partial Public Class DataTable2RowChangeEvent

        Private eventRow As DataTable2Row

        Public Sub New(ByVal row As DataTable2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DataTable2Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtDepartamentos1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDepartamentos1Row)

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnNom_Depar As Global.System.Data.DataColumn

        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn

        Private columnNom_Depar_Aux As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Public Event DtDepartamentos1RowChanging As DtDepartamentos1RowChangeEventHandler

        Public Event DtDepartamentos1RowChanged As DtDepartamentos1RowChangeEventHandler

        Public Event DtDepartamentos1RowDeleting As DtDepartamentos1RowChangeEventHandler

        Public Event DtDepartamentos1RowDeleted As DtDepartamentos1RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDepartamentos1"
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

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property Nom_DeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_Depar
            End Get
        End Property

        Public ReadOnly Property Departamento_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Nom_Depar_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_Depar_Aux
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDepartamentos1Row
            Get
                Return CType(Me.Rows(index),DtDepartamentos1Row)
            End Get
        End Property

        Public Overloads Sub AddDtDepartamentos1Row(ByVal row As DtDepartamentos1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDepartamentos1Row(ByVal Departamento As Decimal, ByVal Nom_Depar As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal Nom_Depar_Aux As String, ByVal Empleado As Decimal, ByVal Unidades As Decimal, ByVal IVA_Incluido As Boolean, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Nombre As String) As DtDepartamentos1Row
            Dim rowDtDepartamentos1Row As DtDepartamentos1Row = CType(Me.NewRow,DtDepartamentos1Row)
            Dim columnValuesArray() As Object = New Object() {Departamento, Nom_Depar, Departamento_Aux_Combinado, Nom_Depar_Aux, Empleado, Unidades, IVA_Incluido, Total_Real_Linea, Total_Con_Rec_Dto, Total_Base_Comb_Real_Linea, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Real_Linea, Total_Aux_Comb_Con_Rec_Dto, Nombre}
            rowDtDepartamentos1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDepartamentos1Row)
            Return rowDtDepartamentos1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDepartamentos1DataTable = CType(MyBase.Clone,DtDepartamentos1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDepartamentos1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnNom_Depar = MyBase.Columns("Nom_Depar")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnNom_Depar_Aux = MyBase.Columns("Nom_Depar_Aux")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnNombre = MyBase.Columns("Nombre")
        End Sub

        Private Sub InitClass()
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnNom_Depar = New Global.System.Data.DataColumn("Nom_Depar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Depar)
            Me.columnDepartamento_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Aux_Combinado)
            Me.columnNom_Depar_Aux = New Global.System.Data.DataColumn("Nom_Depar_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Depar_Aux)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
        End Sub

        Public Function NewDtDepartamentos1Row() As DtDepartamentos1Row
            Return CType(Me.NewRow,DtDepartamentos1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDepartamentos1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDepartamentos1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDepartamentos1RowChanged(Me, New DtDepartamentos1RowChangeEvent(CType(e.Row,DtDepartamentos1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDepartamentos1RowChanging(Me, New DtDepartamentos1RowChangeEvent(CType(e.Row,DtDepartamentos1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDepartamentos1RowDeleted(Me, New DtDepartamentos1RowChangeEvent(CType(e.Row,DtDepartamentos1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDepartamentos1RowDeleting(Me, New DtDepartamentos1RowChangeEvent(CType(e.Row,DtDepartamentos1Row), e.Action))
        End Sub

        Public Sub RemoveDtDepartamentos1Row(ByVal row As DtDepartamentos1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDepartamentos1Row
        Inherits Global.System.Data.DataRow

        Private tableDtDepartamentos1 As DtDepartamentos1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDepartamentos1 = CType(Me.Table,DtDepartamentos1DataTable)
        End Sub

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Nom_Depar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Nom_DeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Depar' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Nom_DeparColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Nom_Depar_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Nom_Depar_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Depar_Aux' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Nom_Depar_AuxColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.EmpleadoColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.UnidadesColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Total_Base_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Real_Linea' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Total_Base_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Total_Aux_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Real_Linea' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Total_Aux_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentos1.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DtDepartamentos1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentos1.NombreColumn) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtDepartamentos1.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNom_DeparNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Nom_DeparColumn)
        End Function

        Public Sub SetNom_DeparNull()
            Me(Me.tableDtDepartamentos1.Nom_DeparColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamento_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Departamento_Aux_CombinadoColumn)
        End Function

        Public Sub SetDepartamento_Aux_CombinadoNull()
            Me(Me.tableDtDepartamentos1.Departamento_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNom_Depar_AuxNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Nom_Depar_AuxColumn)
        End Function

        Public Sub SetNom_Depar_AuxNull()
            Me(Me.tableDtDepartamentos1.Nom_Depar_AuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.EmpleadoColumn)
        End Function

        Public Sub SetEmpleadoNull()
            Me(Me.tableDtDepartamentos1.EmpleadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtDepartamentos1.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtDepartamentos1.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtDepartamentos1.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentos1.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Total_Base_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Real_LineaNull()
            Me(Me.tableDtDepartamentos1.Total_Base_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentos1.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Total_Aux_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Real_LineaNull()
            Me(Me.tableDtDepartamentos1.Total_Aux_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentos1.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentos1.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableDtDepartamentos1.NombreColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtDepartamentos1RowChangeEvent

        Private eventRow As DtDepartamentos1Row

        Public Sub New(ByVal row As DtDepartamentos1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDepartamentos1Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtDiferenciasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDiferenciasRow)

        Public Event DtDiferenciasRowChanging As DtDiferenciasRowChangeEventHandler

        Public Event DtDiferenciasRowChanged As DtDiferenciasRowChangeEventHandler

        Public Event DtDiferenciasRowDeleting As DtDiferenciasRowChangeEventHandler

        Public Event DtDiferenciasRowDeleted As DtDiferenciasRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDiferencias"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDiferenciasRow
            Get
                Return CType(Me.Rows(index),DtDiferenciasRow)
            End Get
        End Property

        Public Overloads Sub AddDtDiferenciasRow(ByVal row As DtDiferenciasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDiferenciasDataTable = CType(MyBase.Clone,DtDiferenciasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDiferenciasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtDiferenciasRow() As DtDiferenciasRow
            Return CType(Me.NewRow,DtDiferenciasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDiferenciasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDiferenciasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDiferenciasRowChanged(Me, New DtDiferenciasRowChangeEvent(CType(e.Row,DtDiferenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDiferenciasRowChanging(Me, New DtDiferenciasRowChangeEvent(CType(e.Row,DtDiferenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDiferenciasRowDeleted(Me, New DtDiferenciasRowChangeEvent(CType(e.Row,DtDiferenciasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDiferenciasRowDeleting(Me, New DtDiferenciasRowChangeEvent(CType(e.Row,DtDiferenciasRow), e.Action))
        End Sub

        Public Sub RemoveDtDiferenciasRow(ByVal row As DtDiferenciasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDiferenciasRow
        Inherits Global.System.Data.DataRow

        Private tableDtDiferencias As DtDiferenciasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDiferencias = CType(Me.Table,DtDiferenciasDataTable)
        End Sub

    End Class

    Partial Public Class DtDiferenciasRowChangeEvent

        Private eventRow As DtDiferenciasRow

        Public Sub New(ByVal row As DtDiferenciasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDiferenciasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtComisiones1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtComisiones1Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTipo_Comision As Global.System.Data.DataColumn

        Private columnTotComision1 As Global.System.Data.DataColumn

        Private columnTotComision2 As Global.System.Data.DataColumn

        Private columnTotComision3 As Global.System.Data.DataColumn

        Private columnTotComision4 As Global.System.Data.DataColumn

        Private columnTotComision5 As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnRepartidor As Global.System.Data.DataColumn

        Public Event DtComisiones1RowChanging As DtComisiones1RowChangeEventHandler

        Public Event DtComisiones1RowChanged As DtComisiones1RowChangeEventHandler

        Public Event DtComisiones1RowDeleting As DtComisiones1RowChangeEventHandler

        Public Event DtComisiones1RowDeleted As DtComisiones1RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtComisiones1"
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

        Public ReadOnly Property Tipo_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Comision
            End Get
        End Property

        Public ReadOnly Property TotComision1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotComision1
            End Get
        End Property

        Public ReadOnly Property TotComision2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotComision2
            End Get
        End Property

        Public ReadOnly Property TotComision3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotComision3
            End Get
        End Property

        Public ReadOnly Property TotComision4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotComision4
            End Get
        End Property

        Public ReadOnly Property TotComision5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotComision5
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property RepartidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepartidor
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtComisiones1Row
            Get
                Return CType(Me.Rows(index),DtComisiones1Row)
            End Get
        End Property

        Public Overloads Sub AddDtComisiones1Row(ByVal row As DtComisiones1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtComisiones1Row(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Tipo_Comision As Decimal, ByVal TotComision1 As Decimal, ByVal TotComision2 As Decimal, ByVal TotComision3 As Decimal, ByVal TotComision4 As Decimal, ByVal TotComision5 As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Repartidor As Decimal) As DtComisiones1Row
            Dim rowDtComisiones1Row As DtComisiones1Row = CType(Me.NewRow,DtComisiones1Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Tipo_Comision, TotComision1, TotComision2, TotComision3, TotComision4, TotComision5, Total_Con_Rec_Dto, Repartidor}
            rowDtComisiones1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtComisiones1Row)
            Return rowDtComisiones1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtComisiones1DataTable = CType(MyBase.Clone,DtComisiones1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtComisiones1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTipo_Comision = MyBase.Columns("Tipo_Comision")
            Me.columnTotComision1 = MyBase.Columns("TotComision1")
            Me.columnTotComision2 = MyBase.Columns("TotComision2")
            Me.columnTotComision3 = MyBase.Columns("TotComision3")
            Me.columnTotComision4 = MyBase.Columns("TotComision4")
            Me.columnTotComision5 = MyBase.Columns("TotComision5")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnRepartidor = MyBase.Columns("Repartidor")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTipo_Comision = New Global.System.Data.DataColumn("Tipo_Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Comision)
            Me.columnTotComision1 = New Global.System.Data.DataColumn("TotComision1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotComision1)
            Me.columnTotComision2 = New Global.System.Data.DataColumn("TotComision2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotComision2)
            Me.columnTotComision3 = New Global.System.Data.DataColumn("TotComision3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotComision3)
            Me.columnTotComision4 = New Global.System.Data.DataColumn("TotComision4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotComision4)
            Me.columnTotComision5 = New Global.System.Data.DataColumn("TotComision5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotComision5)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnRepartidor = New Global.System.Data.DataColumn("Repartidor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepartidor)
        End Sub

        Public Function NewDtComisiones1Row() As DtComisiones1Row
            Return CType(Me.NewRow,DtComisiones1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtComisiones1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtComisiones1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtComisiones1RowChanged(Me, New DtComisiones1RowChangeEvent(CType(e.Row,DtComisiones1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtComisiones1RowChanging(Me, New DtComisiones1RowChangeEvent(CType(e.Row,DtComisiones1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtComisiones1RowDeleted(Me, New DtComisiones1RowChangeEvent(CType(e.Row,DtComisiones1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtComisiones1RowDeleting(Me, New DtComisiones1RowChangeEvent(CType(e.Row,DtComisiones1Row), e.Action))
        End Sub

        Public Sub RemoveDtComisiones1Row(ByVal row As DtComisiones1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtComisiones1Row
        Inherits Global.System.Data.DataRow

        Private tableDtComisiones1 As DtComisiones1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtComisiones1 = CType(Me.Table,DtComisiones1DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.FechaColumn) = value
            End Set
        End Property

        Public Property Tipo_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.Tipo_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Comision' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.Tipo_ComisionColumn) = value
            End Set
        End Property

        Public Property TotComision1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.TotComision1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotComision1' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.TotComision1Column) = value
            End Set
        End Property

        Public Property TotComision2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.TotComision2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotComision2' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.TotComision2Column) = value
            End Set
        End Property

        Public Property TotComision3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.TotComision3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotComision3' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.TotComision3Column) = value
            End Set
        End Property

        Public Property TotComision4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.TotComision4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotComision4' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.TotComision4Column) = value
            End Set
        End Property

        Public Property TotComision5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.TotComision5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotComision5' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.TotComision5Column) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Repartidor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtComisiones1.RepartidorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repartidor' in table 'DtComisiones1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtComisiones1.RepartidorColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtComisiones1.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtComisiones1.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_ComisionNull() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.Tipo_ComisionColumn)
        End Function

        Public Sub SetTipo_ComisionNull()
            Me(Me.tableDtComisiones1.Tipo_ComisionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotComision1Null() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.TotComision1Column)
        End Function

        Public Sub SetTotComision1Null()
            Me(Me.tableDtComisiones1.TotComision1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotComision2Null() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.TotComision2Column)
        End Function

        Public Sub SetTotComision2Null()
            Me(Me.tableDtComisiones1.TotComision2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotComision3Null() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.TotComision3Column)
        End Function

        Public Sub SetTotComision3Null()
            Me(Me.tableDtComisiones1.TotComision3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotComision4Null() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.TotComision4Column)
        End Function

        Public Sub SetTotComision4Null()
            Me(Me.tableDtComisiones1.TotComision4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotComision5Null() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.TotComision5Column)
        End Function

        Public Sub SetTotComision5Null()
            Me(Me.tableDtComisiones1.TotComision5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtComisiones1.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRepartidorNull() As Boolean
            Return Me.IsNull(Me.tableDtComisiones1.RepartidorColumn)
        End Function

        Public Sub SetRepartidorNull()
            Me(Me.tableDtComisiones1.RepartidorColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtComisiones1RowChangeEvent

        Private eventRow As DtComisiones1Row

        Public Sub New(ByVal row As DtComisiones1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtComisiones1Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class DtDepartamentosPlus1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDepartamentosPlus1Row)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnNomDepar As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn

        Private columnNomDeparAux As Global.System.Data.DataColumn

        Public Event DtDepartamentosPlus1RowChanging As DtDepartamentosPlus1RowChangeEventHandler

        Public Event DtDepartamentosPlus1RowChanged As DtDepartamentosPlus1RowChangeEventHandler

        Public Event DtDepartamentosPlus1RowDeleting As DtDepartamentosPlus1RowChangeEventHandler

        Public Event DtDepartamentosPlus1RowDeleted As DtDepartamentosPlus1RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDepartamentosPlus1"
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

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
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

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property NomDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomDepar
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Tipo_De_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_De_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Descripcion_BaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Base
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property Departamento_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property NomDeparAuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomDeparAux
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDepartamentosPlus1Row
            Get
                Return CType(Me.Rows(index),DtDepartamentosPlus1Row)
            End Get
        End Property

        Public Overloads Sub AddDtDepartamentosPlus1Row(ByVal row As DtDepartamentosPlus1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDepartamentosPlus1Row(ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal IVA_Incluido As Boolean, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Departamento As Decimal, ByVal NomDepar As String, ByVal Salon As Decimal, ByVal Comensales As Decimal, ByVal Tipo_De_Auxiliar As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Departamento_Aux_Combinado As Decimal, ByVal NomDeparAux As String) As DtDepartamentosPlus1Row
            Dim rowDtDepartamentosPlus1Row As DtDepartamentosPlus1Row = CType(Me.NewRow,DtDepartamentosPlus1Row)
            Dim columnValuesArray() As Object = New Object() {PLU, PLU_Aux_Combinado, Descripcion, Unidades, IVA_Incluido, Total_Real_Linea, Total_Con_Rec_Dto, Departamento, NomDepar, Salon, Comensales, Tipo_De_Auxiliar, Descripcion_Base, Descripcion_Auxiliar, Total_Base_Comb_Real_Linea, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Real_Linea, Total_Aux_Comb_Con_Rec_Dto, Departamento_Aux_Combinado, NomDeparAux}
            rowDtDepartamentosPlus1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDepartamentosPlus1Row)
            Return rowDtDepartamentosPlus1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDepartamentosPlus1DataTable = CType(MyBase.Clone,DtDepartamentosPlus1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDepartamentosPlus1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnNomDepar = MyBase.Columns("NomDepar")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnTipo_De_Auxiliar = MyBase.Columns("Tipo_De_Auxiliar")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnNomDeparAux = MyBase.Columns("NomDeparAux")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnNomDepar = New Global.System.Data.DataColumn("NomDepar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomDepar)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnTipo_De_Auxiliar = New Global.System.Data.DataColumn("Tipo_De_Auxiliar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_De_Auxiliar)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnDepartamento_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Aux_Combinado)
            Me.columnNomDeparAux = New Global.System.Data.DataColumn("NomDeparAux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomDeparAux)
        End Sub

        Public Function NewDtDepartamentosPlus1Row() As DtDepartamentosPlus1Row
            Return CType(Me.NewRow,DtDepartamentosPlus1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDepartamentosPlus1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDepartamentosPlus1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDepartamentosPlus1RowChanged(Me, New DtDepartamentosPlus1RowChangeEvent(CType(e.Row,DtDepartamentosPlus1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDepartamentosPlus1RowChanging(Me, New DtDepartamentosPlus1RowChangeEvent(CType(e.Row,DtDepartamentosPlus1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDepartamentosPlus1RowDeleted(Me, New DtDepartamentosPlus1RowChangeEvent(CType(e.Row,DtDepartamentosPlus1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDepartamentosPlus1RowDeleting(Me, New DtDepartamentosPlus1RowChangeEvent(CType(e.Row,DtDepartamentosPlus1Row), e.Action))
        End Sub

        Public Sub RemoveDtDepartamentosPlus1Row(ByVal row As DtDepartamentosPlus1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDepartamentosPlus1Row
        Inherits Global.System.Data.DataRow

        Private tableDtDepartamentosPlus1 As DtDepartamentosPlus1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDepartamentosPlus1 = CType(Me.Table,DtDepartamentosPlus1DataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.UnidadesColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.DepartamentoColumn) = value
            End Set
        End Property

        Public Property NomDepar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.NomDeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomDepar' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.NomDeparColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.SalonColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.ComensalesColumn) = value
            End Set
        End Property

        Public Property Tipo_De_Auxiliar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Tipo_De_AuxiliarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_De_Auxiliar' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Tipo_De_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Total_Base_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Real_Linea' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Total_Base_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Total_Aux_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Real_Linea' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Total_Aux_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property NomDeparAux() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDepartamentosPlus1.NomDeparAuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomDeparAux' in table 'DtDepartamentosPlus1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDepartamentosPlus1.NomDeparAuxColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtDepartamentosPlus1.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtDepartamentosPlus1.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtDepartamentosPlus1.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtDepartamentosPlus1.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtDepartamentosPlus1.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtDepartamentosPlus1.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentosPlus1.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtDepartamentosPlus1.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomDeparNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.NomDeparColumn)
        End Function

        Public Sub SetNomDeparNull()
            Me(Me.tableDtDepartamentosPlus1.NomDeparColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSalonNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.SalonColumn)
        End Function

        Public Sub SetSalonNull()
            Me(Me.tableDtDepartamentosPlus1.SalonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtDepartamentosPlus1.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_De_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Tipo_De_AuxiliarColumn)
        End Function

        Public Sub SetTipo_De_AuxiliarNull()
            Me(Me.tableDtDepartamentosPlus1.Tipo_De_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtDepartamentosPlus1.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtDepartamentosPlus1.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Total_Base_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Real_LineaNull()
            Me(Me.tableDtDepartamentosPlus1.Total_Base_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentosPlus1.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Total_Aux_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Real_LineaNull()
            Me(Me.tableDtDepartamentosPlus1.Total_Aux_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtDepartamentosPlus1.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamento_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.Departamento_Aux_CombinadoColumn)
        End Function

        Public Sub SetDepartamento_Aux_CombinadoNull()
            Me(Me.tableDtDepartamentosPlus1.Departamento_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomDeparAuxNull() As Boolean
            Return Me.IsNull(Me.tableDtDepartamentosPlus1.NomDeparAuxColumn)
        End Function

        Public Sub SetNomDeparAuxNull()
            Me(Me.tableDtDepartamentosPlus1.NomDeparAuxColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class DtDepartamentosPlus1RowChangeEvent

        Private eventRow As DtDepartamentosPlus1Row

        Public Sub New(ByVal row As DtDepartamentosPlus1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDepartamentosPlus1Row
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class TablaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TablaRow)

        Public Event TablaRowChanging As TablaRowChangeEventHandler

        Public Event TablaRowChanged As TablaRowChangeEventHandler

        Public Event TablaRowDeleting As TablaRowChangeEventHandler

        Public Event TablaRowDeleted As TablaRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "Tabla"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TablaRow
            Get
                Return CType(Me.Rows(index),TablaRow)
            End Get
        End Property

        Public Overloads Sub AddTablaRow(ByVal row As TablaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TablaDataTable = CType(MyBase.Clone,TablaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TablaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewTablaRow() As TablaRow
            Return CType(Me.NewRow,TablaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TablaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TablaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TablaRowChanged(Me, New TablaRowChangeEvent(CType(e.Row,TablaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TablaRowChanging(Me, New TablaRowChangeEvent(CType(e.Row,TablaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TablaRowDeleted(Me, New TablaRowChangeEvent(CType(e.Row,TablaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TablaRowDeleting(Me, New TablaRowChangeEvent(CType(e.Row,TablaRow), e.Action))
        End Sub

        Public Sub RemoveTablaRow(ByVal row As TablaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TablaRow
        Inherits Global.System.Data.DataRow

        Private tableTabla As TablaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTabla = CType(Me.Table,TablaDataTable)
        End Sub

    End Class

    Partial Public Class TablaRowChangeEvent

        Private eventRow As TablaRow

        Public Sub New(ByVal row As TablaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As TablaRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    Partial Public Class PresenciaNocturnasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PresenciaNocturnasRow)

        Public Event PresenciaNocturnasRowChanging As PresenciaNocturnasRowChangeEventHandler

        Public Event PresenciaNocturnasRowChanged As PresenciaNocturnasRowChangeEventHandler

        Public Event PresenciaNocturnasRowDeleting As PresenciaNocturnasRowChangeEventHandler

        Public Event PresenciaNocturnasRowDeleted As PresenciaNocturnasRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "PresenciaNocturnas"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As PresenciaNocturnasRow
            Get
                Return CType(Me.Rows(index),PresenciaNocturnasRow)
            End Get
        End Property

        Public Overloads Sub AddPresenciaNocturnasRow(ByVal row As PresenciaNocturnasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PresenciaNocturnasDataTable = CType(MyBase.Clone,PresenciaNocturnasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PresenciaNocturnasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewPresenciaNocturnasRow() As PresenciaNocturnasRow
            Return CType(Me.NewRow,PresenciaNocturnasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PresenciaNocturnasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PresenciaNocturnasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PresenciaNocturnasRowChanged(Me, New PresenciaNocturnasRowChangeEvent(CType(e.Row,PresenciaNocturnasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PresenciaNocturnasRowChanging(Me, New PresenciaNocturnasRowChangeEvent(CType(e.Row,PresenciaNocturnasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PresenciaNocturnasRowDeleted(Me, New PresenciaNocturnasRowChangeEvent(CType(e.Row,PresenciaNocturnasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PresenciaNocturnasRowDeleting(Me, New PresenciaNocturnasRowChangeEvent(CType(e.Row,PresenciaNocturnasRow), e.Action))
        End Sub

        Public Sub RemovePresenciaNocturnasRow(ByVal row As PresenciaNocturnasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class PresenciaNocturnasRow
        Inherits Global.System.Data.DataRow

        Private tablePresenciaNocturnas As PresenciaNocturnasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePresenciaNocturnas = CType(Me.Table,PresenciaNocturnasDataTable)
        End Sub

    End Class

    Partial Public Class PresenciaNocturnasRowChangeEvent

        Private eventRow As PresenciaNocturnasRow

        Public Sub New(ByVal row As PresenciaNocturnasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As PresenciaNocturnasRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

End Class
