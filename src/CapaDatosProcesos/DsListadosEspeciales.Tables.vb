Option Strict Off
Option Explicit On

' Typed DataSet DsListadosEspeciales: the members, table and row classes and events that the
' designer pieces name, written in the designer's
' own shape; the columns are those the listings that fill and read each table use.

Partial Public Class DsListadosEspeciales

    Private tableDtEspecial As DtEspecialDataTable

    Private tableDtEspecialPuente As DtEspecialPuenteDataTable

    Private tableDtEspecialPuente1 As DtEspecialPuente1DataTable

    Private tableDtVentas As DtVentasDataTable

    Private tableDtVentasTerminal As DtVentasTerminalDataTable

    Private tableDtVentas1 As DtVentas1DataTable

    Private tableDtEspecial14Tpv As DtEspecial14TpvDataTable

    Private tableDtEspecial14Gestion As DtEspecial14GestionDataTable

    Private tableDtEspecial14Menus As DtEspecial14MenusDataTable

    Private tableDtEspecial15 As DtEspecial15DataTable

    Private tableDtCombinadosPerfil As DtCombinadosPerfilDataTable

    Private tableDtEspecial17 As DtEspecial17DataTable

    Private tableDtEspecial18 As DtEspecial18DataTable

    Private tableDtEspecial21 As DtEspecial21DataTable

    Private tableDtEspecial22 As DtEspecial22DataTable

    Private tableDtEspecial23 As DtEspecial23DataTable

    Private tableDtEspecial26 As DtEspecial26DataTable

    Private tableDtEspecial261 As DtEspecial261DataTable

    Private tableDtEspVentas As DtEspVentasDataTable

    Private tableDtEspDepar As DtEspDeparDataTable

    Private tableDtEspArt As DtEspArtDataTable

    Private tableDtEspecial32 As DtEspecial32DataTable

    Private tableDtDocCabe4 As DtDocCabe4DataTable

    Private tableDtEspecial33 As DtEspecial33DataTable

    Private tableGeneral As GeneralDataTable

    Private tableDtEspecial34 As DtEspecial34DataTable

    Private tableDtEspecial35 As DtEspecial35DataTable

    Private tableDtComparativaPLUTic As DtComparativaPLUTicDataTable

    Private tableDtEspecial36 As DtEspecial36DataTable

    Private tableDtEspecial39 As DtEspecial39DataTable

    Private tableDtEspecial40 As DtEspecial40DataTable

    Private tableDtEspecial41 As DtEspecial41DataTable

    Private tableDtEspecial42 As DtEspecial42DataTable

    Private tableDtEspecial44 As DtEspecial44DataTable

    Private tableDtEspecial47 As DtEspecial47DataTable

    Private tableDtEspecial48 As DtEspecial48DataTable

    Private tableDtEspecial47Gestion As DtEspecial47GestionDataTable

    Private tableDtEspecial48Gestion As DtEspecial48GestionDataTable

    Private tableDtEspecial48Iva As DtEspecial48IvaDataTable

    Private tableDtEspecial48IvaGes As DtEspecial48IvaGesDataTable

    Private tableDtHoras As DtHorasDataTable

    Private tableDtEspecil57 As DtEspecil57DataTable

    Private tableDtEspecial62 As DtEspecial62DataTable

    Private tableDtEspecial62His As DtEspecial62HisDataTable

    Private tableDtEspecial76 As DtEspecial76DataTable

    Private tableDtEspecial81 As DtEspecial81DataTable

    Private tableDtEspecial82 As DtEspecial82DataTable

    Private tableDtEspecial84 As DtEspecial84DataTable

    Private tableDtCaja As DtCajaDataTable

    Private tableDTInventario As DTInventarioDataTable

    Private tableLineasGestion As LineasGestionDataTable

    Private tableDtEspecial117 As DtEspecial117DataTable

    Private tableDtEspecial125 As DtEspecial125DataTable

    Private tableDtEspecial134 As DtEspecial134DataTable

    Private tableDtComprasTyC As DtComprasTyCDataTable

    Private tableDtStock As DtStockDataTable

    Private tableDtDiasHoras As DtDiasHorasDataTable

    Private tableDtEspecial158 As DtEspecial158DataTable

    Private tableDtDetalleHoras As DtDetalleHorasDataTable

    Private tableDtVentaTyc As DtVentaTycDataTable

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
    Public ReadOnly Property DtEspecial() As DtEspecialDataTable
        Get
            Return Me.tableDtEspecial
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecialPuente() As DtEspecialPuenteDataTable
        Get
            Return Me.tableDtEspecialPuente
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecialPuente1() As DtEspecialPuente1DataTable
        Get
            Return Me.tableDtEspecialPuente1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtVentas() As DtVentasDataTable
        Get
            Return Me.tableDtVentas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtVentasTerminal() As DtVentasTerminalDataTable
        Get
            Return Me.tableDtVentasTerminal
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtVentas1() As DtVentas1DataTable
        Get
            Return Me.tableDtVentas1
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial14Tpv() As DtEspecial14TpvDataTable
        Get
            Return Me.tableDtEspecial14Tpv
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial14Gestion() As DtEspecial14GestionDataTable
        Get
            Return Me.tableDtEspecial14Gestion
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial14Menus() As DtEspecial14MenusDataTable
        Get
            Return Me.tableDtEspecial14Menus
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial15() As DtEspecial15DataTable
        Get
            Return Me.tableDtEspecial15
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCombinadosPerfil() As DtCombinadosPerfilDataTable
        Get
            Return Me.tableDtCombinadosPerfil
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial17() As DtEspecial17DataTable
        Get
            Return Me.tableDtEspecial17
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial18() As DtEspecial18DataTable
        Get
            Return Me.tableDtEspecial18
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial21() As DtEspecial21DataTable
        Get
            Return Me.tableDtEspecial21
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial22() As DtEspecial22DataTable
        Get
            Return Me.tableDtEspecial22
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial23() As DtEspecial23DataTable
        Get
            Return Me.tableDtEspecial23
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial26() As DtEspecial26DataTable
        Get
            Return Me.tableDtEspecial26
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial261() As DtEspecial261DataTable
        Get
            Return Me.tableDtEspecial261
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspVentas() As DtEspVentasDataTable
        Get
            Return Me.tableDtEspVentas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspDepar() As DtEspDeparDataTable
        Get
            Return Me.tableDtEspDepar
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspArt() As DtEspArtDataTable
        Get
            Return Me.tableDtEspArt
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial32() As DtEspecial32DataTable
        Get
            Return Me.tableDtEspecial32
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocCabe4() As DtDocCabe4DataTable
        Get
            Return Me.tableDtDocCabe4
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial33() As DtEspecial33DataTable
        Get
            Return Me.tableDtEspecial33
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property General() As GeneralDataTable
        Get
            Return Me.tableGeneral
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial34() As DtEspecial34DataTable
        Get
            Return Me.tableDtEspecial34
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial35() As DtEspecial35DataTable
        Get
            Return Me.tableDtEspecial35
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtComparativaPLUTic() As DtComparativaPLUTicDataTable
        Get
            Return Me.tableDtComparativaPLUTic
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial36() As DtEspecial36DataTable
        Get
            Return Me.tableDtEspecial36
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial39() As DtEspecial39DataTable
        Get
            Return Me.tableDtEspecial39
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial40() As DtEspecial40DataTable
        Get
            Return Me.tableDtEspecial40
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial41() As DtEspecial41DataTable
        Get
            Return Me.tableDtEspecial41
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial42() As DtEspecial42DataTable
        Get
            Return Me.tableDtEspecial42
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial44() As DtEspecial44DataTable
        Get
            Return Me.tableDtEspecial44
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial47() As DtEspecial47DataTable
        Get
            Return Me.tableDtEspecial47
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial48() As DtEspecial48DataTable
        Get
            Return Me.tableDtEspecial48
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial47Gestion() As DtEspecial47GestionDataTable
        Get
            Return Me.tableDtEspecial47Gestion
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial48Gestion() As DtEspecial48GestionDataTable
        Get
            Return Me.tableDtEspecial48Gestion
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial48Iva() As DtEspecial48IvaDataTable
        Get
            Return Me.tableDtEspecial48Iva
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial48IvaGes() As DtEspecial48IvaGesDataTable
        Get
            Return Me.tableDtEspecial48IvaGes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtHoras() As DtHorasDataTable
        Get
            Return Me.tableDtHoras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecil57() As DtEspecil57DataTable
        Get
            Return Me.tableDtEspecil57
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial62() As DtEspecial62DataTable
        Get
            Return Me.tableDtEspecial62
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial62His() As DtEspecial62HisDataTable
        Get
            Return Me.tableDtEspecial62His
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial76() As DtEspecial76DataTable
        Get
            Return Me.tableDtEspecial76
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial81() As DtEspecial81DataTable
        Get
            Return Me.tableDtEspecial81
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial82() As DtEspecial82DataTable
        Get
            Return Me.tableDtEspecial82
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial84() As DtEspecial84DataTable
        Get
            Return Me.tableDtEspecial84
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCaja() As DtCajaDataTable
        Get
            Return Me.tableDtCaja
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTInventario() As DTInventarioDataTable
        Get
            Return Me.tableDTInventario
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LineasGestion() As LineasGestionDataTable
        Get
            Return Me.tableLineasGestion
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial117() As DtEspecial117DataTable
        Get
            Return Me.tableDtEspecial117
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial125() As DtEspecial125DataTable
        Get
            Return Me.tableDtEspecial125
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial134() As DtEspecial134DataTable
        Get
            Return Me.tableDtEspecial134
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtComprasTyC() As DtComprasTyCDataTable
        Get
            Return Me.tableDtComprasTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtStock() As DtStockDataTable
        Get
            Return Me.tableDtStock
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDiasHoras() As DtDiasHorasDataTable
        Get
            Return Me.tableDtDiasHoras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtEspecial158() As DtEspecial158DataTable
        Get
            Return Me.tableDtEspecial158
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDetalleHoras() As DtDetalleHorasDataTable
        Get
            Return Me.tableDtDetalleHoras
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtVentaTyc() As DtVentaTycDataTable
        Get
            Return Me.tableDtVentaTyc
        End Get
    End Property

    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DsListadosEspeciales = CType(MyBase.Clone,DsListadosEspeciales)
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
        Me.InitializeTableFields(true)
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsListadosEspeciales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsListadosEspeciales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtEspecial = New DtEspecialDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial)
        Me.tableDtEspecialPuente = New DtEspecialPuenteDataTable()
        MyBase.Tables.Add(Me.tableDtEspecialPuente)
        Me.tableDtEspecialPuente1 = New DtEspecialPuente1DataTable()
        MyBase.Tables.Add(Me.tableDtEspecialPuente1)
        Me.tableDtVentas = New DtVentasDataTable()
        MyBase.Tables.Add(Me.tableDtVentas)
        Me.tableDtVentasTerminal = New DtVentasTerminalDataTable()
        MyBase.Tables.Add(Me.tableDtVentasTerminal)
        Me.tableDtVentas1 = New DtVentas1DataTable()
        MyBase.Tables.Add(Me.tableDtVentas1)
        Me.tableDtEspecial14Tpv = New DtEspecial14TpvDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial14Tpv)
        Me.tableDtEspecial14Gestion = New DtEspecial14GestionDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial14Gestion)
        Me.tableDtEspecial14Menus = New DtEspecial14MenusDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial14Menus)
        Me.tableDtEspecial15 = New DtEspecial15DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial15)
        Me.tableDtCombinadosPerfil = New DtCombinadosPerfilDataTable()
        MyBase.Tables.Add(Me.tableDtCombinadosPerfil)
        Me.tableDtEspecial17 = New DtEspecial17DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial17)
        Me.tableDtEspecial18 = New DtEspecial18DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial18)
        Me.tableDtEspecial21 = New DtEspecial21DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial21)
        Me.tableDtEspecial22 = New DtEspecial22DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial22)
        Me.tableDtEspecial23 = New DtEspecial23DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial23)
        Me.tableDtEspecial26 = New DtEspecial26DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial26)
        Me.tableDtEspecial261 = New DtEspecial261DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial261)
        Me.tableDtEspVentas = New DtEspVentasDataTable()
        MyBase.Tables.Add(Me.tableDtEspVentas)
        Me.tableDtEspDepar = New DtEspDeparDataTable()
        MyBase.Tables.Add(Me.tableDtEspDepar)
        Me.tableDtEspArt = New DtEspArtDataTable()
        MyBase.Tables.Add(Me.tableDtEspArt)
        Me.tableDtEspecial32 = New DtEspecial32DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial32)
        Me.tableDtDocCabe4 = New DtDocCabe4DataTable()
        MyBase.Tables.Add(Me.tableDtDocCabe4)
        Me.tableDtEspecial33 = New DtEspecial33DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial33)
        Me.tableGeneral = New GeneralDataTable()
        MyBase.Tables.Add(Me.tableGeneral)
        Me.tableDtEspecial34 = New DtEspecial34DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial34)
        Me.tableDtEspecial35 = New DtEspecial35DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial35)
        Me.tableDtComparativaPLUTic = New DtComparativaPLUTicDataTable()
        MyBase.Tables.Add(Me.tableDtComparativaPLUTic)
        Me.tableDtEspecial36 = New DtEspecial36DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial36)
        Me.tableDtEspecial39 = New DtEspecial39DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial39)
        Me.tableDtEspecial40 = New DtEspecial40DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial40)
        Me.tableDtEspecial41 = New DtEspecial41DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial41)
        Me.tableDtEspecial42 = New DtEspecial42DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial42)
        Me.tableDtEspecial44 = New DtEspecial44DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial44)
        Me.tableDtEspecial47 = New DtEspecial47DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial47)
        Me.tableDtEspecial48 = New DtEspecial48DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial48)
        Me.tableDtEspecial47Gestion = New DtEspecial47GestionDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial47Gestion)
        Me.tableDtEspecial48Gestion = New DtEspecial48GestionDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial48Gestion)
        Me.tableDtEspecial48Iva = New DtEspecial48IvaDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial48Iva)
        Me.tableDtEspecial48IvaGes = New DtEspecial48IvaGesDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial48IvaGes)
        Me.tableDtHoras = New DtHorasDataTable()
        MyBase.Tables.Add(Me.tableDtHoras)
        Me.tableDtEspecil57 = New DtEspecil57DataTable()
        MyBase.Tables.Add(Me.tableDtEspecil57)
        Me.tableDtEspecial62 = New DtEspecial62DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial62)
        Me.tableDtEspecial62His = New DtEspecial62HisDataTable()
        MyBase.Tables.Add(Me.tableDtEspecial62His)
        Me.tableDtEspecial76 = New DtEspecial76DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial76)
        Me.tableDtEspecial81 = New DtEspecial81DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial81)
        Me.tableDtEspecial82 = New DtEspecial82DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial82)
        Me.tableDtEspecial84 = New DtEspecial84DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial84)
        Me.tableDtCaja = New DtCajaDataTable()
        MyBase.Tables.Add(Me.tableDtCaja)
        Me.tableDTInventario = New DTInventarioDataTable()
        MyBase.Tables.Add(Me.tableDTInventario)
        Me.tableLineasGestion = New LineasGestionDataTable()
        MyBase.Tables.Add(Me.tableLineasGestion)
        Me.tableDtEspecial117 = New DtEspecial117DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial117)
        Me.tableDtEspecial125 = New DtEspecial125DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial125)
        Me.tableDtEspecial134 = New DtEspecial134DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial134)
        Me.tableDtComprasTyC = New DtComprasTyCDataTable()
        MyBase.Tables.Add(Me.tableDtComprasTyC)
        Me.tableDtStock = New DtStockDataTable()
        MyBase.Tables.Add(Me.tableDtStock)
        Me.tableDtDiasHoras = New DtDiasHorasDataTable()
        MyBase.Tables.Add(Me.tableDtDiasHoras)
        Me.tableDtEspecial158 = New DtEspecial158DataTable()
        MyBase.Tables.Add(Me.tableDtEspecial158)
        Me.tableDtDetalleHoras = New DtDetalleHorasDataTable()
        MyBase.Tables.Add(Me.tableDtDetalleHoras)
        Me.tableDtVentaTyc = New DtVentaTycDataTable()
        MyBase.Tables.Add(Me.tableDtVentaTyc)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Partial Public Class DtEspecialDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecialRow)

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnDescDepar As Global.System.Data.DataColumn

        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescDeparAux As Global.System.Data.DataColumn

        Private columnPersonal As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnInvitacion As Global.System.Data.DataColumn

        Private columnDescPLU As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnUPC As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnUPC_Base_Combinado As Global.System.Data.DataColumn

        Private columnPMC_Base_Combinado As Global.System.Data.DataColumn

        Private columnDescAux As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnUPC_Aux_Combinado As Global.System.Data.DataColumn

        Private columnPMC_Aux_Combinado As Global.System.Data.DataColumn

        Public Event DtEspecialRowChanging As SpecialRowChangeEventHandler

        Public Event DtEspecialRowChanged As SpecialRowChangeEventHandler

        Public Event DtEspecialRowDeleting As SpecialRowChangeEventHandler

        Public Event DtEspecialRowDeleted As SpecialRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial"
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

        Public ReadOnly Property DescDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescDepar
            End Get
        End Property

        Public ReadOnly Property Departamento_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property DescDeparAuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescDeparAux
            End Get
        End Property

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacion
            End Get
        End Property

        Public ReadOnly Property DescPLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescPLU
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property UPC_Base_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Base_Combinado
            End Get
        End Property

        Public ReadOnly Property PMC_Base_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Base_Combinado
            End Get
        End Property

        Public ReadOnly Property DescAuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescAux
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property UPC_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property PMC_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Aux_Combinado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecialRow
            Get
                Return CType(Me.Rows(index),DtEspecialRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecialRow(ByVal row As DtEspecialRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecialRow(ByVal Departamento As Decimal, ByVal DescDepar As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal DescDeparAux As String, ByVal Personal As Boolean, ByVal Unidades As Decimal, ByVal Invitacion As Boolean, ByVal DescPLU As String, ByVal PLU As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal UPC As Decimal, ByVal PMC As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal UPC_Base_Combinado As Decimal, ByVal PMC_Base_Combinado As Decimal, ByVal DescAux As String, ByVal PLU_Aux_Combinado As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal UPC_Aux_Combinado As Decimal, ByVal PMC_Aux_Combinado As Decimal) As DtEspecialRow
            Dim rowDtEspecialRow As DtEspecialRow = CType(Me.NewRow,DtEspecialRow)
            Dim columnValuesArray() As Object = New Object() {Departamento, DescDepar, Departamento_Aux_Combinado, DescDeparAux, Personal, Unidades, Invitacion, DescPLU, PLU, Total_Con_Rec_Dto, UPC, PMC, Total_Base_Comb_Con_Rec_Dto, UPC_Base_Combinado, PMC_Base_Combinado, DescAux, PLU_Aux_Combinado, Total_Aux_Comb_Con_Rec_Dto, UPC_Aux_Combinado, PMC_Aux_Combinado}
            rowDtEspecialRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecialRow)
            Return rowDtEspecialRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecialDataTable = CType(MyBase.Clone,DtEspecialDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecialDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDescDepar = MyBase.Columns("DescDepar")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnDescDeparAux = MyBase.Columns("DescDeparAux")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
            Me.columnDescPLU = MyBase.Columns("DescPLU")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnUPC = MyBase.Columns("UPC")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnUPC_Base_Combinado = MyBase.Columns("UPC_Base_Combinado")
            Me.columnPMC_Base_Combinado = MyBase.Columns("PMC_Base_Combinado")
            Me.columnDescAux = MyBase.Columns("DescAux")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnUPC_Aux_Combinado = MyBase.Columns("UPC_Aux_Combinado")
            Me.columnPMC_Aux_Combinado = MyBase.Columns("PMC_Aux_Combinado")
        End Sub

        Private Sub InitClass()
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDescDepar = New Global.System.Data.DataColumn("DescDepar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescDepar)
            Me.columnDepartamento_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Aux_Combinado)
            Me.columnDescDeparAux = New Global.System.Data.DataColumn("DescDeparAux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescDeparAux)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
            Me.columnDescPLU = New Global.System.Data.DataColumn("DescPLU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescPLU)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnUPC = New Global.System.Data.DataColumn("UPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnUPC_Base_Combinado = New Global.System.Data.DataColumn("UPC_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Base_Combinado)
            Me.columnPMC_Base_Combinado = New Global.System.Data.DataColumn("PMC_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Base_Combinado)
            Me.columnDescAux = New Global.System.Data.DataColumn("DescAux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescAux)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnUPC_Aux_Combinado = New Global.System.Data.DataColumn("UPC_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Aux_Combinado)
            Me.columnPMC_Aux_Combinado = New Global.System.Data.DataColumn("PMC_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Aux_Combinado)
        End Sub

        Public Function NewDtEspecialRow() As DtEspecialRow
            Return CType(Me.NewRow,DtEspecialRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecialRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecialRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecialRowChanged(Me, New SpecialRowChangeEvent(CType(e.Row,DtEspecialRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecialRowChanging(Me, New SpecialRowChangeEvent(CType(e.Row,DtEspecialRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecialRowDeleted(Me, New SpecialRowChangeEvent(CType(e.Row,DtEspecialRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecialRowDeleting(Me, New SpecialRowChangeEvent(CType(e.Row,DtEspecialRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecialRow(ByVal row As DtEspecialRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecialRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial As DtEspecialDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial = CType(Me.Table,DtEspecialDataTable)
        End Sub

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.DepartamentoColumn) = value
            End Set
        End Property

        Public Property DescDepar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.DescDeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescDepar' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.DescDeparColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property DescDeparAux() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.DescDeparAuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescDeparAux' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.DescDeparAuxColumn) = value
            End Set
        End Property

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.PersonalColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.UnidadesColumn) = value
            End Set
        End Property

        Public Property Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitacion' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.InvitacionColumn) = value
            End Set
        End Property

        Public Property DescPLU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.DescPLUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescPLU' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.DescPLUColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.PLUColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.UPCColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.PMCColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property UPC_Base_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.UPC_Base_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Base_Combinado' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.UPC_Base_CombinadoColumn) = value
            End Set
        End Property

        Public Property PMC_Base_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.PMC_Base_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Base_Combinado' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.PMC_Base_CombinadoColumn) = value
            End Set
        End Property

        Public Property DescAux() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.DescAuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescAux' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.DescAuxColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property UPC_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.UPC_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Aux_Combinado' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.UPC_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property PMC_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial.PMC_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Aux_Combinado' in table 'DtEspecial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial.PMC_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtEspecial.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescDeparNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.DescDeparColumn)
        End Function

        Public Sub SetDescDeparNull()
            Me(Me.tableDtEspecial.DescDeparColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamento_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.Departamento_Aux_CombinadoColumn)
        End Function

        Public Sub SetDepartamento_Aux_CombinadoNull()
            Me(Me.tableDtEspecial.Departamento_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescDeparAuxNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.DescDeparAuxColumn)
        End Function

        Public Sub SetDescDeparAuxNull()
            Me(Me.tableDtEspecial.DescDeparAuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPersonalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.PersonalColumn)
        End Function

        Public Sub SetPersonalNull()
            Me(Me.tableDtEspecial.PersonalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecial.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInvitacionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.InvitacionColumn)
        End Function

        Public Sub SetInvitacionNull()
            Me(Me.tableDtEspecial.InvitacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.DescPLUColumn)
        End Function

        Public Sub SetDescPLUNull()
            Me(Me.tableDtEspecial.DescPLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtEspecial.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtEspecial.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableDtEspecial.UPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableDtEspecial.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtEspecial.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_Base_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.UPC_Base_CombinadoColumn)
        End Function

        Public Sub SetUPC_Base_CombinadoNull()
            Me(Me.tableDtEspecial.UPC_Base_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_Base_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.PMC_Base_CombinadoColumn)
        End Function

        Public Sub SetPMC_Base_CombinadoNull()
            Me(Me.tableDtEspecial.PMC_Base_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescAuxNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.DescAuxColumn)
        End Function

        Public Sub SetDescAuxNull()
            Me(Me.tableDtEspecial.DescAuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtEspecial.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtEspecial.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.UPC_Aux_CombinadoColumn)
        End Function

        Public Sub SetUPC_Aux_CombinadoNull()
            Me(Me.tableDtEspecial.UPC_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial.PMC_Aux_CombinadoColumn)
        End Function

        Public Sub SetPMC_Aux_CombinadoNull()
            Me(Me.tableDtEspecial.PMC_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class SpecialRowChangeEvent

        Private eventRow As DtEspecialRow

        Public Sub New(ByVal row As DtEspecialRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecialRow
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

    Partial Public Class DtEspecialPuenteDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecialPuenteRow)

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnUPC_Regul As Global.System.Data.DataColumn

        Public Event DtEspecialPuenteRowChanging As SpecialBridgeRowChangeEventHandler

        Public Event DtEspecialPuenteRowChanged As SpecialBridgeRowChangeEventHandler

        Public Event DtEspecialPuenteRowDeleting As SpecialBridgeRowChangeEventHandler

        Public Event DtEspecialPuenteRowDeleted As SpecialBridgeRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecialPuente"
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

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property UPC_RegulColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC_Regul
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecialPuenteRow
            Get
                Return CType(Me.Rows(index),DtEspecialPuenteRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecialPuenteRow(ByVal row As DtEspecialPuenteRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecialPuenteRow(ByVal Unidades As Decimal, ByVal UPC_Regul As Decimal) As DtEspecialPuenteRow
            Dim rowDtEspecialPuenteRow As DtEspecialPuenteRow = CType(Me.NewRow,DtEspecialPuenteRow)
            Dim columnValuesArray() As Object = New Object() {Unidades, UPC_Regul}
            rowDtEspecialPuenteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecialPuenteRow)
            Return rowDtEspecialPuenteRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecialPuenteDataTable = CType(MyBase.Clone,DtEspecialPuenteDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecialPuenteDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnUPC_Regul = MyBase.Columns("UPC_Regul")
        End Sub

        Private Sub InitClass()
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnUPC_Regul = New Global.System.Data.DataColumn("UPC_Regul", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPC_Regul)
        End Sub

        Public Function NewDtEspecialPuenteRow() As DtEspecialPuenteRow
            Return CType(Me.NewRow,DtEspecialPuenteRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecialPuenteRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecialPuenteRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecialPuenteRowChanged(Me, New SpecialBridgeRowChangeEvent(CType(e.Row,DtEspecialPuenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecialPuenteRowChanging(Me, New SpecialBridgeRowChangeEvent(CType(e.Row,DtEspecialPuenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecialPuenteRowDeleted(Me, New SpecialBridgeRowChangeEvent(CType(e.Row,DtEspecialPuenteRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecialPuenteRowDeleting(Me, New SpecialBridgeRowChangeEvent(CType(e.Row,DtEspecialPuenteRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecialPuenteRow(ByVal row As DtEspecialPuenteRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecialPuenteRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecialPuente As DtEspecialPuenteDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecialPuente = CType(Me.Table,DtEspecialPuenteDataTable)
        End Sub

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecialPuente.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecialPuente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecialPuente.UnidadesColumn) = value
            End Set
        End Property

        Public Property UPC_Regul() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecialPuente.UPC_RegulColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC_Regul' in table 'DtEspecialPuente' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecialPuente.UPC_RegulColumn) = value
            End Set
        End Property

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecialPuente.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecialPuente.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPC_RegulNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecialPuente.UPC_RegulColumn)
        End Function

        Public Sub SetUPC_RegulNull()
            Me(Me.tableDtEspecialPuente.UPC_RegulColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class SpecialBridgeRowChangeEvent

        Private eventRow As DtEspecialPuenteRow

        Public Sub New(ByVal row As DtEspecialPuenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecialPuenteRow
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

    Partial Public Class DtEspecialPuente1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecialPuente1Row)

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnCoeficiente As Global.System.Data.DataColumn

        Public Event DtEspecialPuente1RowChanging As SpecialBridgeOneRowChangeEventHandler

        Public Event DtEspecialPuente1RowChanged As SpecialBridgeOneRowChangeEventHandler

        Public Event DtEspecialPuente1RowDeleting As SpecialBridgeOneRowChangeEventHandler

        Public Event DtEspecialPuente1RowDeleted As SpecialBridgeOneRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecialPuente1"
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

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property CoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoeficiente
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecialPuente1Row
            Get
                Return CType(Me.Rows(index),DtEspecialPuente1Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecialPuente1Row(ByVal row As DtEspecialPuente1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecialPuente1Row(ByVal Precio As Decimal, ByVal Coeficiente As Decimal) As DtEspecialPuente1Row
            Dim rowDtEspecialPuente1Row As DtEspecialPuente1Row = CType(Me.NewRow,DtEspecialPuente1Row)
            Dim columnValuesArray() As Object = New Object() {Precio, Coeficiente}
            rowDtEspecialPuente1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecialPuente1Row)
            Return rowDtEspecialPuente1Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecialPuente1DataTable = CType(MyBase.Clone,DtEspecialPuente1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecialPuente1DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnCoeficiente = MyBase.Columns("Coeficiente")
        End Sub

        Private Sub InitClass()
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnCoeficiente = New Global.System.Data.DataColumn("Coeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoeficiente)
        End Sub

        Public Function NewDtEspecialPuente1Row() As DtEspecialPuente1Row
            Return CType(Me.NewRow,DtEspecialPuente1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecialPuente1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecialPuente1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecialPuente1RowChanged(Me, New SpecialBridgeOneRowChangeEvent(CType(e.Row,DtEspecialPuente1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecialPuente1RowChanging(Me, New SpecialBridgeOneRowChangeEvent(CType(e.Row,DtEspecialPuente1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecialPuente1RowDeleted(Me, New SpecialBridgeOneRowChangeEvent(CType(e.Row,DtEspecialPuente1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecialPuente1RowDeleting(Me, New SpecialBridgeOneRowChangeEvent(CType(e.Row,DtEspecialPuente1Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecialPuente1Row(ByVal row As DtEspecialPuente1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecialPuente1Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecialPuente1 As DtEspecialPuente1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecialPuente1 = CType(Me.Table,DtEspecialPuente1DataTable)
        End Sub

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecialPuente1.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'DtEspecialPuente1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecialPuente1.PrecioColumn) = value
            End Set
        End Property

        Public Property Coeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecialPuente1.CoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coeficiente' in table 'DtEspecialPuente1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecialPuente1.CoeficienteColumn) = value
            End Set
        End Property

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecialPuente1.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableDtEspecialPuente1.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecialPuente1.CoeficienteColumn)
        End Function

        Public Sub SetCoeficienteNull()
            Me(Me.tableDtEspecialPuente1.CoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class SpecialBridgeOneRowChangeEvent

        Private eventRow As DtEspecialPuente1Row

        Public Sub New(ByVal row As DtEspecialPuente1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecialPuente1Row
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

    Partial Public Class DtVentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtVentasRow)

        Public Event DtVentasRowChanging As SalesRowChangeEventHandler

        Public Event DtVentasRowChanged As SalesRowChangeEventHandler

        Public Event DtVentasRowDeleting As SalesRowChangeEventHandler

        Public Event DtVentasRowDeleted As SalesRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtVentas"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtVentasRow
            Get
                Return CType(Me.Rows(index),DtVentasRow)
            End Get
        End Property

        Public Overloads Sub AddDtVentasRow(ByVal row As DtVentasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtVentasDataTable = CType(MyBase.Clone,DtVentasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtVentasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtVentasRow() As DtVentasRow
            Return CType(Me.NewRow,DtVentasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtVentasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtVentasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtVentasRowChanged(Me, New SalesRowChangeEvent(CType(e.Row,DtVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtVentasRowChanging(Me, New SalesRowChangeEvent(CType(e.Row,DtVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtVentasRowDeleted(Me, New SalesRowChangeEvent(CType(e.Row,DtVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtVentasRowDeleting(Me, New SalesRowChangeEvent(CType(e.Row,DtVentasRow), e.Action))
        End Sub

        Public Sub RemoveDtVentasRow(ByVal row As DtVentasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtVentasRow
        Inherits Global.System.Data.DataRow

        Private tableDtVentas As DtVentasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtVentas = CType(Me.Table,DtVentasDataTable)
        End Sub

    End Class

    Partial Public Class SalesRowChangeEvent

        Private eventRow As DtVentasRow

        Public Sub New(ByVal row As DtVentasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtVentasRow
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

    Partial Public Class DtVentasTerminalDataTable

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnImporte1 As Global.System.Data.DataColumn

        Private columnImporte2 As Global.System.Data.DataColumn

        Private columnImporte3 As Global.System.Data.DataColumn

        Private columnImporte4 As Global.System.Data.DataColumn

        Private columnImporte5 As Global.System.Data.DataColumn

        Private columnImporte6 As Global.System.Data.DataColumn

        Private columnImporte7 As Global.System.Data.DataColumn

        Private columnImporte8 As Global.System.Data.DataColumn

        Private columnImporte9 As Global.System.Data.DataColumn

        Private columnImporte10 As Global.System.Data.DataColumn

        Private columnImporte11 As Global.System.Data.DataColumn

        Private columnImporte12 As Global.System.Data.DataColumn

        Private columnImporte13 As Global.System.Data.DataColumn

        Private columnImporte14 As Global.System.Data.DataColumn

        Private columnImporte15 As Global.System.Data.DataColumn

        Private columnImporte16 As Global.System.Data.DataColumn

        Private columnDesc1 As Global.System.Data.DataColumn

        Private columnDesc2 As Global.System.Data.DataColumn

        Private columnDesc3 As Global.System.Data.DataColumn

        Private columnDesc4 As Global.System.Data.DataColumn

        Private columnDesc5 As Global.System.Data.DataColumn

        Private columnDesc6 As Global.System.Data.DataColumn

        Private columnDesc7 As Global.System.Data.DataColumn

        Private columnDesc8 As Global.System.Data.DataColumn

        Private columnDesc9 As Global.System.Data.DataColumn

        Private columnDesc10 As Global.System.Data.DataColumn

        Private columnDesc11 As Global.System.Data.DataColumn

        Private columnDesc12 As Global.System.Data.DataColumn

        Private columnDesc13 As Global.System.Data.DataColumn

        Private columnDesc14 As Global.System.Data.DataColumn

        Private columnDesc15 As Global.System.Data.DataColumn

        Private columnDesc16 As Global.System.Data.DataColumn

        Private columnImporAnt1 As Global.System.Data.DataColumn

        Private columnImporAnt2 As Global.System.Data.DataColumn

        Private columnImporAnt3 As Global.System.Data.DataColumn

        Private columnImporAnt4 As Global.System.Data.DataColumn

        Private columnImporAnt5 As Global.System.Data.DataColumn

        Private columnImporAnt6 As Global.System.Data.DataColumn

        Private columnImporAnt7 As Global.System.Data.DataColumn

        Private columnImporAnt8 As Global.System.Data.DataColumn

        Private columnImporAnt9 As Global.System.Data.DataColumn

        Private columnImporAnt10 As Global.System.Data.DataColumn

        Private columnImporAnt11 As Global.System.Data.DataColumn

        Private columnImporAnt12 As Global.System.Data.DataColumn

        Private columnImporAnt13 As Global.System.Data.DataColumn

        Private columnImporAnt14 As Global.System.Data.DataColumn

        Private columnImporAnt15 As Global.System.Data.DataColumn

        Private columnImporAnt16 As Global.System.Data.DataColumn

        Private columnFechaStr As Global.System.Data.DataColumn

        Private columnAnyo1 As Global.System.Data.DataColumn

        Private columnAnyo2 As Global.System.Data.DataColumn

        Private columnDiasAnt1 As Global.System.Data.DataColumn

        Private columnDiasAnt2 As Global.System.Data.DataColumn

        Private columnDiasAnt3 As Global.System.Data.DataColumn

        Private columnDiasAnt4 As Global.System.Data.DataColumn

        Private columnDiasAnt5 As Global.System.Data.DataColumn

        Private columnDiasAnt6 As Global.System.Data.DataColumn

        Private columnDiasAnt7 As Global.System.Data.DataColumn

        Private columnDiasAnt8 As Global.System.Data.DataColumn

        Private columnDiasAnt9 As Global.System.Data.DataColumn

        Private columnDiasAnt10 As Global.System.Data.DataColumn

        Private columnDiasAnt11 As Global.System.Data.DataColumn

        Private columnDiasAnt12 As Global.System.Data.DataColumn

        Private columnDiasAnt13 As Global.System.Data.DataColumn

        Private columnDiasAnt14 As Global.System.Data.DataColumn

        Private columnDiasAnt15 As Global.System.Data.DataColumn

        Private columnDiasAnt16 As Global.System.Data.DataColumn

        Public Event DtVentasTerminalRowChanging As SalesTerminalRowChangeEventHandler

        Public Event DtVentasTerminalRowChanged As SalesTerminalRowChangeEventHandler

        Public Event DtVentasTerminalRowDeleting As SalesTerminalRowChangeEventHandler

        Public Event DtVentasTerminalRowDeleted As SalesTerminalRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtVentasTerminal"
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

        Public ReadOnly Property Importe1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte1
            End Get
        End Property

        Public ReadOnly Property Importe2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte2
            End Get
        End Property

        Public ReadOnly Property Importe3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte3
            End Get
        End Property

        Public ReadOnly Property Importe4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte4
            End Get
        End Property

        Public ReadOnly Property Importe5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte5
            End Get
        End Property

        Public ReadOnly Property Importe6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte6
            End Get
        End Property

        Public ReadOnly Property Importe7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte7
            End Get
        End Property

        Public ReadOnly Property Importe8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte8
            End Get
        End Property

        Public ReadOnly Property Importe9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte9
            End Get
        End Property

        Public ReadOnly Property Importe10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte10
            End Get
        End Property

        Public ReadOnly Property Importe11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte11
            End Get
        End Property

        Public ReadOnly Property Importe12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte12
            End Get
        End Property

        Public ReadOnly Property Importe13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte13
            End Get
        End Property

        Public ReadOnly Property Importe14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte14
            End Get
        End Property

        Public ReadOnly Property Importe15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte15
            End Get
        End Property

        Public ReadOnly Property Importe16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte16
            End Get
        End Property

        Public ReadOnly Property Desc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc1
            End Get
        End Property

        Public ReadOnly Property Desc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc2
            End Get
        End Property

        Public ReadOnly Property Desc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc3
            End Get
        End Property

        Public ReadOnly Property Desc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc4
            End Get
        End Property

        Public ReadOnly Property Desc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc5
            End Get
        End Property

        Public ReadOnly Property Desc6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc6
            End Get
        End Property

        Public ReadOnly Property Desc7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc7
            End Get
        End Property

        Public ReadOnly Property Desc8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc8
            End Get
        End Property

        Public ReadOnly Property Desc9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc9
            End Get
        End Property

        Public ReadOnly Property Desc10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc10
            End Get
        End Property

        Public ReadOnly Property Desc11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc11
            End Get
        End Property

        Public ReadOnly Property Desc12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc12
            End Get
        End Property

        Public ReadOnly Property Desc13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc13
            End Get
        End Property

        Public ReadOnly Property Desc14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc14
            End Get
        End Property

        Public ReadOnly Property Desc15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc15
            End Get
        End Property

        Public ReadOnly Property Desc16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesc16
            End Get
        End Property

        Public ReadOnly Property ImporAnt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt1
            End Get
        End Property

        Public ReadOnly Property ImporAnt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt2
            End Get
        End Property

        Public ReadOnly Property ImporAnt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt3
            End Get
        End Property

        Public ReadOnly Property ImporAnt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt4
            End Get
        End Property

        Public ReadOnly Property ImporAnt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt5
            End Get
        End Property

        Public ReadOnly Property ImporAnt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt6
            End Get
        End Property

        Public ReadOnly Property ImporAnt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt7
            End Get
        End Property

        Public ReadOnly Property ImporAnt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt8
            End Get
        End Property

        Public ReadOnly Property ImporAnt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt9
            End Get
        End Property

        Public ReadOnly Property ImporAnt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt10
            End Get
        End Property

        Public ReadOnly Property ImporAnt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt11
            End Get
        End Property

        Public ReadOnly Property ImporAnt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt12
            End Get
        End Property

        Public ReadOnly Property ImporAnt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt13
            End Get
        End Property

        Public ReadOnly Property ImporAnt14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt14
            End Get
        End Property

        Public ReadOnly Property ImporAnt15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt15
            End Get
        End Property

        Public ReadOnly Property ImporAnt16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporAnt16
            End Get
        End Property

        Public ReadOnly Property FechaStrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaStr
            End Get
        End Property

        Public ReadOnly Property Anyo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnyo1
            End Get
        End Property

        Public ReadOnly Property Anyo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnyo2
            End Get
        End Property

        Public ReadOnly Property DiasAnt1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt1
            End Get
        End Property

        Public ReadOnly Property DiasAnt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt2
            End Get
        End Property

        Public ReadOnly Property DiasAnt3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt3
            End Get
        End Property

        Public ReadOnly Property DiasAnt4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt4
            End Get
        End Property

        Public ReadOnly Property DiasAnt5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt5
            End Get
        End Property

        Public ReadOnly Property DiasAnt6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt6
            End Get
        End Property

        Public ReadOnly Property DiasAnt7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt7
            End Get
        End Property

        Public ReadOnly Property DiasAnt8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt8
            End Get
        End Property

        Public ReadOnly Property DiasAnt9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt9
            End Get
        End Property

        Public ReadOnly Property DiasAnt10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt10
            End Get
        End Property

        Public ReadOnly Property DiasAnt11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt11
            End Get
        End Property

        Public ReadOnly Property DiasAnt12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt12
            End Get
        End Property

        Public ReadOnly Property DiasAnt13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt13
            End Get
        End Property

        Public ReadOnly Property DiasAnt14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt14
            End Get
        End Property

        Public ReadOnly Property DiasAnt15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt15
            End Get
        End Property

        Public ReadOnly Property DiasAnt16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiasAnt16
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtVentasTerminalRow
            Get
                Return CType(Me.Rows(index),DtVentasTerminalRow)
            End Get
        End Property

        Public Overloads Sub AddDtVentasTerminalRow(ByVal row As DtVentasTerminalRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtVentasTerminalRow(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Importe1 As Decimal, ByVal Importe2 As Decimal, ByVal Importe3 As Decimal, ByVal Importe4 As Decimal, ByVal Importe5 As Decimal, ByVal Importe6 As Decimal, ByVal Importe7 As Decimal, ByVal Importe8 As Decimal, ByVal Importe9 As Decimal, ByVal Importe10 As Decimal, ByVal Importe11 As Decimal, ByVal Importe12 As Decimal, ByVal Importe13 As Decimal, ByVal Importe14 As Decimal, ByVal Importe15 As Decimal, ByVal Importe16 As Decimal, ByVal Desc1 As String, ByVal Desc2 As String, ByVal Desc3 As String, ByVal Desc4 As String, ByVal Desc5 As String, ByVal Desc6 As String, ByVal Desc7 As String, ByVal Desc8 As String, ByVal Desc9 As String, ByVal Desc10 As String, ByVal Desc11 As String, ByVal Desc12 As String, ByVal Desc13 As String, ByVal Desc14 As String, ByVal Desc15 As String, ByVal Desc16 As String, ByVal ImporAnt1 As Decimal, ByVal ImporAnt2 As Decimal, ByVal ImporAnt3 As Decimal, ByVal ImporAnt4 As Decimal, ByVal ImporAnt5 As Decimal, ByVal ImporAnt6 As Decimal, ByVal ImporAnt7 As Decimal, ByVal ImporAnt8 As Decimal, ByVal ImporAnt9 As Decimal, ByVal ImporAnt10 As Decimal, ByVal ImporAnt11 As Decimal, ByVal ImporAnt12 As Decimal, ByVal ImporAnt13 As Decimal, ByVal ImporAnt14 As Decimal, ByVal ImporAnt15 As Decimal, ByVal ImporAnt16 As Decimal, ByVal FechaStr As String, ByVal Anyo1 As String, ByVal Anyo2 As String, ByVal DiasAnt1 As Decimal, ByVal DiasAnt2 As Decimal, ByVal DiasAnt3 As Decimal, ByVal DiasAnt4 As Decimal, ByVal DiasAnt5 As Decimal, ByVal DiasAnt6 As Decimal, ByVal DiasAnt7 As Decimal, ByVal DiasAnt8 As Decimal, ByVal DiasAnt9 As Decimal, ByVal DiasAnt10 As Decimal, ByVal DiasAnt11 As Decimal, ByVal DiasAnt12 As Decimal, ByVal DiasAnt13 As Decimal, ByVal DiasAnt14 As Decimal, ByVal DiasAnt15 As Decimal, ByVal DiasAnt16 As Decimal) As DtVentasTerminalRow
            Dim rowDtVentasTerminalRow As DtVentasTerminalRow = CType(Me.NewRow,DtVentasTerminalRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Importe1, Importe2, Importe3, Importe4, Importe5, Importe6, Importe7, Importe8, Importe9, Importe10, Importe11, Importe12, Importe13, Importe14, Importe15, Importe16, Desc1, Desc2, Desc3, Desc4, Desc5, Desc6, Desc7, Desc8, Desc9, Desc10, Desc11, Desc12, Desc13, Desc14, Desc15, Desc16, ImporAnt1, ImporAnt2, ImporAnt3, ImporAnt4, ImporAnt5, ImporAnt6, ImporAnt7, ImporAnt8, ImporAnt9, ImporAnt10, ImporAnt11, ImporAnt12, ImporAnt13, ImporAnt14, ImporAnt15, ImporAnt16, FechaStr, Anyo1, Anyo2, DiasAnt1, DiasAnt2, DiasAnt3, DiasAnt4, DiasAnt5, DiasAnt6, DiasAnt7, DiasAnt8, DiasAnt9, DiasAnt10, DiasAnt11, DiasAnt12, DiasAnt13, DiasAnt14, DiasAnt15, DiasAnt16}
            rowDtVentasTerminalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtVentasTerminalRow)
            Return rowDtVentasTerminalRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtVentasTerminalDataTable = CType(MyBase.Clone,DtVentasTerminalDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtVentasTerminalDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte1 = MyBase.Columns("Importe1")
            Me.columnImporte2 = MyBase.Columns("Importe2")
            Me.columnImporte3 = MyBase.Columns("Importe3")
            Me.columnImporte4 = MyBase.Columns("Importe4")
            Me.columnImporte5 = MyBase.Columns("Importe5")
            Me.columnImporte6 = MyBase.Columns("Importe6")
            Me.columnImporte7 = MyBase.Columns("Importe7")
            Me.columnImporte8 = MyBase.Columns("Importe8")
            Me.columnImporte9 = MyBase.Columns("Importe9")
            Me.columnImporte10 = MyBase.Columns("Importe10")
            Me.columnImporte11 = MyBase.Columns("Importe11")
            Me.columnImporte12 = MyBase.Columns("Importe12")
            Me.columnImporte13 = MyBase.Columns("Importe13")
            Me.columnImporte14 = MyBase.Columns("Importe14")
            Me.columnImporte15 = MyBase.Columns("Importe15")
            Me.columnImporte16 = MyBase.Columns("Importe16")
            Me.columnDesc1 = MyBase.Columns("Desc1")
            Me.columnDesc2 = MyBase.Columns("Desc2")
            Me.columnDesc3 = MyBase.Columns("Desc3")
            Me.columnDesc4 = MyBase.Columns("Desc4")
            Me.columnDesc5 = MyBase.Columns("Desc5")
            Me.columnDesc6 = MyBase.Columns("Desc6")
            Me.columnDesc7 = MyBase.Columns("Desc7")
            Me.columnDesc8 = MyBase.Columns("Desc8")
            Me.columnDesc9 = MyBase.Columns("Desc9")
            Me.columnDesc10 = MyBase.Columns("Desc10")
            Me.columnDesc11 = MyBase.Columns("Desc11")
            Me.columnDesc12 = MyBase.Columns("Desc12")
            Me.columnDesc13 = MyBase.Columns("Desc13")
            Me.columnDesc14 = MyBase.Columns("Desc14")
            Me.columnDesc15 = MyBase.Columns("Desc15")
            Me.columnDesc16 = MyBase.Columns("Desc16")
            Me.columnImporAnt1 = MyBase.Columns("ImporAnt1")
            Me.columnImporAnt2 = MyBase.Columns("ImporAnt2")
            Me.columnImporAnt3 = MyBase.Columns("ImporAnt3")
            Me.columnImporAnt4 = MyBase.Columns("ImporAnt4")
            Me.columnImporAnt5 = MyBase.Columns("ImporAnt5")
            Me.columnImporAnt6 = MyBase.Columns("ImporAnt6")
            Me.columnImporAnt7 = MyBase.Columns("ImporAnt7")
            Me.columnImporAnt8 = MyBase.Columns("ImporAnt8")
            Me.columnImporAnt9 = MyBase.Columns("ImporAnt9")
            Me.columnImporAnt10 = MyBase.Columns("ImporAnt10")
            Me.columnImporAnt11 = MyBase.Columns("ImporAnt11")
            Me.columnImporAnt12 = MyBase.Columns("ImporAnt12")
            Me.columnImporAnt13 = MyBase.Columns("ImporAnt13")
            Me.columnImporAnt14 = MyBase.Columns("ImporAnt14")
            Me.columnImporAnt15 = MyBase.Columns("ImporAnt15")
            Me.columnImporAnt16 = MyBase.Columns("ImporAnt16")
            Me.columnFechaStr = MyBase.Columns("FechaStr")
            Me.columnAnyo1 = MyBase.Columns("Anyo1")
            Me.columnAnyo2 = MyBase.Columns("Anyo2")
            Me.columnDiasAnt1 = MyBase.Columns("DiasAnt1")
            Me.columnDiasAnt2 = MyBase.Columns("DiasAnt2")
            Me.columnDiasAnt3 = MyBase.Columns("DiasAnt3")
            Me.columnDiasAnt4 = MyBase.Columns("DiasAnt4")
            Me.columnDiasAnt5 = MyBase.Columns("DiasAnt5")
            Me.columnDiasAnt6 = MyBase.Columns("DiasAnt6")
            Me.columnDiasAnt7 = MyBase.Columns("DiasAnt7")
            Me.columnDiasAnt8 = MyBase.Columns("DiasAnt8")
            Me.columnDiasAnt9 = MyBase.Columns("DiasAnt9")
            Me.columnDiasAnt10 = MyBase.Columns("DiasAnt10")
            Me.columnDiasAnt11 = MyBase.Columns("DiasAnt11")
            Me.columnDiasAnt12 = MyBase.Columns("DiasAnt12")
            Me.columnDiasAnt13 = MyBase.Columns("DiasAnt13")
            Me.columnDiasAnt14 = MyBase.Columns("DiasAnt14")
            Me.columnDiasAnt15 = MyBase.Columns("DiasAnt15")
            Me.columnDiasAnt16 = MyBase.Columns("DiasAnt16")
        End Sub

        Public Function NewDtVentasTerminalRow() As DtVentasTerminalRow
            Return CType(Me.NewRow,DtVentasTerminalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtVentasTerminalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtVentasTerminalRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtVentasTerminalRowChanged(Me, New SalesTerminalRowChangeEvent(CType(e.Row,DtVentasTerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtVentasTerminalRowChanging(Me, New SalesTerminalRowChangeEvent(CType(e.Row,DtVentasTerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtVentasTerminalRowDeleted(Me, New SalesTerminalRowChangeEvent(CType(e.Row,DtVentasTerminalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtVentasTerminalRowDeleting(Me, New SalesTerminalRowChangeEvent(CType(e.Row,DtVentasTerminalRow), e.Action))
        End Sub

        Public Sub RemoveDtVentasTerminalRow(ByVal row As DtVentasTerminalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtVentasTerminalRow
        Inherits Global.System.Data.DataRow

        Private tableDtVentasTerminal As DtVentasTerminalDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtVentasTerminal = CType(Me.Table,DtVentasTerminalDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.FechaColumn) = value
            End Set
        End Property

        Public Property Importe1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe1' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe1Column) = value
            End Set
        End Property

        Public Property Importe2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe2' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe2Column) = value
            End Set
        End Property

        Public Property Importe3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe3' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe3Column) = value
            End Set
        End Property

        Public Property Importe4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe4' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe4Column) = value
            End Set
        End Property

        Public Property Importe5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe5' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe5Column) = value
            End Set
        End Property

        Public Property Importe6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe6' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe6Column) = value
            End Set
        End Property

        Public Property Importe7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe7' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe7Column) = value
            End Set
        End Property

        Public Property Importe8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe8' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe8Column) = value
            End Set
        End Property

        Public Property Importe9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe9' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe9Column) = value
            End Set
        End Property

        Public Property Importe10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe10' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe10Column) = value
            End Set
        End Property

        Public Property Importe11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe11' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe11Column) = value
            End Set
        End Property

        Public Property Importe12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe12' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe12Column) = value
            End Set
        End Property

        Public Property Importe13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe13' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe13Column) = value
            End Set
        End Property

        Public Property Importe14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe14' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe14Column) = value
            End Set
        End Property

        Public Property Importe15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe15' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe15Column) = value
            End Set
        End Property

        Public Property Importe16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Importe16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe16' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Importe16Column) = value
            End Set
        End Property

        Public Property Desc1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc1' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc1Column) = value
            End Set
        End Property

        Public Property Desc2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc2' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc2Column) = value
            End Set
        End Property

        Public Property Desc3() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc3' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc3Column) = value
            End Set
        End Property

        Public Property Desc4() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc4' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc4Column) = value
            End Set
        End Property

        Public Property Desc5() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc5' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc5Column) = value
            End Set
        End Property

        Public Property Desc6() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc6' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc6Column) = value
            End Set
        End Property

        Public Property Desc7() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc7' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc7Column) = value
            End Set
        End Property

        Public Property Desc8() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc8' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc8Column) = value
            End Set
        End Property

        Public Property Desc9() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc9' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc9Column) = value
            End Set
        End Property

        Public Property Desc10() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc10' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc10Column) = value
            End Set
        End Property

        Public Property Desc11() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc11' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc11Column) = value
            End Set
        End Property

        Public Property Desc12() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc12' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc12Column) = value
            End Set
        End Property

        Public Property Desc13() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc13' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc13Column) = value
            End Set
        End Property

        Public Property Desc14() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc14' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc14Column) = value
            End Set
        End Property

        Public Property Desc15() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc15' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc15Column) = value
            End Set
        End Property

        Public Property Desc16() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Desc16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc16' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Desc16Column) = value
            End Set
        End Property

        Public Property ImporAnt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt1' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt1Column) = value
            End Set
        End Property

        Public Property ImporAnt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt2' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt2Column) = value
            End Set
        End Property

        Public Property ImporAnt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt3' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt3Column) = value
            End Set
        End Property

        Public Property ImporAnt4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt4' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt4Column) = value
            End Set
        End Property

        Public Property ImporAnt5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt5' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt5Column) = value
            End Set
        End Property

        Public Property ImporAnt6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt6' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt6Column) = value
            End Set
        End Property

        Public Property ImporAnt7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt7' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt7Column) = value
            End Set
        End Property

        Public Property ImporAnt8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt8' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt8Column) = value
            End Set
        End Property

        Public Property ImporAnt9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt9' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt9Column) = value
            End Set
        End Property

        Public Property ImporAnt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt10' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt10Column) = value
            End Set
        End Property

        Public Property ImporAnt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt11' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt11Column) = value
            End Set
        End Property

        Public Property ImporAnt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt12' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt12Column) = value
            End Set
        End Property

        Public Property ImporAnt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt13' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt13Column) = value
            End Set
        End Property

        Public Property ImporAnt14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt14' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt14Column) = value
            End Set
        End Property

        Public Property ImporAnt15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt15' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt15Column) = value
            End Set
        End Property

        Public Property ImporAnt16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.ImporAnt16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporAnt16' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.ImporAnt16Column) = value
            End Set
        End Property

        Public Property FechaStr() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.FechaStrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FechaStr' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.FechaStrColumn) = value
            End Set
        End Property

        Public Property Anyo1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Anyo1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anyo1' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Anyo1Column) = value
            End Set
        End Property

        Public Property Anyo2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.Anyo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anyo2' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.Anyo2Column) = value
            End Set
        End Property

        Public Property DiasAnt1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt1' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt1Column) = value
            End Set
        End Property

        Public Property DiasAnt2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt2' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt2Column) = value
            End Set
        End Property

        Public Property DiasAnt3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt3' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt3Column) = value
            End Set
        End Property

        Public Property DiasAnt4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt4' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt4Column) = value
            End Set
        End Property

        Public Property DiasAnt5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt5' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt5Column) = value
            End Set
        End Property

        Public Property DiasAnt6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt6' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt6Column) = value
            End Set
        End Property

        Public Property DiasAnt7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt7' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt7Column) = value
            End Set
        End Property

        Public Property DiasAnt8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt8' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt8Column) = value
            End Set
        End Property

        Public Property DiasAnt9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt9' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt9Column) = value
            End Set
        End Property

        Public Property DiasAnt10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt10' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt10Column) = value
            End Set
        End Property

        Public Property DiasAnt11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt11' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt11Column) = value
            End Set
        End Property

        Public Property DiasAnt12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt12' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt12Column) = value
            End Set
        End Property

        Public Property DiasAnt13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt13' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt13Column) = value
            End Set
        End Property

        Public Property DiasAnt14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt14' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt14Column) = value
            End Set
        End Property

        Public Property DiasAnt15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt15' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt15Column) = value
            End Set
        End Property

        Public Property DiasAnt16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtVentasTerminal.DiasAnt16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiasAnt16' in table 'DtVentasTerminal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtVentasTerminal.DiasAnt16Column) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtVentasTerminal.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtVentasTerminal.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte1Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe1Column)
        End Function

        Public Sub SetImporte1Null()
            Me(Me.tableDtVentasTerminal.Importe1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte2Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe2Column)
        End Function

        Public Sub SetImporte2Null()
            Me(Me.tableDtVentasTerminal.Importe2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte3Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe3Column)
        End Function

        Public Sub SetImporte3Null()
            Me(Me.tableDtVentasTerminal.Importe3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte4Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe4Column)
        End Function

        Public Sub SetImporte4Null()
            Me(Me.tableDtVentasTerminal.Importe4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte5Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe5Column)
        End Function

        Public Sub SetImporte5Null()
            Me(Me.tableDtVentasTerminal.Importe5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte6Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe6Column)
        End Function

        Public Sub SetImporte6Null()
            Me(Me.tableDtVentasTerminal.Importe6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte7Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe7Column)
        End Function

        Public Sub SetImporte7Null()
            Me(Me.tableDtVentasTerminal.Importe7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte8Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe8Column)
        End Function

        Public Sub SetImporte8Null()
            Me(Me.tableDtVentasTerminal.Importe8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte9Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe9Column)
        End Function

        Public Sub SetImporte9Null()
            Me(Me.tableDtVentasTerminal.Importe9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte10Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe10Column)
        End Function

        Public Sub SetImporte10Null()
            Me(Me.tableDtVentasTerminal.Importe10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte11Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe11Column)
        End Function

        Public Sub SetImporte11Null()
            Me(Me.tableDtVentasTerminal.Importe11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte12Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe12Column)
        End Function

        Public Sub SetImporte12Null()
            Me(Me.tableDtVentasTerminal.Importe12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte13Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe13Column)
        End Function

        Public Sub SetImporte13Null()
            Me(Me.tableDtVentasTerminal.Importe13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte14Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe14Column)
        End Function

        Public Sub SetImporte14Null()
            Me(Me.tableDtVentasTerminal.Importe14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte15Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe15Column)
        End Function

        Public Sub SetImporte15Null()
            Me(Me.tableDtVentasTerminal.Importe15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte16Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Importe16Column)
        End Function

        Public Sub SetImporte16Null()
            Me(Me.tableDtVentasTerminal.Importe16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc1Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc1Column)
        End Function

        Public Sub SetDesc1Null()
            Me(Me.tableDtVentasTerminal.Desc1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc2Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc2Column)
        End Function

        Public Sub SetDesc2Null()
            Me(Me.tableDtVentasTerminal.Desc2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc3Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc3Column)
        End Function

        Public Sub SetDesc3Null()
            Me(Me.tableDtVentasTerminal.Desc3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc4Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc4Column)
        End Function

        Public Sub SetDesc4Null()
            Me(Me.tableDtVentasTerminal.Desc4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc5Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc5Column)
        End Function

        Public Sub SetDesc5Null()
            Me(Me.tableDtVentasTerminal.Desc5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc6Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc6Column)
        End Function

        Public Sub SetDesc6Null()
            Me(Me.tableDtVentasTerminal.Desc6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc7Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc7Column)
        End Function

        Public Sub SetDesc7Null()
            Me(Me.tableDtVentasTerminal.Desc7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc8Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc8Column)
        End Function

        Public Sub SetDesc8Null()
            Me(Me.tableDtVentasTerminal.Desc8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc9Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc9Column)
        End Function

        Public Sub SetDesc9Null()
            Me(Me.tableDtVentasTerminal.Desc9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc10Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc10Column)
        End Function

        Public Sub SetDesc10Null()
            Me(Me.tableDtVentasTerminal.Desc10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc11Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc11Column)
        End Function

        Public Sub SetDesc11Null()
            Me(Me.tableDtVentasTerminal.Desc11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc12Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc12Column)
        End Function

        Public Sub SetDesc12Null()
            Me(Me.tableDtVentasTerminal.Desc12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc13Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc13Column)
        End Function

        Public Sub SetDesc13Null()
            Me(Me.tableDtVentasTerminal.Desc13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc14Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc14Column)
        End Function

        Public Sub SetDesc14Null()
            Me(Me.tableDtVentasTerminal.Desc14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc15Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc15Column)
        End Function

        Public Sub SetDesc15Null()
            Me(Me.tableDtVentasTerminal.Desc15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDesc16Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Desc16Column)
        End Function

        Public Sub SetDesc16Null()
            Me(Me.tableDtVentasTerminal.Desc16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt1Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt1Column)
        End Function

        Public Sub SetImporAnt1Null()
            Me(Me.tableDtVentasTerminal.ImporAnt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt2Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt2Column)
        End Function

        Public Sub SetImporAnt2Null()
            Me(Me.tableDtVentasTerminal.ImporAnt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt3Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt3Column)
        End Function

        Public Sub SetImporAnt3Null()
            Me(Me.tableDtVentasTerminal.ImporAnt3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt4Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt4Column)
        End Function

        Public Sub SetImporAnt4Null()
            Me(Me.tableDtVentasTerminal.ImporAnt4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt5Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt5Column)
        End Function

        Public Sub SetImporAnt5Null()
            Me(Me.tableDtVentasTerminal.ImporAnt5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt6Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt6Column)
        End Function

        Public Sub SetImporAnt6Null()
            Me(Me.tableDtVentasTerminal.ImporAnt6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt7Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt7Column)
        End Function

        Public Sub SetImporAnt7Null()
            Me(Me.tableDtVentasTerminal.ImporAnt7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt8Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt8Column)
        End Function

        Public Sub SetImporAnt8Null()
            Me(Me.tableDtVentasTerminal.ImporAnt8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt9Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt9Column)
        End Function

        Public Sub SetImporAnt9Null()
            Me(Me.tableDtVentasTerminal.ImporAnt9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt10Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt10Column)
        End Function

        Public Sub SetImporAnt10Null()
            Me(Me.tableDtVentasTerminal.ImporAnt10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt11Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt11Column)
        End Function

        Public Sub SetImporAnt11Null()
            Me(Me.tableDtVentasTerminal.ImporAnt11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt12Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt12Column)
        End Function

        Public Sub SetImporAnt12Null()
            Me(Me.tableDtVentasTerminal.ImporAnt12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt13Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt13Column)
        End Function

        Public Sub SetImporAnt13Null()
            Me(Me.tableDtVentasTerminal.ImporAnt13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt14Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt14Column)
        End Function

        Public Sub SetImporAnt14Null()
            Me(Me.tableDtVentasTerminal.ImporAnt14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt15Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt15Column)
        End Function

        Public Sub SetImporAnt15Null()
            Me(Me.tableDtVentasTerminal.ImporAnt15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporAnt16Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.ImporAnt16Column)
        End Function

        Public Sub SetImporAnt16Null()
            Me(Me.tableDtVentasTerminal.ImporAnt16Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaStrNull() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.FechaStrColumn)
        End Function

        Public Sub SetFechaStrNull()
            Me(Me.tableDtVentasTerminal.FechaStrColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnyo1Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Anyo1Column)
        End Function

        Public Sub SetAnyo1Null()
            Me(Me.tableDtVentasTerminal.Anyo1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAnyo2Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.Anyo2Column)
        End Function

        Public Sub SetAnyo2Null()
            Me(Me.tableDtVentasTerminal.Anyo2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt1Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt1Column)
        End Function

        Public Sub SetDiasAnt1Null()
            Me(Me.tableDtVentasTerminal.DiasAnt1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt2Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt2Column)
        End Function

        Public Sub SetDiasAnt2Null()
            Me(Me.tableDtVentasTerminal.DiasAnt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt3Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt3Column)
        End Function

        Public Sub SetDiasAnt3Null()
            Me(Me.tableDtVentasTerminal.DiasAnt3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt4Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt4Column)
        End Function

        Public Sub SetDiasAnt4Null()
            Me(Me.tableDtVentasTerminal.DiasAnt4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt5Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt5Column)
        End Function

        Public Sub SetDiasAnt5Null()
            Me(Me.tableDtVentasTerminal.DiasAnt5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt6Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt6Column)
        End Function

        Public Sub SetDiasAnt6Null()
            Me(Me.tableDtVentasTerminal.DiasAnt6Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt7Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt7Column)
        End Function

        Public Sub SetDiasAnt7Null()
            Me(Me.tableDtVentasTerminal.DiasAnt7Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt8Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt8Column)
        End Function

        Public Sub SetDiasAnt8Null()
            Me(Me.tableDtVentasTerminal.DiasAnt8Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt9Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt9Column)
        End Function

        Public Sub SetDiasAnt9Null()
            Me(Me.tableDtVentasTerminal.DiasAnt9Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt10Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt10Column)
        End Function

        Public Sub SetDiasAnt10Null()
            Me(Me.tableDtVentasTerminal.DiasAnt10Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt11Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt11Column)
        End Function

        Public Sub SetDiasAnt11Null()
            Me(Me.tableDtVentasTerminal.DiasAnt11Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt12Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt12Column)
        End Function

        Public Sub SetDiasAnt12Null()
            Me(Me.tableDtVentasTerminal.DiasAnt12Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt13Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt13Column)
        End Function

        Public Sub SetDiasAnt13Null()
            Me(Me.tableDtVentasTerminal.DiasAnt13Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt14Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt14Column)
        End Function

        Public Sub SetDiasAnt14Null()
            Me(Me.tableDtVentasTerminal.DiasAnt14Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt15Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt15Column)
        End Function

        Public Sub SetDiasAnt15Null()
            Me(Me.tableDtVentasTerminal.DiasAnt15Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasAnt16Null() As Boolean
            Return Me.IsNull(Me.tableDtVentasTerminal.DiasAnt16Column)
        End Function

        Public Sub SetDiasAnt16Null()
            Me(Me.tableDtVentasTerminal.DiasAnt16Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class SalesTerminalRowChangeEvent

        Private eventRow As DtVentasTerminalRow

        Public Sub New(ByVal row As DtVentasTerminalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtVentasTerminalRow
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

    Partial Public Class DtVentas1DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtVentas1Row)

        Public Event DtVentas1RowChanging As SalesOneRowChangeEventHandler

        Public Event DtVentas1RowChanged As SalesOneRowChangeEventHandler

        Public Event DtVentas1RowDeleting As SalesOneRowChangeEventHandler

        Public Event DtVentas1RowDeleted As SalesOneRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtVentas1"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtVentas1Row
            Get
                Return CType(Me.Rows(index),DtVentas1Row)
            End Get
        End Property

        Public Overloads Sub AddDtVentas1Row(ByVal row As DtVentas1Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtVentas1DataTable = CType(MyBase.Clone,DtVentas1DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtVentas1DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtVentas1Row() As DtVentas1Row
            Return CType(Me.NewRow,DtVentas1Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtVentas1Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtVentas1Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtVentas1RowChanged(Me, New SalesOneRowChangeEvent(CType(e.Row,DtVentas1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtVentas1RowChanging(Me, New SalesOneRowChangeEvent(CType(e.Row,DtVentas1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtVentas1RowDeleted(Me, New SalesOneRowChangeEvent(CType(e.Row,DtVentas1Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtVentas1RowDeleting(Me, New SalesOneRowChangeEvent(CType(e.Row,DtVentas1Row), e.Action))
        End Sub

        Public Sub RemoveDtVentas1Row(ByVal row As DtVentas1Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtVentas1Row
        Inherits Global.System.Data.DataRow

        Private tableDtVentas1 As DtVentas1DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtVentas1 = CType(Me.Table,DtVentas1DataTable)
        End Sub

    End Class

    Partial Public Class SalesOneRowChangeEvent

        Private eventRow As DtVentas1Row

        Public Sub New(ByVal row As DtVentas1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtVentas1Row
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

    Partial Public Class DtEspecial14TpvDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial14TpvRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Public Event DtEspecial14TpvRowChanging As Special14PosRowChangeEventHandler

        Public Event DtEspecial14TpvRowChanged As Special14PosRowChangeEventHandler

        Public Event DtEspecial14TpvRowDeleting As Special14PosRowChangeEventHandler

        Public Event DtEspecial14TpvRowDeleted As Special14PosRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial14Tpv"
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

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial14TpvRow
            Get
                Return CType(Me.Rows(index),DtEspecial14TpvRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial14TpvRow(ByVal row As DtEspecial14TpvRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial14TpvRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Cod_Depto_Venta As Decimal, ByVal Fecha As Date, ByVal Unidades As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Descripcion_Auxiliar As String) As DtEspecial14TpvRow
            Dim rowDtEspecial14TpvRow As DtEspecial14TpvRow = CType(Me.NewRow,DtEspecial14TpvRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Cod_Depto_Venta, Fecha, Unidades, PLU_Aux_Combinado, Descripcion_Auxiliar}
            rowDtEspecial14TpvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial14TpvRow)
            Return rowDtEspecial14TpvRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial14TpvDataTable = CType(MyBase.Clone,DtEspecial14TpvDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial14TpvDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
        End Sub

        Public Function NewDtEspecial14TpvRow() As DtEspecial14TpvRow
            Return CType(Me.NewRow,DtEspecial14TpvRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial14TpvRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial14TpvRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial14TpvRowChanged(Me, New Special14PosRowChangeEvent(CType(e.Row,DtEspecial14TpvRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial14TpvRowChanging(Me, New Special14PosRowChangeEvent(CType(e.Row,DtEspecial14TpvRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial14TpvRowDeleted(Me, New Special14PosRowChangeEvent(CType(e.Row,DtEspecial14TpvRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial14TpvRowDeleting(Me, New Special14PosRowChangeEvent(CType(e.Row,DtEspecial14TpvRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial14TpvRow(ByVal row As DtEspecial14TpvRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial14TpvRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial14Tpv As DtEspecial14TpvDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial14Tpv = CType(Me.Table,DtEspecial14TpvDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Tpv.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtEspecial14Tpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Tpv.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Tpv.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial14Tpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Tpv.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Tpv.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'DtEspecial14Tpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Tpv.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Tpv.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial14Tpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Tpv.FechaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Tpv.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecial14Tpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Tpv.UnidadesColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Tpv.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtEspecial14Tpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Tpv.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Tpv.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtEspecial14Tpv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Tpv.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Tpv.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtEspecial14Tpv.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Tpv.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial14Tpv.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_Depto_VentaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Tpv.Cod_Depto_VentaColumn)
        End Function

        Public Sub SetCod_Depto_VentaNull()
            Me(Me.tableDtEspecial14Tpv.Cod_Depto_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Tpv.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial14Tpv.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Tpv.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecial14Tpv.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Tpv.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtEspecial14Tpv.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Tpv.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtEspecial14Tpv.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special14PosRowChangeEvent

        Private eventRow As DtEspecial14TpvRow

        Public Sub New(ByVal row As DtEspecial14TpvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial14TpvRow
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

    Partial Public Class DtEspecial14GestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial14GestionRow)

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFecha_Factura As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Public Event DtEspecial14GestionRowChanging As Special14ManagementRowChangeEventHandler

        Public Event DtEspecial14GestionRowChanged As Special14ManagementRowChangeEventHandler

        Public Event DtEspecial14GestionRowDeleting As Special14ManagementRowChangeEventHandler

        Public Event DtEspecial14GestionRowDeleted As Special14ManagementRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial14Gestion"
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

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Fecha_FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Factura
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial14GestionRow
            Get
                Return CType(Me.Rows(index),DtEspecial14GestionRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial14GestionRow(ByVal row As DtEspecial14GestionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial14GestionRow(ByVal Articulo As Decimal, ByVal Cod_Depto_Venta As Decimal, ByVal Descripcion As String, ByVal Fecha_Factura As Date, ByVal Unidades As Decimal) As DtEspecial14GestionRow
            Dim rowDtEspecial14GestionRow As DtEspecial14GestionRow = CType(Me.NewRow,DtEspecial14GestionRow)
            Dim columnValuesArray() As Object = New Object() {Articulo, Cod_Depto_Venta, Descripcion, Fecha_Factura, Unidades}
            rowDtEspecial14GestionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial14GestionRow)
            Return rowDtEspecial14GestionRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial14GestionDataTable = CType(MyBase.Clone,DtEspecial14GestionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial14GestionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha_Factura = MyBase.Columns("Fecha_Factura")
            Me.columnUnidades = MyBase.Columns("Unidades")
        End Sub

        Private Sub InitClass()
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha_Factura = New Global.System.Data.DataColumn("Fecha_Factura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Factura)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
        End Sub

        Public Function NewDtEspecial14GestionRow() As DtEspecial14GestionRow
            Return CType(Me.NewRow,DtEspecial14GestionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial14GestionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial14GestionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial14GestionRowChanged(Me, New Special14ManagementRowChangeEvent(CType(e.Row,DtEspecial14GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial14GestionRowChanging(Me, New Special14ManagementRowChangeEvent(CType(e.Row,DtEspecial14GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial14GestionRowDeleted(Me, New Special14ManagementRowChangeEvent(CType(e.Row,DtEspecial14GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial14GestionRowDeleting(Me, New Special14ManagementRowChangeEvent(CType(e.Row,DtEspecial14GestionRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial14GestionRow(ByVal row As DtEspecial14GestionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial14GestionRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial14Gestion As DtEspecial14GestionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial14Gestion = CType(Me.Table,DtEspecial14GestionDataTable)
        End Sub

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Gestion.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DtEspecial14Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Gestion.ArticuloColumn) = value
            End Set
        End Property

        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Gestion.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'DtEspecial14Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Gestion.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Gestion.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial14Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Gestion.DescripcionColumn) = value
            End Set
        End Property

        Public Property Fecha_Factura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Gestion.Fecha_FacturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Factura' in table 'DtEspecial14Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Gestion.Fecha_FacturaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Gestion.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecial14Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Gestion.UnidadesColumn) = value
            End Set
        End Property

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Gestion.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDtEspecial14Gestion.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_Depto_VentaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Gestion.Cod_Depto_VentaColumn)
        End Function

        Public Sub SetCod_Depto_VentaNull()
            Me(Me.tableDtEspecial14Gestion.Cod_Depto_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Gestion.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial14Gestion.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FacturaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Gestion.Fecha_FacturaColumn)
        End Function

        Public Sub SetFecha_FacturaNull()
            Me(Me.tableDtEspecial14Gestion.Fecha_FacturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Gestion.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecial14Gestion.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special14ManagementRowChangeEvent

        Private eventRow As DtEspecial14GestionRow

        Public Sub New(ByVal row As DtEspecial14GestionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial14GestionRow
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

    Partial Public Class DtEspecial14MenusDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial14MenusRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Public Event DtEspecial14MenusRowChanging As Special14MenusRowChangeEventHandler

        Public Event DtEspecial14MenusRowChanged As Special14MenusRowChangeEventHandler

        Public Event DtEspecial14MenusRowDeleting As Special14MenusRowChangeEventHandler

        Public Event DtEspecial14MenusRowDeleted As Special14MenusRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial14Menus"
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

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial14MenusRow
            Get
                Return CType(Me.Rows(index),DtEspecial14MenusRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial14MenusRow(ByVal row As DtEspecial14MenusRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial14MenusRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Cod_Depto_Venta As Decimal, ByVal Fecha As Date, ByVal Unidades As Decimal) As DtEspecial14MenusRow
            Dim rowDtEspecial14MenusRow As DtEspecial14MenusRow = CType(Me.NewRow,DtEspecial14MenusRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Cod_Depto_Venta, Fecha, Unidades}
            rowDtEspecial14MenusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial14MenusRow)
            Return rowDtEspecial14MenusRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial14MenusDataTable = CType(MyBase.Clone,DtEspecial14MenusDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial14MenusDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnUnidades = MyBase.Columns("Unidades")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
        End Sub

        Public Function NewDtEspecial14MenusRow() As DtEspecial14MenusRow
            Return CType(Me.NewRow,DtEspecial14MenusRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial14MenusRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial14MenusRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial14MenusRowChanged(Me, New Special14MenusRowChangeEvent(CType(e.Row,DtEspecial14MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial14MenusRowChanging(Me, New Special14MenusRowChangeEvent(CType(e.Row,DtEspecial14MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial14MenusRowDeleted(Me, New Special14MenusRowChangeEvent(CType(e.Row,DtEspecial14MenusRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial14MenusRowDeleting(Me, New Special14MenusRowChangeEvent(CType(e.Row,DtEspecial14MenusRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial14MenusRow(ByVal row As DtEspecial14MenusRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial14MenusRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial14Menus As DtEspecial14MenusDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial14Menus = CType(Me.Table,DtEspecial14MenusDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Menus.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtEspecial14Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Menus.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Menus.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial14Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Menus.DescripcionColumn) = value
            End Set
        End Property

        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Menus.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'DtEspecial14Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Menus.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Menus.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial14Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Menus.FechaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial14Menus.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecial14Menus' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial14Menus.UnidadesColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Menus.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtEspecial14Menus.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Menus.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial14Menus.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_Depto_VentaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Menus.Cod_Depto_VentaColumn)
        End Function

        Public Sub SetCod_Depto_VentaNull()
            Me(Me.tableDtEspecial14Menus.Cod_Depto_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Menus.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial14Menus.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial14Menus.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecial14Menus.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special14MenusRowChangeEvent

        Private eventRow As DtEspecial14MenusRow

        Public Sub New(ByVal row As DtEspecial14MenusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial14MenusRow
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

    Partial Public Class DtEspecial15DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial15Row)

        Public Event DtEspecial15RowChanging As Special15RowChangeEventHandler

        Public Event DtEspecial15RowChanged As Special15RowChangeEventHandler

        Public Event DtEspecial15RowDeleting As Special15RowChangeEventHandler

        Public Event DtEspecial15RowDeleted As Special15RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial15"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial15Row
            Get
                Return CType(Me.Rows(index),DtEspecial15Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial15Row(ByVal row As DtEspecial15Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial15DataTable = CType(MyBase.Clone,DtEspecial15DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial15DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial15Row() As DtEspecial15Row
            Return CType(Me.NewRow,DtEspecial15Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial15Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial15Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial15RowChanged(Me, New Special15RowChangeEvent(CType(e.Row,DtEspecial15Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial15RowChanging(Me, New Special15RowChangeEvent(CType(e.Row,DtEspecial15Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial15RowDeleted(Me, New Special15RowChangeEvent(CType(e.Row,DtEspecial15Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial15RowDeleting(Me, New Special15RowChangeEvent(CType(e.Row,DtEspecial15Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial15Row(ByVal row As DtEspecial15Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial15Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial15 As DtEspecial15DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial15 = CType(Me.Table,DtEspecial15DataTable)
        End Sub

    End Class

    Partial Public Class Special15RowChangeEvent

        Private eventRow As DtEspecial15Row

        Public Sub New(ByVal row As DtEspecial15Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial15Row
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

    Partial Public Class DtCombinadosPerfilDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCombinadosPerfilRow)

        Public Event DtCombinadosPerfilRowChanging As CombinedProfileRowChangeEventHandler

        Public Event DtCombinadosPerfilRowChanged As CombinedProfileRowChangeEventHandler

        Public Event DtCombinadosPerfilRowDeleting As CombinedProfileRowChangeEventHandler

        Public Event DtCombinadosPerfilRowDeleted As CombinedProfileRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCombinadosPerfil"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtCombinadosPerfilRow
            Get
                Return CType(Me.Rows(index),DtCombinadosPerfilRow)
            End Get
        End Property

        Public Overloads Sub AddDtCombinadosPerfilRow(ByVal row As DtCombinadosPerfilRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCombinadosPerfilDataTable = CType(MyBase.Clone,DtCombinadosPerfilDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCombinadosPerfilDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtCombinadosPerfilRow() As DtCombinadosPerfilRow
            Return CType(Me.NewRow,DtCombinadosPerfilRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCombinadosPerfilRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCombinadosPerfilRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCombinadosPerfilRowChanged(Me, New CombinedProfileRowChangeEvent(CType(e.Row,DtCombinadosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCombinadosPerfilRowChanging(Me, New CombinedProfileRowChangeEvent(CType(e.Row,DtCombinadosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCombinadosPerfilRowDeleted(Me, New CombinedProfileRowChangeEvent(CType(e.Row,DtCombinadosPerfilRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCombinadosPerfilRowDeleting(Me, New CombinedProfileRowChangeEvent(CType(e.Row,DtCombinadosPerfilRow), e.Action))
        End Sub

        Public Sub RemoveDtCombinadosPerfilRow(ByVal row As DtCombinadosPerfilRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCombinadosPerfilRow
        Inherits Global.System.Data.DataRow

        Private tableDtCombinadosPerfil As DtCombinadosPerfilDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCombinadosPerfil = CType(Me.Table,DtCombinadosPerfilDataTable)
        End Sub

    End Class

    Partial Public Class CombinedProfileRowChangeEvent

        Private eventRow As DtCombinadosPerfilRow

        Public Sub New(ByVal row As DtCombinadosPerfilRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtCombinadosPerfilRow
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

    Partial Public Class DtEspecial17DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial17Row)

        Public Event DtEspecial17RowChanging As Special17RowChangeEventHandler

        Public Event DtEspecial17RowChanged As Special17RowChangeEventHandler

        Public Event DtEspecial17RowDeleting As Special17RowChangeEventHandler

        Public Event DtEspecial17RowDeleted As Special17RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial17"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial17Row
            Get
                Return CType(Me.Rows(index),DtEspecial17Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial17Row(ByVal row As DtEspecial17Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial17DataTable = CType(MyBase.Clone,DtEspecial17DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial17DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial17Row() As DtEspecial17Row
            Return CType(Me.NewRow,DtEspecial17Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial17Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial17Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial17RowChanged(Me, New Special17RowChangeEvent(CType(e.Row,DtEspecial17Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial17RowChanging(Me, New Special17RowChangeEvent(CType(e.Row,DtEspecial17Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial17RowDeleted(Me, New Special17RowChangeEvent(CType(e.Row,DtEspecial17Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial17RowDeleting(Me, New Special17RowChangeEvent(CType(e.Row,DtEspecial17Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial17Row(ByVal row As DtEspecial17Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial17Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial17 As DtEspecial17DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial17 = CType(Me.Table,DtEspecial17DataTable)
        End Sub

    End Class

    Partial Public Class Special17RowChangeEvent

        Private eventRow As DtEspecial17Row

        Public Sub New(ByVal row As DtEspecial17Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial17Row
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

    Partial Public Class DtEspecial18DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial18Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Public Event DtEspecial18RowChanging As Special18RowChangeEventHandler

        Public Event DtEspecial18RowChanged As Special18RowChangeEventHandler

        Public Event DtEspecial18RowDeleting As Special18RowChangeEventHandler

        Public Event DtEspecial18RowDeleted As Special18RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial18"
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

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial18Row
            Get
                Return CType(Me.Rows(index),DtEspecial18Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial18Row(ByVal row As DtEspecial18Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial18Row(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Total_Documento As Decimal, ByVal NumTic As Decimal, ByVal Comensales As Decimal) As DtEspecial18Row
            Dim rowDtEspecial18Row As DtEspecial18Row = CType(Me.NewRow,DtEspecial18Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Total_Documento, NumTic, Comensales}
            rowDtEspecial18Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial18Row)
            Return rowDtEspecial18Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial18DataTable = CType(MyBase.Clone,DtEspecial18DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial18DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnNumTic = MyBase.Columns("NumTic")
            Me.columnComensales = MyBase.Columns("Comensales")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
        End Sub

        Public Function NewDtEspecial18Row() As DtEspecial18Row
            Return CType(Me.NewRow,DtEspecial18Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial18Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial18Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial18RowChanged(Me, New Special18RowChangeEvent(CType(e.Row,DtEspecial18Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial18RowChanging(Me, New Special18RowChangeEvent(CType(e.Row,DtEspecial18Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial18RowDeleted(Me, New Special18RowChangeEvent(CType(e.Row,DtEspecial18Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial18RowDeleting(Me, New Special18RowChangeEvent(CType(e.Row,DtEspecial18Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial18Row(ByVal row As DtEspecial18Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial18Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial18 As DtEspecial18DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial18 = CType(Me.Table,DtEspecial18DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial18.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtEspecial18' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial18.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial18.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial18' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial18.FechaColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial18.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtEspecial18' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial18.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial18.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtEspecial18' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial18.NumTicColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial18.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtEspecial18' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial18.ComensalesColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial18.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtEspecial18.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial18.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial18.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial18.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtEspecial18.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial18.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtEspecial18.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial18.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtEspecial18.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special18RowChangeEvent

        Private eventRow As DtEspecial18Row

        Public Sub New(ByVal row As DtEspecial18Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial18Row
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

    Partial Public Class DtEspecial21DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial21Row)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnHora_Apertura As Global.System.Data.DataColumn

        Private columnHora_Cierre As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnTiempo As Global.System.Data.DataColumn

        Private columnMinutos As Global.System.Data.DataColumn

        Private columnDia_Semana As Global.System.Data.DataColumn

        Private columnDias As Global.System.Data.DataColumn

        Public Event DtEspecial21RowChanging As Special21RowChangeEventHandler

        Public Event DtEspecial21RowChanged As Special21RowChangeEventHandler

        Public Event DtEspecial21RowDeleting As Special21RowChangeEventHandler

        Public Event DtEspecial21RowDeleted As Special21RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial21"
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

        Public ReadOnly Property Hora_AperturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Apertura
            End Get
        End Property

        Public ReadOnly Property Hora_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Cierre
            End Get
        End Property

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property TiempoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempo
            End Get
        End Property

        Public ReadOnly Property MinutosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinutos
            End Get
        End Property

        Public ReadOnly Property Dia_SemanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDia_Semana
            End Get
        End Property

        Public ReadOnly Property DiasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial21Row
            Get
                Return CType(Me.Rows(index),DtEspecial21Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial21Row(ByVal row As DtEspecial21Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial21Row(ByVal Codigo As Decimal, ByVal Fecha As Date, ByVal Hora_Apertura As Date, ByVal Hora_Cierre As Date, ByVal Comensales As Decimal, ByVal Numero_Documento As String, ByVal Mesa As Decimal, ByVal Tiempo As String, ByVal Minutos As Decimal, ByVal Dia_Semana As String, ByVal Dias As Decimal) As DtEspecial21Row
            Dim rowDtEspecial21Row As DtEspecial21Row = CType(Me.NewRow,DtEspecial21Row)
            Dim columnValuesArray() As Object = New Object() {Codigo, Fecha, Hora_Apertura, Hora_Cierre, Comensales, Numero_Documento, Mesa, Tiempo, Minutos, Dia_Semana, Dias}
            rowDtEspecial21Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial21Row)
            Return rowDtEspecial21Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial21DataTable = CType(MyBase.Clone,DtEspecial21DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial21DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnHora_Apertura = MyBase.Columns("Hora_Apertura")
            Me.columnHora_Cierre = MyBase.Columns("Hora_Cierre")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnTiempo = MyBase.Columns("Tiempo")
            Me.columnMinutos = MyBase.Columns("Minutos")
            Me.columnDia_Semana = MyBase.Columns("Dia_Semana")
            Me.columnDias = MyBase.Columns("Dias")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnHora_Apertura = New Global.System.Data.DataColumn("Hora_Apertura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Apertura)
            Me.columnHora_Cierre = New Global.System.Data.DataColumn("Hora_Cierre", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Cierre)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnTiempo = New Global.System.Data.DataColumn("Tiempo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTiempo)
            Me.columnMinutos = New Global.System.Data.DataColumn("Minutos", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinutos)
            Me.columnDia_Semana = New Global.System.Data.DataColumn("Dia_Semana", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDia_Semana)
            Me.columnDias = New Global.System.Data.DataColumn("Dias", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDias)
        End Sub

        Public Function NewDtEspecial21Row() As DtEspecial21Row
            Return CType(Me.NewRow,DtEspecial21Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial21Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial21Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial21RowChanged(Me, New Special21RowChangeEvent(CType(e.Row,DtEspecial21Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial21RowChanging(Me, New Special21RowChangeEvent(CType(e.Row,DtEspecial21Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial21RowDeleted(Me, New Special21RowChangeEvent(CType(e.Row,DtEspecial21Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial21RowDeleting(Me, New Special21RowChangeEvent(CType(e.Row,DtEspecial21Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial21Row(ByVal row As DtEspecial21Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial21Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial21 As DtEspecial21DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial21 = CType(Me.Table,DtEspecial21DataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.CodigoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.FechaColumn) = value
            End Set
        End Property

        Public Property Hora_Apertura() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.Hora_AperturaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Apertura' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.Hora_AperturaColumn) = value
            End Set
        End Property

        Public Property Hora_Cierre() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.Hora_CierreColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Cierre' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.Hora_CierreColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.ComensalesColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.MesaColumn) = value
            End Set
        End Property

        Public Property Tiempo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.TiempoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tiempo' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.TiempoColumn) = value
            End Set
        End Property

        Public Property Minutos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.MinutosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minutos' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.MinutosColumn) = value
            End Set
        End Property

        Public Property Dia_Semana() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.Dia_SemanaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dia_Semana' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.Dia_SemanaColumn) = value
            End Set
        End Property

        Public Property Dias() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial21.DiasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias' in table 'DtEspecial21' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial21.DiasColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtEspecial21.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial21.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHora_AperturaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.Hora_AperturaColumn)
        End Function

        Public Sub SetHora_AperturaNull()
            Me(Me.tableDtEspecial21.Hora_AperturaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHora_CierreNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.Hora_CierreColumn)
        End Function

        Public Sub SetHora_CierreNull()
            Me(Me.tableDtEspecial21.Hora_CierreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtEspecial21.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtEspecial21.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtEspecial21.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTiempoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.TiempoColumn)
        End Function

        Public Sub SetTiempoNull()
            Me(Me.tableDtEspecial21.TiempoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMinutosNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.MinutosColumn)
        End Function

        Public Sub SetMinutosNull()
            Me(Me.tableDtEspecial21.MinutosColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDia_SemanaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.Dia_SemanaColumn)
        End Function

        Public Sub SetDia_SemanaNull()
            Me(Me.tableDtEspecial21.Dia_SemanaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDiasNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial21.DiasColumn)
        End Function

        Public Sub SetDiasNull()
            Me(Me.tableDtEspecial21.DiasColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special21RowChangeEvent

        Private eventRow As DtEspecial21Row

        Public Sub New(ByVal row As DtEspecial21Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial21Row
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

    Partial Public Class DtEspecial22DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial22Row)

        Public Event DtEspecial22RowChanging As Special22RowChangeEventHandler

        Public Event DtEspecial22RowChanged As Special22RowChangeEventHandler

        Public Event DtEspecial22RowDeleting As Special22RowChangeEventHandler

        Public Event DtEspecial22RowDeleted As Special22RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial22"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial22Row
            Get
                Return CType(Me.Rows(index),DtEspecial22Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial22Row(ByVal row As DtEspecial22Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial22DataTable = CType(MyBase.Clone,DtEspecial22DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial22DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial22Row() As DtEspecial22Row
            Return CType(Me.NewRow,DtEspecial22Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial22Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial22Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial22RowChanged(Me, New Special22RowChangeEvent(CType(e.Row,DtEspecial22Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial22RowChanging(Me, New Special22RowChangeEvent(CType(e.Row,DtEspecial22Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial22RowDeleted(Me, New Special22RowChangeEvent(CType(e.Row,DtEspecial22Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial22RowDeleting(Me, New Special22RowChangeEvent(CType(e.Row,DtEspecial22Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial22Row(ByVal row As DtEspecial22Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial22Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial22 As DtEspecial22DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial22 = CType(Me.Table,DtEspecial22DataTable)
        End Sub

    End Class

    Partial Public Class Special22RowChangeEvent

        Private eventRow As DtEspecial22Row

        Public Sub New(ByVal row As DtEspecial22Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial22Row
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

    Partial Public Class DtEspecial23DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial23Row)

        Public Event DtEspecial23RowChanging As Special23RowChangeEventHandler

        Public Event DtEspecial23RowChanged As Special23RowChangeEventHandler

        Public Event DtEspecial23RowDeleting As Special23RowChangeEventHandler

        Public Event DtEspecial23RowDeleted As Special23RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial23"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial23Row
            Get
                Return CType(Me.Rows(index),DtEspecial23Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial23Row(ByVal row As DtEspecial23Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial23DataTable = CType(MyBase.Clone,DtEspecial23DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial23DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial23Row() As DtEspecial23Row
            Return CType(Me.NewRow,DtEspecial23Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial23Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial23Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial23RowChanged(Me, New Special23RowChangeEvent(CType(e.Row,DtEspecial23Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial23RowChanging(Me, New Special23RowChangeEvent(CType(e.Row,DtEspecial23Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial23RowDeleted(Me, New Special23RowChangeEvent(CType(e.Row,DtEspecial23Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial23RowDeleting(Me, New Special23RowChangeEvent(CType(e.Row,DtEspecial23Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial23Row(ByVal row As DtEspecial23Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial23Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial23 As DtEspecial23DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial23 = CType(Me.Table,DtEspecial23DataTable)
        End Sub

    End Class

    Partial Public Class Special23RowChangeEvent

        Private eventRow As DtEspecial23Row

        Public Sub New(ByVal row As DtEspecial23Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial23Row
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

    Partial Public Class DtEspecial26DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial26Row)

        Public Event DtEspecial26RowChanging As Special26RowChangeEventHandler

        Public Event DtEspecial26RowChanged As Special26RowChangeEventHandler

        Public Event DtEspecial26RowDeleting As Special26RowChangeEventHandler

        Public Event DtEspecial26RowDeleted As Special26RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial26"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial26Row
            Get
                Return CType(Me.Rows(index),DtEspecial26Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial26Row(ByVal row As DtEspecial26Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial26DataTable = CType(MyBase.Clone,DtEspecial26DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial26DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial26Row() As DtEspecial26Row
            Return CType(Me.NewRow,DtEspecial26Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial26Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial26Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial26RowChanged(Me, New Special26RowChangeEvent(CType(e.Row,DtEspecial26Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial26RowChanging(Me, New Special26RowChangeEvent(CType(e.Row,DtEspecial26Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial26RowDeleted(Me, New Special26RowChangeEvent(CType(e.Row,DtEspecial26Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial26RowDeleting(Me, New Special26RowChangeEvent(CType(e.Row,DtEspecial26Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial26Row(ByVal row As DtEspecial26Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial26Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial26 As DtEspecial26DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial26 = CType(Me.Table,DtEspecial26DataTable)
        End Sub

    End Class

    Partial Public Class Special26RowChangeEvent

        Private eventRow As DtEspecial26Row

        Public Sub New(ByVal row As DtEspecial26Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial26Row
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

    Partial Public Class DtEspecial261DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial261Row)

        Public Event DtEspecial261RowChanging As Special261RowChangeEventHandler

        Public Event DtEspecial261RowChanged As Special261RowChangeEventHandler

        Public Event DtEspecial261RowDeleting As Special261RowChangeEventHandler

        Public Event DtEspecial261RowDeleted As Special261RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial261"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial261Row
            Get
                Return CType(Me.Rows(index),DtEspecial261Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial261Row(ByVal row As DtEspecial261Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial261DataTable = CType(MyBase.Clone,DtEspecial261DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial261DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial261Row() As DtEspecial261Row
            Return CType(Me.NewRow,DtEspecial261Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial261Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial261Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial261RowChanged(Me, New Special261RowChangeEvent(CType(e.Row,DtEspecial261Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial261RowChanging(Me, New Special261RowChangeEvent(CType(e.Row,DtEspecial261Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial261RowDeleted(Me, New Special261RowChangeEvent(CType(e.Row,DtEspecial261Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial261RowDeleting(Me, New Special261RowChangeEvent(CType(e.Row,DtEspecial261Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial261Row(ByVal row As DtEspecial261Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial261Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial261 As DtEspecial261DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial261 = CType(Me.Table,DtEspecial261DataTable)
        End Sub

    End Class

    Partial Public Class Special261RowChangeEvent

        Private eventRow As DtEspecial261Row

        Public Sub New(ByVal row As DtEspecial261Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial261Row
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

    Partial Public Class DtEspVentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspVentasRow)

        Public Event DtEspVentasRowChanging As SpecialSalesRowChangeEventHandler

        Public Event DtEspVentasRowChanged As SpecialSalesRowChangeEventHandler

        Public Event DtEspVentasRowDeleting As SpecialSalesRowChangeEventHandler

        Public Event DtEspVentasRowDeleted As SpecialSalesRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspVentas"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspVentasRow
            Get
                Return CType(Me.Rows(index),DtEspVentasRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspVentasRow(ByVal row As DtEspVentasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspVentasDataTable = CType(MyBase.Clone,DtEspVentasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspVentasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspVentasRow() As DtEspVentasRow
            Return CType(Me.NewRow,DtEspVentasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspVentasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspVentasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspVentasRowChanged(Me, New SpecialSalesRowChangeEvent(CType(e.Row,DtEspVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspVentasRowChanging(Me, New SpecialSalesRowChangeEvent(CType(e.Row,DtEspVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspVentasRowDeleted(Me, New SpecialSalesRowChangeEvent(CType(e.Row,DtEspVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspVentasRowDeleting(Me, New SpecialSalesRowChangeEvent(CType(e.Row,DtEspVentasRow), e.Action))
        End Sub

        Public Sub RemoveDtEspVentasRow(ByVal row As DtEspVentasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspVentasRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspVentas As DtEspVentasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspVentas = CType(Me.Table,DtEspVentasDataTable)
        End Sub

    End Class

    Partial Public Class SpecialSalesRowChangeEvent

        Private eventRow As DtEspVentasRow

        Public Sub New(ByVal row As DtEspVentasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspVentasRow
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

    Partial Public Class DtEspDeparDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspDeparRow)

        Public Event DtEspDeparRowChanging As SpecialDepartmentsRowChangeEventHandler

        Public Event DtEspDeparRowChanged As SpecialDepartmentsRowChangeEventHandler

        Public Event DtEspDeparRowDeleting As SpecialDepartmentsRowChangeEventHandler

        Public Event DtEspDeparRowDeleted As SpecialDepartmentsRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspDepar"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspDeparRow
            Get
                Return CType(Me.Rows(index),DtEspDeparRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspDeparRow(ByVal row As DtEspDeparRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspDeparDataTable = CType(MyBase.Clone,DtEspDeparDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspDeparDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspDeparRow() As DtEspDeparRow
            Return CType(Me.NewRow,DtEspDeparRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspDeparRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspDeparRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspDeparRowChanged(Me, New SpecialDepartmentsRowChangeEvent(CType(e.Row,DtEspDeparRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspDeparRowChanging(Me, New SpecialDepartmentsRowChangeEvent(CType(e.Row,DtEspDeparRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspDeparRowDeleted(Me, New SpecialDepartmentsRowChangeEvent(CType(e.Row,DtEspDeparRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspDeparRowDeleting(Me, New SpecialDepartmentsRowChangeEvent(CType(e.Row,DtEspDeparRow), e.Action))
        End Sub

        Public Sub RemoveDtEspDeparRow(ByVal row As DtEspDeparRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspDeparRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspDepar As DtEspDeparDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspDepar = CType(Me.Table,DtEspDeparDataTable)
        End Sub

    End Class

    Partial Public Class SpecialDepartmentsRowChangeEvent

        Private eventRow As DtEspDeparRow

        Public Sub New(ByVal row As DtEspDeparRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspDeparRow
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

    Partial Public Class DtEspArtDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspArtRow)

        Public Event DtEspArtRowChanging As SpecialArticlesRowChangeEventHandler

        Public Event DtEspArtRowChanged As SpecialArticlesRowChangeEventHandler

        Public Event DtEspArtRowDeleting As SpecialArticlesRowChangeEventHandler

        Public Event DtEspArtRowDeleted As SpecialArticlesRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspArt"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspArtRow
            Get
                Return CType(Me.Rows(index),DtEspArtRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspArtRow(ByVal row As DtEspArtRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspArtDataTable = CType(MyBase.Clone,DtEspArtDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspArtDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspArtRow() As DtEspArtRow
            Return CType(Me.NewRow,DtEspArtRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspArtRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspArtRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspArtRowChanged(Me, New SpecialArticlesRowChangeEvent(CType(e.Row,DtEspArtRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspArtRowChanging(Me, New SpecialArticlesRowChangeEvent(CType(e.Row,DtEspArtRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspArtRowDeleted(Me, New SpecialArticlesRowChangeEvent(CType(e.Row,DtEspArtRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspArtRowDeleting(Me, New SpecialArticlesRowChangeEvent(CType(e.Row,DtEspArtRow), e.Action))
        End Sub

        Public Sub RemoveDtEspArtRow(ByVal row As DtEspArtRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspArtRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspArt As DtEspArtDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspArt = CType(Me.Table,DtEspArtDataTable)
        End Sub

    End Class

    Partial Public Class SpecialArticlesRowChangeEvent

        Private eventRow As DtEspArtRow

        Public Sub New(ByVal row As DtEspArtRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspArtRow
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

    Partial Public Class DtEspecial32DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial32Row)

        Public Event DtEspecial32RowChanging As Special32RowChangeEventHandler

        Public Event DtEspecial32RowChanged As Special32RowChangeEventHandler

        Public Event DtEspecial32RowDeleting As Special32RowChangeEventHandler

        Public Event DtEspecial32RowDeleted As Special32RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial32"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial32Row
            Get
                Return CType(Me.Rows(index),DtEspecial32Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial32Row(ByVal row As DtEspecial32Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial32DataTable = CType(MyBase.Clone,DtEspecial32DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial32DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial32Row() As DtEspecial32Row
            Return CType(Me.NewRow,DtEspecial32Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial32Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial32Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial32RowChanged(Me, New Special32RowChangeEvent(CType(e.Row,DtEspecial32Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial32RowChanging(Me, New Special32RowChangeEvent(CType(e.Row,DtEspecial32Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial32RowDeleted(Me, New Special32RowChangeEvent(CType(e.Row,DtEspecial32Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial32RowDeleting(Me, New Special32RowChangeEvent(CType(e.Row,DtEspecial32Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial32Row(ByVal row As DtEspecial32Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial32Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial32 As DtEspecial32DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial32 = CType(Me.Table,DtEspecial32DataTable)
        End Sub

    End Class

    Partial Public Class Special32RowChangeEvent

        Private eventRow As DtEspecial32Row

        Public Sub New(ByVal row As DtEspecial32Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial32Row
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

        Public Event DtDocCabe4RowChanging As DocumentHeaderRowChangeEventHandler

        Public Event DtDocCabe4RowChanged As DocumentHeaderRowChangeEventHandler

        Public Event DtDocCabe4RowDeleting As DocumentHeaderRowChangeEventHandler

        Public Event DtDocCabe4RowDeleted As DocumentHeaderRowChangeEventHandler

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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocCabe4DataTable = CType(MyBase.Clone,DtDocCabe4DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocCabe4DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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
            RaiseEvent DtDocCabe4RowChanged(Me, New DocumentHeaderRowChangeEvent(CType(e.Row,DtDocCabe4Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocCabe4RowChanging(Me, New DocumentHeaderRowChangeEvent(CType(e.Row,DtDocCabe4Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocCabe4RowDeleted(Me, New DocumentHeaderRowChangeEvent(CType(e.Row,DtDocCabe4Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocCabe4RowDeleting(Me, New DocumentHeaderRowChangeEvent(CType(e.Row,DtDocCabe4Row), e.Action))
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

    End Class

    Partial Public Class DocumentHeaderRowChangeEvent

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

    Partial Public Class DtEspecial33DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial33Row)

        Private columnCodigo_Local As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnNomDepar As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUni As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnNomDeparAux As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn

        Public Event DtEspecial33RowChanging As Special33RowChangeEventHandler

        Public Event DtEspecial33RowChanged As Special33RowChangeEventHandler

        Public Event DtEspecial33RowDeleting As Special33RowChangeEventHandler

        Public Event DtEspecial33RowDeleted As Special33RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial33"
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

        Public ReadOnly Property Codigo_LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Local
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property NomDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomDepar
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property UniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUni
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property NomDeparAuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomDeparAux
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Departamento_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Aux_Combinado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial33Row
            Get
                Return CType(Me.Rows(index),DtEspecial33Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial33Row(ByVal row As DtEspecial33Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial33Row(ByVal Codigo_Local As Decimal, ByVal PLU As Decimal, ByVal NomDepar As String, ByVal Descripcion As String, ByVal Uni As Decimal, ByVal Departamento As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal NomDeparAux As String, ByVal Descripcion_Auxiliar As String, ByVal Departamento_Aux_Combinado As Decimal) As DtEspecial33Row
            Dim rowDtEspecial33Row As DtEspecial33Row = CType(Me.NewRow,DtEspecial33Row)
            Dim columnValuesArray() As Object = New Object() {Codigo_Local, PLU, NomDepar, Descripcion, Uni, Departamento, PLU_Aux_Combinado, NomDeparAux, Descripcion_Auxiliar, Departamento_Aux_Combinado}
            rowDtEspecial33Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial33Row)
            Return rowDtEspecial33Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial33DataTable = CType(MyBase.Clone,DtEspecial33DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial33DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo_Local = MyBase.Columns("Codigo_Local")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnNomDepar = MyBase.Columns("NomDepar")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUni = MyBase.Columns("Uni")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnNomDeparAux = MyBase.Columns("NomDeparAux")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo_Local = New Global.System.Data.DataColumn("Codigo_Local", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Local)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnNomDepar = New Global.System.Data.DataColumn("NomDepar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomDepar)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUni = New Global.System.Data.DataColumn("Uni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUni)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnNomDeparAux = New Global.System.Data.DataColumn("NomDeparAux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomDeparAux)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnDepartamento_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Aux_Combinado)
        End Sub

        Public Function NewDtEspecial33Row() As DtEspecial33Row
            Return CType(Me.NewRow,DtEspecial33Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial33Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial33Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial33RowChanged(Me, New Special33RowChangeEvent(CType(e.Row,DtEspecial33Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial33RowChanging(Me, New Special33RowChangeEvent(CType(e.Row,DtEspecial33Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial33RowDeleted(Me, New Special33RowChangeEvent(CType(e.Row,DtEspecial33Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial33RowDeleting(Me, New Special33RowChangeEvent(CType(e.Row,DtEspecial33Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial33Row(ByVal row As DtEspecial33Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial33Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial33 As DtEspecial33DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial33 = CType(Me.Table,DtEspecial33DataTable)
        End Sub

        Public Property Codigo_Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.Codigo_LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Local' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.Codigo_LocalColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.PLUColumn) = value
            End Set
        End Property

        Public Property NomDepar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.NomDeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomDepar' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.NomDeparColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.DescripcionColumn) = value
            End Set
        End Property

        Public Property Uni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.UniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uni' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.UniColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.DepartamentoColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property NomDeparAux() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.NomDeparAuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomDeparAux' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.NomDeparAuxColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial33.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'DtEspecial33' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial33.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Function IsCodigo_LocalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.Codigo_LocalColumn)
        End Function

        Public Sub SetCodigo_LocalNull()
            Me(Me.tableDtEspecial33.Codigo_LocalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtEspecial33.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomDeparNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.NomDeparColumn)
        End Function

        Public Sub SetNomDeparNull()
            Me(Me.tableDtEspecial33.NomDeparColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial33.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUniNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.UniColumn)
        End Function

        Public Sub SetUniNull()
            Me(Me.tableDtEspecial33.UniColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtEspecial33.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtEspecial33.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomDeparAuxNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.NomDeparAuxColumn)
        End Function

        Public Sub SetNomDeparAuxNull()
            Me(Me.tableDtEspecial33.NomDeparAuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtEspecial33.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamento_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial33.Departamento_Aux_CombinadoColumn)
        End Function

        Public Sub SetDepartamento_Aux_CombinadoNull()
            Me(Me.tableDtEspecial33.Departamento_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special33RowChangeEvent

        Private eventRow As DtEspecial33Row

        Public Sub New(ByVal row As DtEspecial33Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial33Row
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GeneralDataTable = CType(MyBase.Clone,GeneralDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GeneralDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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

    Partial Public Class DtEspecial34DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial34Row)

        Public Event DtEspecial34RowChanging As Special34RowChangeEventHandler

        Public Event DtEspecial34RowChanged As Special34RowChangeEventHandler

        Public Event DtEspecial34RowDeleting As Special34RowChangeEventHandler

        Public Event DtEspecial34RowDeleted As Special34RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial34"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial34Row
            Get
                Return CType(Me.Rows(index),DtEspecial34Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial34Row(ByVal row As DtEspecial34Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial34DataTable = CType(MyBase.Clone,DtEspecial34DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial34DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial34Row() As DtEspecial34Row
            Return CType(Me.NewRow,DtEspecial34Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial34Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial34Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial34RowChanged(Me, New Special34RowChangeEvent(CType(e.Row,DtEspecial34Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial34RowChanging(Me, New Special34RowChangeEvent(CType(e.Row,DtEspecial34Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial34RowDeleted(Me, New Special34RowChangeEvent(CType(e.Row,DtEspecial34Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial34RowDeleting(Me, New Special34RowChangeEvent(CType(e.Row,DtEspecial34Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial34Row(ByVal row As DtEspecial34Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial34Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial34 As DtEspecial34DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial34 = CType(Me.Table,DtEspecial34DataTable)
        End Sub

    End Class

    Partial Public Class Special34RowChangeEvent

        Private eventRow As DtEspecial34Row

        Public Sub New(ByVal row As DtEspecial34Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial34Row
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

    Partial Public Class DtEspecial35DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial35Row)

        Public Event DtEspecial35RowChanging As Special35RowChangeEventHandler

        Public Event DtEspecial35RowChanged As Special35RowChangeEventHandler

        Public Event DtEspecial35RowDeleting As Special35RowChangeEventHandler

        Public Event DtEspecial35RowDeleted As Special35RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial35"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial35Row
            Get
                Return CType(Me.Rows(index),DtEspecial35Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial35Row(ByVal row As DtEspecial35Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial35DataTable = CType(MyBase.Clone,DtEspecial35DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial35DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial35Row() As DtEspecial35Row
            Return CType(Me.NewRow,DtEspecial35Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial35Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial35Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial35RowChanged(Me, New Special35RowChangeEvent(CType(e.Row,DtEspecial35Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial35RowChanging(Me, New Special35RowChangeEvent(CType(e.Row,DtEspecial35Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial35RowDeleted(Me, New Special35RowChangeEvent(CType(e.Row,DtEspecial35Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial35RowDeleting(Me, New Special35RowChangeEvent(CType(e.Row,DtEspecial35Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial35Row(ByVal row As DtEspecial35Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial35Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial35 As DtEspecial35DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial35 = CType(Me.Table,DtEspecial35DataTable)
        End Sub

    End Class

    Partial Public Class Special35RowChangeEvent

        Private eventRow As DtEspecial35Row

        Public Sub New(ByVal row As DtEspecial35Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial35Row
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

    Partial Public Class DtComparativaPLUTicDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtComparativaPLUTicRow)

        Public Event DtComparativaPLUTicRowChanging As ComparativePluTicketRowChangeEventHandler

        Public Event DtComparativaPLUTicRowChanged As ComparativePluTicketRowChangeEventHandler

        Public Event DtComparativaPLUTicRowDeleting As ComparativePluTicketRowChangeEventHandler

        Public Event DtComparativaPLUTicRowDeleted As ComparativePluTicketRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtComparativaPLUTic"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtComparativaPLUTicRow
            Get
                Return CType(Me.Rows(index),DtComparativaPLUTicRow)
            End Get
        End Property

        Public Overloads Sub AddDtComparativaPLUTicRow(ByVal row As DtComparativaPLUTicRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtComparativaPLUTicDataTable = CType(MyBase.Clone,DtComparativaPLUTicDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtComparativaPLUTicDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtComparativaPLUTicRow() As DtComparativaPLUTicRow
            Return CType(Me.NewRow,DtComparativaPLUTicRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtComparativaPLUTicRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtComparativaPLUTicRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtComparativaPLUTicRowChanged(Me, New ComparativePluTicketRowChangeEvent(CType(e.Row,DtComparativaPLUTicRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtComparativaPLUTicRowChanging(Me, New ComparativePluTicketRowChangeEvent(CType(e.Row,DtComparativaPLUTicRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtComparativaPLUTicRowDeleted(Me, New ComparativePluTicketRowChangeEvent(CType(e.Row,DtComparativaPLUTicRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtComparativaPLUTicRowDeleting(Me, New ComparativePluTicketRowChangeEvent(CType(e.Row,DtComparativaPLUTicRow), e.Action))
        End Sub

        Public Sub RemoveDtComparativaPLUTicRow(ByVal row As DtComparativaPLUTicRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtComparativaPLUTicRow
        Inherits Global.System.Data.DataRow

        Private tableDtComparativaPLUTic As DtComparativaPLUTicDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtComparativaPLUTic = CType(Me.Table,DtComparativaPLUTicDataTable)
        End Sub

    End Class

    Partial Public Class ComparativePluTicketRowChangeEvent

        Private eventRow As DtComparativaPLUTicRow

        Public Sub New(ByVal row As DtComparativaPLUTicRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtComparativaPLUTicRow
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

    Partial Public Class DtEspecial36DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial36Row)

        Public Event DtEspecial36RowChanging As Special36RowChangeEventHandler

        Public Event DtEspecial36RowChanged As Special36RowChangeEventHandler

        Public Event DtEspecial36RowDeleting As Special36RowChangeEventHandler

        Public Event DtEspecial36RowDeleted As Special36RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial36"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial36Row
            Get
                Return CType(Me.Rows(index),DtEspecial36Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial36Row(ByVal row As DtEspecial36Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial36DataTable = CType(MyBase.Clone,DtEspecial36DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial36DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial36Row() As DtEspecial36Row
            Return CType(Me.NewRow,DtEspecial36Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial36Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial36Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial36RowChanged(Me, New Special36RowChangeEvent(CType(e.Row,DtEspecial36Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial36RowChanging(Me, New Special36RowChangeEvent(CType(e.Row,DtEspecial36Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial36RowDeleted(Me, New Special36RowChangeEvent(CType(e.Row,DtEspecial36Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial36RowDeleting(Me, New Special36RowChangeEvent(CType(e.Row,DtEspecial36Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial36Row(ByVal row As DtEspecial36Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial36Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial36 As DtEspecial36DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial36 = CType(Me.Table,DtEspecial36DataTable)
        End Sub

    End Class

    Partial Public Class Special36RowChangeEvent

        Private eventRow As DtEspecial36Row

        Public Sub New(ByVal row As DtEspecial36Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial36Row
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

    Partial Public Class DtEspecial39DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial39Row)

        Public Event DtEspecial39RowChanging As Special39RowChangeEventHandler

        Public Event DtEspecial39RowChanged As Special39RowChangeEventHandler

        Public Event DtEspecial39RowDeleting As Special39RowChangeEventHandler

        Public Event DtEspecial39RowDeleted As Special39RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial39"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial39Row
            Get
                Return CType(Me.Rows(index),DtEspecial39Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial39Row(ByVal row As DtEspecial39Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial39DataTable = CType(MyBase.Clone,DtEspecial39DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial39DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial39Row() As DtEspecial39Row
            Return CType(Me.NewRow,DtEspecial39Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial39Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial39Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial39RowChanged(Me, New Special39RowChangeEvent(CType(e.Row,DtEspecial39Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial39RowChanging(Me, New Special39RowChangeEvent(CType(e.Row,DtEspecial39Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial39RowDeleted(Me, New Special39RowChangeEvent(CType(e.Row,DtEspecial39Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial39RowDeleting(Me, New Special39RowChangeEvent(CType(e.Row,DtEspecial39Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial39Row(ByVal row As DtEspecial39Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial39Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial39 As DtEspecial39DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial39 = CType(Me.Table,DtEspecial39DataTable)
        End Sub

    End Class

    Partial Public Class Special39RowChangeEvent

        Private eventRow As DtEspecial39Row

        Public Sub New(ByVal row As DtEspecial39Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial39Row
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

    Partial Public Class DtEspecial40DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial40Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnDescripcionSalon As Global.System.Data.DataColumn

        Public Event DtEspecial40RowChanging As Special40RowChangeEventHandler

        Public Event DtEspecial40RowChanged As Special40RowChangeEventHandler

        Public Event DtEspecial40RowDeleting As Special40RowChangeEventHandler

        Public Event DtEspecial40RowDeleted As Special40RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial40"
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

        Public ReadOnly Property ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComensales
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property NumTicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTic
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property DescripcionSalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionSalon
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial40Row
            Get
                Return CType(Me.Rows(index),DtEspecial40Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial40Row(ByVal row As DtEspecial40Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial40Row(ByVal Terminal As Decimal, ByVal Fecha As Date, ByVal Comensales As Decimal, ByVal Descripcion As String, ByVal NumTic As Decimal, ByVal Total As Decimal, ByVal Salon As Decimal, ByVal DescripcionSalon As String) As DtEspecial40Row
            Dim rowDtEspecial40Row As DtEspecial40Row = CType(Me.NewRow,DtEspecial40Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Fecha, Comensales, Descripcion, NumTic, Total, Salon, DescripcionSalon}
            rowDtEspecial40Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial40Row)
            Return rowDtEspecial40Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial40DataTable = CType(MyBase.Clone,DtEspecial40DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial40DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNumTic = MyBase.Columns("NumTic")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnDescripcionSalon = MyBase.Columns("DescripcionSalon")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnDescripcionSalon = New Global.System.Data.DataColumn("DescripcionSalon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionSalon)
        End Sub

        Public Function NewDtEspecial40Row() As DtEspecial40Row
            Return CType(Me.NewRow,DtEspecial40Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial40Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial40Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial40RowChanged(Me, New Special40RowChangeEvent(CType(e.Row,DtEspecial40Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial40RowChanging(Me, New Special40RowChangeEvent(CType(e.Row,DtEspecial40Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial40RowDeleted(Me, New Special40RowChangeEvent(CType(e.Row,DtEspecial40Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial40RowDeleting(Me, New Special40RowChangeEvent(CType(e.Row,DtEspecial40Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial40Row(ByVal row As DtEspecial40Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial40Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial40 As DtEspecial40DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial40 = CType(Me.Table,DtEspecial40DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial40.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtEspecial40' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial40.TerminalColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial40.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial40' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial40.FechaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial40.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtEspecial40' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial40.ComensalesColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial40.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial40' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial40.DescripcionColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial40.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtEspecial40' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial40.NumTicColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial40.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtEspecial40' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial40.TotalColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial40.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'DtEspecial40' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial40.SalonColumn) = value
            End Set
        End Property

        Public Property DescripcionSalon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial40.DescripcionSalonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionSalon' in table 'DtEspecial40' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial40.DescripcionSalonColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial40.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtEspecial40.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial40.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial40.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial40.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtEspecial40.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial40.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial40.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial40.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtEspecial40.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial40.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtEspecial40.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSalonNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial40.SalonColumn)
        End Function

        Public Sub SetSalonNull()
            Me(Me.tableDtEspecial40.SalonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionSalonNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial40.DescripcionSalonColumn)
        End Function

        Public Sub SetDescripcionSalonNull()
            Me(Me.tableDtEspecial40.DescripcionSalonColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special40RowChangeEvent

        Private eventRow As DtEspecial40Row

        Public Sub New(ByVal row As DtEspecial40Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial40Row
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

    Partial Public Class DtEspecial41DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial41Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnFamilia As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnGrupo As Global.System.Data.DataColumn

        Public Event DtEspecial41RowChanging As Special41RowChangeEventHandler

        Public Event DtEspecial41RowChanged As Special41RowChangeEventHandler

        Public Event DtEspecial41RowDeleting As Special41RowChangeEventHandler

        Public Event DtEspecial41RowDeleted As Special41RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial41"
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

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property FamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilia
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property GrupoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGrupo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial41Row
            Get
                Return CType(Me.Rows(index),DtEspecial41Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial41Row(ByVal row As DtEspecial41Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial41Row(ByVal Terminal As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Total As Decimal, ByVal Familia As Decimal, ByVal Tipo As Decimal, ByVal Grupo As Decimal) As DtEspecial41Row
            Dim rowDtEspecial41Row As DtEspecial41Row = CType(Me.NewRow,DtEspecial41Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Linea, Descripcion, Unidades, Total, Familia, Tipo, Grupo}
            rowDtEspecial41Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial41Row)
            Return rowDtEspecial41Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial41DataTable = CType(MyBase.Clone,DtEspecial41DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial41DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnFamilia = MyBase.Columns("Familia")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnGrupo = MyBase.Columns("Grupo")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnFamilia = New Global.System.Data.DataColumn("Familia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnGrupo = New Global.System.Data.DataColumn("Grupo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrupo)
        End Sub

        Public Function NewDtEspecial41Row() As DtEspecial41Row
            Return CType(Me.NewRow,DtEspecial41Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial41Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial41Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial41RowChanged(Me, New Special41RowChangeEvent(CType(e.Row,DtEspecial41Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial41RowChanging(Me, New Special41RowChangeEvent(CType(e.Row,DtEspecial41Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial41RowDeleted(Me, New Special41RowChangeEvent(CType(e.Row,DtEspecial41Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial41RowDeleting(Me, New Special41RowChangeEvent(CType(e.Row,DtEspecial41Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial41Row(ByVal row As DtEspecial41Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial41Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial41 As DtEspecial41DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial41 = CType(Me.Table,DtEspecial41DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial41.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtEspecial41' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial41.TerminalColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial41.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DtEspecial41' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial41.LineaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial41.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial41' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial41.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial41.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecial41' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial41.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial41.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtEspecial41' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial41.TotalColumn) = value
            End Set
        End Property

        Public Property Familia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial41.FamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Familia' in table 'DtEspecial41' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial41.FamiliaColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial41.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtEspecial41' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial41.TipoColumn) = value
            End Set
        End Property

        Public Property Grupo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial41.GrupoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Grupo' in table 'DtEspecial41' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial41.GrupoColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial41.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtEspecial41.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial41.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDtEspecial41.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial41.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial41.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial41.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecial41.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial41.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtEspecial41.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial41.FamiliaColumn)
        End Function

        Public Sub SetFamiliaNull()
            Me(Me.tableDtEspecial41.FamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial41.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtEspecial41.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsGrupoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial41.GrupoColumn)
        End Function

        Public Sub SetGrupoNull()
            Me(Me.tableDtEspecial41.GrupoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special41RowChangeEvent

        Private eventRow As DtEspecial41Row

        Public Sub New(ByVal row As DtEspecial41Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial41Row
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

    Partial Public Class DtEspecial42DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial42Row)

        Public Event DtEspecial42RowChanging As Special42RowChangeEventHandler

        Public Event DtEspecial42RowChanged As Special42RowChangeEventHandler

        Public Event DtEspecial42RowDeleting As Special42RowChangeEventHandler

        Public Event DtEspecial42RowDeleted As Special42RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial42"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial42Row
            Get
                Return CType(Me.Rows(index),DtEspecial42Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial42Row(ByVal row As DtEspecial42Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial42DataTable = CType(MyBase.Clone,DtEspecial42DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial42DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial42Row() As DtEspecial42Row
            Return CType(Me.NewRow,DtEspecial42Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial42Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial42Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial42RowChanged(Me, New Special42RowChangeEvent(CType(e.Row,DtEspecial42Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial42RowChanging(Me, New Special42RowChangeEvent(CType(e.Row,DtEspecial42Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial42RowDeleted(Me, New Special42RowChangeEvent(CType(e.Row,DtEspecial42Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial42RowDeleting(Me, New Special42RowChangeEvent(CType(e.Row,DtEspecial42Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial42Row(ByVal row As DtEspecial42Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial42Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial42 As DtEspecial42DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial42 = CType(Me.Table,DtEspecial42DataTable)
        End Sub

    End Class

    Partial Public Class Special42RowChangeEvent

        Private eventRow As DtEspecial42Row

        Public Sub New(ByVal row As DtEspecial42Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial42Row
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

    Partial Public Class DtEspecial44DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial44Row)

        Public Event DtEspecial44RowChanging As Special44RowChangeEventHandler

        Public Event DtEspecial44RowChanged As Special44RowChangeEventHandler

        Public Event DtEspecial44RowDeleting As Special44RowChangeEventHandler

        Public Event DtEspecial44RowDeleted As Special44RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial44"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial44Row
            Get
                Return CType(Me.Rows(index),DtEspecial44Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial44Row(ByVal row As DtEspecial44Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial44DataTable = CType(MyBase.Clone,DtEspecial44DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial44DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial44Row() As DtEspecial44Row
            Return CType(Me.NewRow,DtEspecial44Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial44Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial44Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial44RowChanged(Me, New Special44RowChangeEvent(CType(e.Row,DtEspecial44Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial44RowChanging(Me, New Special44RowChangeEvent(CType(e.Row,DtEspecial44Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial44RowDeleted(Me, New Special44RowChangeEvent(CType(e.Row,DtEspecial44Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial44RowDeleting(Me, New Special44RowChangeEvent(CType(e.Row,DtEspecial44Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial44Row(ByVal row As DtEspecial44Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial44Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial44 As DtEspecial44DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial44 = CType(Me.Table,DtEspecial44DataTable)
        End Sub

    End Class

    Partial Public Class Special44RowChangeEvent

        Private eventRow As DtEspecial44Row

        Public Sub New(ByVal row As DtEspecial44Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial44Row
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

    Partial Public Class DtEspecial47DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial47Row)

        Public Event DtEspecial47RowChanging As Special47RowChangeEventHandler

        Public Event DtEspecial47RowChanged As Special47RowChangeEventHandler

        Public Event DtEspecial47RowDeleting As Special47RowChangeEventHandler

        Public Event DtEspecial47RowDeleted As Special47RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial47"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial47Row
            Get
                Return CType(Me.Rows(index),DtEspecial47Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial47Row(ByVal row As DtEspecial47Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial47DataTable = CType(MyBase.Clone,DtEspecial47DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial47DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial47Row() As DtEspecial47Row
            Return CType(Me.NewRow,DtEspecial47Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial47Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial47Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial47RowChanged(Me, New Special47RowChangeEvent(CType(e.Row,DtEspecial47Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial47RowChanging(Me, New Special47RowChangeEvent(CType(e.Row,DtEspecial47Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial47RowDeleted(Me, New Special47RowChangeEvent(CType(e.Row,DtEspecial47Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial47RowDeleting(Me, New Special47RowChangeEvent(CType(e.Row,DtEspecial47Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial47Row(ByVal row As DtEspecial47Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial47Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial47 As DtEspecial47DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial47 = CType(Me.Table,DtEspecial47DataTable)
        End Sub

    End Class

    Partial Public Class Special47RowChangeEvent

        Private eventRow As DtEspecial47Row

        Public Sub New(ByVal row As DtEspecial47Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial47Row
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

    Partial Public Class DtEspecial48DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial48Row)

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnNom_Depar As Global.System.Data.DataColumn

        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn

        Private columnNom_Depar_Aux As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnImporte_IVA As Global.System.Data.DataColumn

        Private columnIVA As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn

        Public Event DtEspecial48RowChanging As Special48RowChangeEventHandler

        Public Event DtEspecial48RowChanged As Special48RowChangeEventHandler

        Public Event DtEspecial48RowDeleting As Special48RowChangeEventHandler

        Public Event DtEspecial48RowDeleted As Special48RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial48"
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

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Importe_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA
            End Get
        End Property

        Public ReadOnly Property IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA
            End Get
        End Property

        Public ReadOnly Property Total_Base_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Base_Comb_Real_Linea
            End Get
        End Property

        Public ReadOnly Property Total_Aux_Comb_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Aux_Comb_Real_Linea
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial48Row
            Get
                Return CType(Me.Rows(index),DtEspecial48Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial48Row(ByVal row As DtEspecial48Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial48Row(ByVal Departamento As Decimal, ByVal Nom_Depar As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal Nom_Depar_Aux As String, ByVal Unidades As Decimal, ByVal Total_Real_Linea As Decimal, ByVal Importe_IVA As Decimal, ByVal IVA As Decimal, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal) As DtEspecial48Row
            Dim rowDtEspecial48Row As DtEspecial48Row = CType(Me.NewRow,DtEspecial48Row)
            Dim columnValuesArray() As Object = New Object() {Departamento, Nom_Depar, Departamento_Aux_Combinado, Nom_Depar_Aux, Unidades, Total_Real_Linea, Importe_IVA, IVA, Total_Base_Comb_Real_Linea, Total_Aux_Comb_Real_Linea}
            rowDtEspecial48Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial48Row)
            Return rowDtEspecial48Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial48DataTable = CType(MyBase.Clone,DtEspecial48DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial48DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnNom_Depar = MyBase.Columns("Nom_Depar")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnNom_Depar_Aux = MyBase.Columns("Nom_Depar_Aux")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnImporte_IVA = MyBase.Columns("Importe_IVA")
            Me.columnIVA = MyBase.Columns("IVA")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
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
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnImporte_IVA = New Global.System.Data.DataColumn("Importe_IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA)
            Me.columnIVA = New Global.System.Data.DataColumn("IVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
        End Sub

        Public Function NewDtEspecial48Row() As DtEspecial48Row
            Return CType(Me.NewRow,DtEspecial48Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial48Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial48Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial48RowChanged(Me, New Special48RowChangeEvent(CType(e.Row,DtEspecial48Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial48RowChanging(Me, New Special48RowChangeEvent(CType(e.Row,DtEspecial48Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial48RowDeleted(Me, New Special48RowChangeEvent(CType(e.Row,DtEspecial48Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial48RowDeleting(Me, New Special48RowChangeEvent(CType(e.Row,DtEspecial48Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial48Row(ByVal row As DtEspecial48Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial48Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial48 As DtEspecial48DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial48 = CType(Me.Table,DtEspecial48DataTable)
        End Sub

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Nom_Depar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.Nom_DeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Depar' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.Nom_DeparColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Nom_Depar_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.Nom_Depar_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Depar_Aux' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.Nom_Depar_AuxColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Importe_IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.Importe_IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.Importe_IVAColumn) = value
            End Set
        End Property

        Public Property IVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.IVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.IVAColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.Total_Base_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Real_Linea' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.Total_Base_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48.Total_Aux_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Real_Linea' in table 'DtEspecial48' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48.Total_Aux_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtEspecial48.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNom_DeparNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.Nom_DeparColumn)
        End Function

        Public Sub SetNom_DeparNull()
            Me(Me.tableDtEspecial48.Nom_DeparColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamento_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.Departamento_Aux_CombinadoColumn)
        End Function

        Public Sub SetDepartamento_Aux_CombinadoNull()
            Me(Me.tableDtEspecial48.Departamento_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNom_Depar_AuxNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.Nom_Depar_AuxColumn)
        End Function

        Public Sub SetNom_Depar_AuxNull()
            Me(Me.tableDtEspecial48.Nom_Depar_AuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtEspecial48.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtEspecial48.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVANull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.Importe_IVAColumn)
        End Function

        Public Sub SetImporte_IVANull()
            Me(Me.tableDtEspecial48.Importe_IVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVANull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.IVAColumn)
        End Function

        Public Sub SetIVANull()
            Me(Me.tableDtEspecial48.IVAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.Total_Base_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Real_LineaNull()
            Me(Me.tableDtEspecial48.Total_Base_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48.Total_Aux_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Real_LineaNull()
            Me(Me.tableDtEspecial48.Total_Aux_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special48RowChangeEvent

        Private eventRow As DtEspecial48Row

        Public Sub New(ByVal row As DtEspecial48Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial48Row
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

    Partial Public Class DtEspecial47GestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial47GestionRow)

        Public Event DtEspecial47GestionRowChanging As Special47ManagementRowChangeEventHandler

        Public Event DtEspecial47GestionRowChanged As Special47ManagementRowChangeEventHandler

        Public Event DtEspecial47GestionRowDeleting As Special47ManagementRowChangeEventHandler

        Public Event DtEspecial47GestionRowDeleted As Special47ManagementRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial47Gestion"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial47GestionRow
            Get
                Return CType(Me.Rows(index),DtEspecial47GestionRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial47GestionRow(ByVal row As DtEspecial47GestionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial47GestionDataTable = CType(MyBase.Clone,DtEspecial47GestionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial47GestionDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial47GestionRow() As DtEspecial47GestionRow
            Return CType(Me.NewRow,DtEspecial47GestionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial47GestionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial47GestionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial47GestionRowChanged(Me, New Special47ManagementRowChangeEvent(CType(e.Row,DtEspecial47GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial47GestionRowChanging(Me, New Special47ManagementRowChangeEvent(CType(e.Row,DtEspecial47GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial47GestionRowDeleted(Me, New Special47ManagementRowChangeEvent(CType(e.Row,DtEspecial47GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial47GestionRowDeleting(Me, New Special47ManagementRowChangeEvent(CType(e.Row,DtEspecial47GestionRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial47GestionRow(ByVal row As DtEspecial47GestionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial47GestionRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial47Gestion As DtEspecial47GestionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial47Gestion = CType(Me.Table,DtEspecial47GestionDataTable)
        End Sub

    End Class

    Partial Public Class Special47ManagementRowChangeEvent

        Private eventRow As DtEspecial47GestionRow

        Public Sub New(ByVal row As DtEspecial47GestionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial47GestionRow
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

    Partial Public Class DtEspecial48GestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial48GestionRow)

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        Private columnNom_Depar As Global.System.Data.DataColumn

        Private columnUni As Global.System.Data.DataColumn

        Private columnTotalGeneral As Global.System.Data.DataColumn

        Public Event DtEspecial48GestionRowChanging As Special48ManagementRowChangeEventHandler

        Public Event DtEspecial48GestionRowChanged As Special48ManagementRowChangeEventHandler

        Public Event DtEspecial48GestionRowDeleting As Special48ManagementRowChangeEventHandler

        Public Event DtEspecial48GestionRowDeleted As Special48ManagementRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial48Gestion"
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

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        Public ReadOnly Property Nom_DeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNom_Depar
            End Get
        End Property

        Public ReadOnly Property UniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUni
            End Get
        End Property

        Public ReadOnly Property TotalGeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalGeneral
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial48GestionRow
            Get
                Return CType(Me.Rows(index),DtEspecial48GestionRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial48GestionRow(ByVal row As DtEspecial48GestionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial48GestionRow(ByVal Cod_Depto_Venta As Decimal, ByVal Nom_Depar As String, ByVal Uni As Decimal, ByVal TotalGeneral As Decimal) As DtEspecial48GestionRow
            Dim rowDtEspecial48GestionRow As DtEspecial48GestionRow = CType(Me.NewRow,DtEspecial48GestionRow)
            Dim columnValuesArray() As Object = New Object() {Cod_Depto_Venta, Nom_Depar, Uni, TotalGeneral}
            rowDtEspecial48GestionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial48GestionRow)
            Return rowDtEspecial48GestionRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial48GestionDataTable = CType(MyBase.Clone,DtEspecial48GestionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial48GestionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
            Me.columnNom_Depar = MyBase.Columns("Nom_Depar")
            Me.columnUni = MyBase.Columns("Uni")
            Me.columnTotalGeneral = MyBase.Columns("TotalGeneral")
        End Sub

        Private Sub InitClass()
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnNom_Depar = New Global.System.Data.DataColumn("Nom_Depar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNom_Depar)
            Me.columnUni = New Global.System.Data.DataColumn("Uni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUni)
            Me.columnTotalGeneral = New Global.System.Data.DataColumn("TotalGeneral", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGeneral)
        End Sub

        Public Function NewDtEspecial48GestionRow() As DtEspecial48GestionRow
            Return CType(Me.NewRow,DtEspecial48GestionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial48GestionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial48GestionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial48GestionRowChanged(Me, New Special48ManagementRowChangeEvent(CType(e.Row,DtEspecial48GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial48GestionRowChanging(Me, New Special48ManagementRowChangeEvent(CType(e.Row,DtEspecial48GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial48GestionRowDeleted(Me, New Special48ManagementRowChangeEvent(CType(e.Row,DtEspecial48GestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial48GestionRowDeleting(Me, New Special48ManagementRowChangeEvent(CType(e.Row,DtEspecial48GestionRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial48GestionRow(ByVal row As DtEspecial48GestionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial48GestionRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial48Gestion As DtEspecial48GestionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial48Gestion = CType(Me.Table,DtEspecial48GestionDataTable)
        End Sub

        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Gestion.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'DtEspecial48Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Gestion.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        Public Property Nom_Depar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Gestion.Nom_DeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nom_Depar' in table 'DtEspecial48Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Gestion.Nom_DeparColumn) = value
            End Set
        End Property

        Public Property Uni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Gestion.UniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uni' in table 'DtEspecial48Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Gestion.UniColumn) = value
            End Set
        End Property

        Public Property TotalGeneral() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Gestion.TotalGeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalGeneral' in table 'DtEspecial48Gestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Gestion.TotalGeneralColumn) = value
            End Set
        End Property

        Public Function IsCod_Depto_VentaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Gestion.Cod_Depto_VentaColumn)
        End Function

        Public Sub SetCod_Depto_VentaNull()
            Me(Me.tableDtEspecial48Gestion.Cod_Depto_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNom_DeparNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Gestion.Nom_DeparColumn)
        End Function

        Public Sub SetNom_DeparNull()
            Me(Me.tableDtEspecial48Gestion.Nom_DeparColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUniNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Gestion.UniColumn)
        End Function

        Public Sub SetUniNull()
            Me(Me.tableDtEspecial48Gestion.UniColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalGeneralNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Gestion.TotalGeneralColumn)
        End Function

        Public Sub SetTotalGeneralNull()
            Me(Me.tableDtEspecial48Gestion.TotalGeneralColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special48ManagementRowChangeEvent

        Private eventRow As DtEspecial48GestionRow

        Public Sub New(ByVal row As DtEspecial48GestionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial48GestionRow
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

    Partial Public Class DtEspecial48IvaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial48IvaRow)

        Private columnPorcen_Iva1 As Global.System.Data.DataColumn

        Private columnImpor1 As Global.System.Data.DataColumn

        Private columnPorcen_Iva2 As Global.System.Data.DataColumn

        Private columnImpor2 As Global.System.Data.DataColumn

        Private columnPorcen_Iva3 As Global.System.Data.DataColumn

        Private columnImpor3 As Global.System.Data.DataColumn

        Private columnPorcen_Iva4 As Global.System.Data.DataColumn

        Private columnImpor4 As Global.System.Data.DataColumn

        Private columnPorcen_Iva5 As Global.System.Data.DataColumn

        Private columnImpor5 As Global.System.Data.DataColumn

        Public Event DtEspecial48IvaRowChanging As Special48VatRowChangeEventHandler

        Public Event DtEspecial48IvaRowChanged As Special48VatRowChangeEventHandler

        Public Event DtEspecial48IvaRowDeleting As Special48VatRowChangeEventHandler

        Public Event DtEspecial48IvaRowDeleted As Special48VatRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial48Iva"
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

        Public ReadOnly Property Porcen_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva1
            End Get
        End Property

        Public ReadOnly Property Impor1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor1
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva2
            End Get
        End Property

        Public ReadOnly Property Impor2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor2
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva3
            End Get
        End Property

        Public ReadOnly Property Impor3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor3
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva4
            End Get
        End Property

        Public ReadOnly Property Impor4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor4
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva5
            End Get
        End Property

        Public ReadOnly Property Impor5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial48IvaRow
            Get
                Return CType(Me.Rows(index),DtEspecial48IvaRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial48IvaRow(ByVal row As DtEspecial48IvaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial48IvaRow(ByVal Porcen_Iva1 As Decimal, ByVal Impor1 As Decimal, ByVal Porcen_Iva2 As Decimal, ByVal Impor2 As Decimal, ByVal Porcen_Iva3 As Decimal, ByVal Impor3 As Decimal, ByVal Porcen_Iva4 As Decimal, ByVal Impor4 As Decimal, ByVal Porcen_Iva5 As Decimal, ByVal Impor5 As Decimal) As DtEspecial48IvaRow
            Dim rowDtEspecial48IvaRow As DtEspecial48IvaRow = CType(Me.NewRow,DtEspecial48IvaRow)
            Dim columnValuesArray() As Object = New Object() {Porcen_Iva1, Impor1, Porcen_Iva2, Impor2, Porcen_Iva3, Impor3, Porcen_Iva4, Impor4, Porcen_Iva5, Impor5}
            rowDtEspecial48IvaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial48IvaRow)
            Return rowDtEspecial48IvaRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial48IvaDataTable = CType(MyBase.Clone,DtEspecial48IvaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial48IvaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPorcen_Iva1 = MyBase.Columns("Porcen_Iva1")
            Me.columnImpor1 = MyBase.Columns("Impor1")
            Me.columnPorcen_Iva2 = MyBase.Columns("Porcen_Iva2")
            Me.columnImpor2 = MyBase.Columns("Impor2")
            Me.columnPorcen_Iva3 = MyBase.Columns("Porcen_Iva3")
            Me.columnImpor3 = MyBase.Columns("Impor3")
            Me.columnPorcen_Iva4 = MyBase.Columns("Porcen_Iva4")
            Me.columnImpor4 = MyBase.Columns("Impor4")
            Me.columnPorcen_Iva5 = MyBase.Columns("Porcen_Iva5")
            Me.columnImpor5 = MyBase.Columns("Impor5")
        End Sub

        Private Sub InitClass()
            Me.columnPorcen_Iva1 = New Global.System.Data.DataColumn("Porcen_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva1)
            Me.columnImpor1 = New Global.System.Data.DataColumn("Impor1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor1)
            Me.columnPorcen_Iva2 = New Global.System.Data.DataColumn("Porcen_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva2)
            Me.columnImpor2 = New Global.System.Data.DataColumn("Impor2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor2)
            Me.columnPorcen_Iva3 = New Global.System.Data.DataColumn("Porcen_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva3)
            Me.columnImpor3 = New Global.System.Data.DataColumn("Impor3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor3)
            Me.columnPorcen_Iva4 = New Global.System.Data.DataColumn("Porcen_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva4)
            Me.columnImpor4 = New Global.System.Data.DataColumn("Impor4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor4)
            Me.columnPorcen_Iva5 = New Global.System.Data.DataColumn("Porcen_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva5)
            Me.columnImpor5 = New Global.System.Data.DataColumn("Impor5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor5)
        End Sub

        Public Function NewDtEspecial48IvaRow() As DtEspecial48IvaRow
            Return CType(Me.NewRow,DtEspecial48IvaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial48IvaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial48IvaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial48IvaRowChanged(Me, New Special48VatRowChangeEvent(CType(e.Row,DtEspecial48IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial48IvaRowChanging(Me, New Special48VatRowChangeEvent(CType(e.Row,DtEspecial48IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial48IvaRowDeleted(Me, New Special48VatRowChangeEvent(CType(e.Row,DtEspecial48IvaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial48IvaRowDeleting(Me, New Special48VatRowChangeEvent(CType(e.Row,DtEspecial48IvaRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial48IvaRow(ByVal row As DtEspecial48IvaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial48IvaRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial48Iva As DtEspecial48IvaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial48Iva = CType(Me.Table,DtEspecial48IvaDataTable)
        End Sub

        Public Property Porcen_Iva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Porcen_Iva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva1' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Porcen_Iva1Column) = value
            End Set
        End Property

        Public Property Impor1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Impor1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor1' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Impor1Column) = value
            End Set
        End Property

        Public Property Porcen_Iva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Porcen_Iva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva2' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Porcen_Iva2Column) = value
            End Set
        End Property

        Public Property Impor2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Impor2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor2' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Impor2Column) = value
            End Set
        End Property

        Public Property Porcen_Iva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Porcen_Iva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva3' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Porcen_Iva3Column) = value
            End Set
        End Property

        Public Property Impor3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Impor3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor3' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Impor3Column) = value
            End Set
        End Property

        Public Property Porcen_Iva4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Porcen_Iva4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva4' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Porcen_Iva4Column) = value
            End Set
        End Property

        Public Property Impor4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Impor4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor4' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Impor4Column) = value
            End Set
        End Property

        Public Property Porcen_Iva5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Porcen_Iva5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva5' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Porcen_Iva5Column) = value
            End Set
        End Property

        Public Property Impor5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48Iva.Impor5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor5' in table 'DtEspecial48Iva' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48Iva.Impor5Column) = value
            End Set
        End Property

        Public Function IsPorcen_Iva1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Porcen_Iva1Column)
        End Function

        Public Sub SetPorcen_Iva1Null()
            Me(Me.tableDtEspecial48Iva.Porcen_Iva1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Impor1Column)
        End Function

        Public Sub SetImpor1Null()
            Me(Me.tableDtEspecial48Iva.Impor1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva2Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Porcen_Iva2Column)
        End Function

        Public Sub SetPorcen_Iva2Null()
            Me(Me.tableDtEspecial48Iva.Porcen_Iva2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor2Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Impor2Column)
        End Function

        Public Sub SetImpor2Null()
            Me(Me.tableDtEspecial48Iva.Impor2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva3Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Porcen_Iva3Column)
        End Function

        Public Sub SetPorcen_Iva3Null()
            Me(Me.tableDtEspecial48Iva.Porcen_Iva3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor3Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Impor3Column)
        End Function

        Public Sub SetImpor3Null()
            Me(Me.tableDtEspecial48Iva.Impor3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva4Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Porcen_Iva4Column)
        End Function

        Public Sub SetPorcen_Iva4Null()
            Me(Me.tableDtEspecial48Iva.Porcen_Iva4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor4Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Impor4Column)
        End Function

        Public Sub SetImpor4Null()
            Me(Me.tableDtEspecial48Iva.Impor4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva5Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Porcen_Iva5Column)
        End Function

        Public Sub SetPorcen_Iva5Null()
            Me(Me.tableDtEspecial48Iva.Porcen_Iva5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor5Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48Iva.Impor5Column)
        End Function

        Public Sub SetImpor5Null()
            Me(Me.tableDtEspecial48Iva.Impor5Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special48VatRowChangeEvent

        Private eventRow As DtEspecial48IvaRow

        Public Sub New(ByVal row As DtEspecial48IvaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial48IvaRow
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

    Partial Public Class DtEspecial48IvaGesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial48IvaGesRow)

        Private columnTotal As Global.System.Data.DataColumn

        Private columnImpor1 As Global.System.Data.DataColumn

        Private columnImpor2 As Global.System.Data.DataColumn

        Private columnImpor3 As Global.System.Data.DataColumn

        Private columnImpor4 As Global.System.Data.DataColumn

        Private columnImpor5 As Global.System.Data.DataColumn

        Private columnPorcen_Iva1 As Global.System.Data.DataColumn

        Private columnPorcen_Iva2 As Global.System.Data.DataColumn

        Private columnPorcen_Iva3 As Global.System.Data.DataColumn

        Private columnPorcen_Iva4 As Global.System.Data.DataColumn

        Private columnPorcen_Iva5 As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Comercial As Global.System.Data.DataColumn

        Public Event DtEspecial48IvaGesRowChanging As Special48VatManagementRowChangeEventHandler

        Public Event DtEspecial48IvaGesRowChanged As Special48VatManagementRowChangeEventHandler

        Public Event DtEspecial48IvaGesRowDeleting As Special48VatManagementRowChangeEventHandler

        Public Event DtEspecial48IvaGesRowDeleted As Special48VatManagementRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial48IvaGes"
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

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Impor1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor1
            End Get
        End Property

        Public ReadOnly Property Impor2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor2
            End Get
        End Property

        Public ReadOnly Property Impor3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor3
            End Get
        End Property

        Public ReadOnly Property Impor4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor4
            End Get
        End Property

        Public ReadOnly Property Impor5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpor5
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva1
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva2
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva3
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva4
            End Get
        End Property

        Public ReadOnly Property Porcen_Iva5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva5
            End Get
        End Property

        Public ReadOnly Property Codigo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Comercial
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial48IvaGesRow
            Get
                Return CType(Me.Rows(index),DtEspecial48IvaGesRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial48IvaGesRow(ByVal row As DtEspecial48IvaGesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial48IvaGesRow(ByVal Total As Decimal, ByVal Impor1 As Decimal, ByVal Impor2 As Decimal, ByVal Impor3 As Decimal, ByVal Impor4 As Decimal, ByVal Impor5 As Decimal, ByVal Porcen_Iva1 As Decimal, ByVal Porcen_Iva2 As Decimal, ByVal Porcen_Iva3 As Decimal, ByVal Porcen_Iva4 As Decimal, ByVal Porcen_Iva5 As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Comercial As String) As DtEspecial48IvaGesRow
            Dim rowDtEspecial48IvaGesRow As DtEspecial48IvaGesRow = CType(Me.NewRow,DtEspecial48IvaGesRow)
            Dim columnValuesArray() As Object = New Object() {Total, Impor1, Impor2, Impor3, Impor4, Impor5, Porcen_Iva1, Porcen_Iva2, Porcen_Iva3, Porcen_Iva4, Porcen_Iva5, Codigo_Cliente, Nombre_Comercial}
            rowDtEspecial48IvaGesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial48IvaGesRow)
            Return rowDtEspecial48IvaGesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial48IvaGesDataTable = CType(MyBase.Clone,DtEspecial48IvaGesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial48IvaGesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnImpor1 = MyBase.Columns("Impor1")
            Me.columnImpor2 = MyBase.Columns("Impor2")
            Me.columnImpor3 = MyBase.Columns("Impor3")
            Me.columnImpor4 = MyBase.Columns("Impor4")
            Me.columnImpor5 = MyBase.Columns("Impor5")
            Me.columnPorcen_Iva1 = MyBase.Columns("Porcen_Iva1")
            Me.columnPorcen_Iva2 = MyBase.Columns("Porcen_Iva2")
            Me.columnPorcen_Iva3 = MyBase.Columns("Porcen_Iva3")
            Me.columnPorcen_Iva4 = MyBase.Columns("Porcen_Iva4")
            Me.columnPorcen_Iva5 = MyBase.Columns("Porcen_Iva5")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Comercial = MyBase.Columns("Nombre_Comercial")
        End Sub

        Private Sub InitClass()
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnImpor1 = New Global.System.Data.DataColumn("Impor1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor1)
            Me.columnImpor2 = New Global.System.Data.DataColumn("Impor2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor2)
            Me.columnImpor3 = New Global.System.Data.DataColumn("Impor3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor3)
            Me.columnImpor4 = New Global.System.Data.DataColumn("Impor4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor4)
            Me.columnImpor5 = New Global.System.Data.DataColumn("Impor5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpor5)
            Me.columnPorcen_Iva1 = New Global.System.Data.DataColumn("Porcen_Iva1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva1)
            Me.columnPorcen_Iva2 = New Global.System.Data.DataColumn("Porcen_Iva2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva2)
            Me.columnPorcen_Iva3 = New Global.System.Data.DataColumn("Porcen_Iva3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva3)
            Me.columnPorcen_Iva4 = New Global.System.Data.DataColumn("Porcen_Iva4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva4)
            Me.columnPorcen_Iva5 = New Global.System.Data.DataColumn("Porcen_Iva5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva5)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Comercial = New Global.System.Data.DataColumn("Nombre_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Comercial)
        End Sub

        Public Function NewDtEspecial48IvaGesRow() As DtEspecial48IvaGesRow
            Return CType(Me.NewRow,DtEspecial48IvaGesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial48IvaGesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial48IvaGesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial48IvaGesRowChanged(Me, New Special48VatManagementRowChangeEvent(CType(e.Row,DtEspecial48IvaGesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial48IvaGesRowChanging(Me, New Special48VatManagementRowChangeEvent(CType(e.Row,DtEspecial48IvaGesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial48IvaGesRowDeleted(Me, New Special48VatManagementRowChangeEvent(CType(e.Row,DtEspecial48IvaGesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial48IvaGesRowDeleting(Me, New Special48VatManagementRowChangeEvent(CType(e.Row,DtEspecial48IvaGesRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial48IvaGesRow(ByVal row As DtEspecial48IvaGesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial48IvaGesRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial48IvaGes As DtEspecial48IvaGesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial48IvaGes = CType(Me.Table,DtEspecial48IvaGesDataTable)
        End Sub

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.TotalColumn) = value
            End Set
        End Property

        Public Property Impor1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Impor1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor1' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Impor1Column) = value
            End Set
        End Property

        Public Property Impor2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Impor2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor2' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Impor2Column) = value
            End Set
        End Property

        Public Property Impor3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Impor3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor3' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Impor3Column) = value
            End Set
        End Property

        Public Property Impor4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Impor4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor4' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Impor4Column) = value
            End Set
        End Property

        Public Property Impor5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Impor5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impor5' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Impor5Column) = value
            End Set
        End Property

        Public Property Porcen_Iva1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Porcen_Iva1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva1' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Porcen_Iva1Column) = value
            End Set
        End Property

        Public Property Porcen_Iva2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Porcen_Iva2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva2' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Porcen_Iva2Column) = value
            End Set
        End Property

        Public Property Porcen_Iva3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Porcen_Iva3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva3' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Porcen_Iva3Column) = value
            End Set
        End Property

        Public Property Porcen_Iva4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Porcen_Iva4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva4' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Porcen_Iva4Column) = value
            End Set
        End Property

        Public Property Porcen_Iva5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Porcen_Iva5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva5' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Porcen_Iva5Column) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial48IvaGes.Nombre_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Comercial' in table 'DtEspecial48IvaGes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial48IvaGes.Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtEspecial48IvaGes.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Impor1Column)
        End Function

        Public Sub SetImpor1Null()
            Me(Me.tableDtEspecial48IvaGes.Impor1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor2Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Impor2Column)
        End Function

        Public Sub SetImpor2Null()
            Me(Me.tableDtEspecial48IvaGes.Impor2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor3Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Impor3Column)
        End Function

        Public Sub SetImpor3Null()
            Me(Me.tableDtEspecial48IvaGes.Impor3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor4Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Impor4Column)
        End Function

        Public Sub SetImpor4Null()
            Me(Me.tableDtEspecial48IvaGes.Impor4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpor5Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Impor5Column)
        End Function

        Public Sub SetImpor5Null()
            Me(Me.tableDtEspecial48IvaGes.Impor5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva1Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Porcen_Iva1Column)
        End Function

        Public Sub SetPorcen_Iva1Null()
            Me(Me.tableDtEspecial48IvaGes.Porcen_Iva1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva2Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Porcen_Iva2Column)
        End Function

        Public Sub SetPorcen_Iva2Null()
            Me(Me.tableDtEspecial48IvaGes.Porcen_Iva2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva3Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Porcen_Iva3Column)
        End Function

        Public Sub SetPorcen_Iva3Null()
            Me(Me.tableDtEspecial48IvaGes.Porcen_Iva3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva4Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Porcen_Iva4Column)
        End Function

        Public Sub SetPorcen_Iva4Null()
            Me(Me.tableDtEspecial48IvaGes.Porcen_Iva4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_Iva5Null() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Porcen_Iva5Column)
        End Function

        Public Sub SetPorcen_Iva5Null()
            Me(Me.tableDtEspecial48IvaGes.Porcen_Iva5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtEspecial48IvaGes.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ComercialNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial48IvaGes.Nombre_ComercialColumn)
        End Function

        Public Sub SetNombre_ComercialNull()
            Me(Me.tableDtEspecial48IvaGes.Nombre_ComercialColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special48VatManagementRowChangeEvent

        Private eventRow As DtEspecial48IvaGesRow

        Public Sub New(ByVal row As DtEspecial48IvaGesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial48IvaGesRow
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

        Public Event DtHorasRowChanging As HoursRowChangeEventHandler

        Public Event DtHorasRowChanged As HoursRowChangeEventHandler

        Public Event DtHorasRowDeleting As HoursRowChangeEventHandler

        Public Event DtHorasRowDeleted As HoursRowChangeEventHandler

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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtHorasDataTable = CType(MyBase.Clone,DtHorasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtHorasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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
            RaiseEvent DtHorasRowChanged(Me, New HoursRowChangeEvent(CType(e.Row,DtHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtHorasRowChanging(Me, New HoursRowChangeEvent(CType(e.Row,DtHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtHorasRowDeleted(Me, New HoursRowChangeEvent(CType(e.Row,DtHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtHorasRowDeleting(Me, New HoursRowChangeEvent(CType(e.Row,DtHorasRow), e.Action))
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

    End Class

    Partial Public Class HoursRowChangeEvent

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

    Partial Public Class DtEspecil57DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecil57Row)

        Public Event DtEspecil57RowChanging As Special57RowChangeEventHandler

        Public Event DtEspecil57RowChanged As Special57RowChangeEventHandler

        Public Event DtEspecil57RowDeleting As Special57RowChangeEventHandler

        Public Event DtEspecil57RowDeleted As Special57RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecil57"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecil57Row
            Get
                Return CType(Me.Rows(index),DtEspecil57Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecil57Row(ByVal row As DtEspecil57Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecil57DataTable = CType(MyBase.Clone,DtEspecil57DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecil57DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecil57Row() As DtEspecil57Row
            Return CType(Me.NewRow,DtEspecil57Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecil57Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecil57Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecil57RowChanged(Me, New Special57RowChangeEvent(CType(e.Row,DtEspecil57Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecil57RowChanging(Me, New Special57RowChangeEvent(CType(e.Row,DtEspecil57Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecil57RowDeleted(Me, New Special57RowChangeEvent(CType(e.Row,DtEspecil57Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecil57RowDeleting(Me, New Special57RowChangeEvent(CType(e.Row,DtEspecil57Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecil57Row(ByVal row As DtEspecil57Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecil57Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecil57 As DtEspecil57DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecil57 = CType(Me.Table,DtEspecil57DataTable)
        End Sub

    End Class

    Partial Public Class Special57RowChangeEvent

        Private eventRow As DtEspecil57Row

        Public Sub New(ByVal row As DtEspecil57Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecil57Row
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

    Partial Public Class DtEspecial62DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial62Row)

        Private columnTurno As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Public Event DtEspecial62RowChanging As Special62RowChangeEventHandler

        Public Event DtEspecial62RowChanged As Special62RowChangeEventHandler

        Public Event DtEspecial62RowDeleting As Special62RowChangeEventHandler

        Public Event DtEspecial62RowDeleted As Special62RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial62"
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

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial62Row
            Get
                Return CType(Me.Rows(index),DtEspecial62Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial62Row(ByVal row As DtEspecial62Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial62Row(ByVal Turno As Decimal, ByVal Terminal As Decimal, ByVal Total As Decimal, ByVal NumTic As Decimal) As DtEspecial62Row
            Dim rowDtEspecial62Row As DtEspecial62Row = CType(Me.NewRow,DtEspecial62Row)
            Dim columnValuesArray() As Object = New Object() {Turno, Terminal, Total, NumTic}
            rowDtEspecial62Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial62Row)
            Return rowDtEspecial62Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial62DataTable = CType(MyBase.Clone,DtEspecial62DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial62DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnNumTic = MyBase.Columns("NumTic")
        End Sub

        Private Sub InitClass()
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
        End Sub

        Public Function NewDtEspecial62Row() As DtEspecial62Row
            Return CType(Me.NewRow,DtEspecial62Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial62Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial62Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial62RowChanged(Me, New Special62RowChangeEvent(CType(e.Row,DtEspecial62Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial62RowChanging(Me, New Special62RowChangeEvent(CType(e.Row,DtEspecial62Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial62RowDeleted(Me, New Special62RowChangeEvent(CType(e.Row,DtEspecial62Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial62RowDeleting(Me, New Special62RowChangeEvent(CType(e.Row,DtEspecial62Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial62Row(ByVal row As DtEspecial62Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial62Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial62 As DtEspecial62DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial62 = CType(Me.Table,DtEspecial62DataTable)
        End Sub

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial62.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'DtEspecial62' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial62.TurnoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial62.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtEspecial62' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial62.TerminalColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial62.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtEspecial62' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial62.TotalColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial62.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtEspecial62' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial62.NumTicColumn) = value
            End Set
        End Property

        Public Function IsTurnoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial62.TurnoColumn)
        End Function

        Public Sub SetTurnoNull()
            Me(Me.tableDtEspecial62.TurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial62.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtEspecial62.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial62.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtEspecial62.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial62.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtEspecial62.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special62RowChangeEvent

        Private eventRow As DtEspecial62Row

        Public Sub New(ByVal row As DtEspecial62Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial62Row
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

    Partial Public Class DtEspecial62HisDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial62HisRow)

        Private columnTurno As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Public Event DtEspecial62HisRowChanging As Special62HistoryRowChangeEventHandler

        Public Event DtEspecial62HisRowChanged As Special62HistoryRowChangeEventHandler

        Public Event DtEspecial62HisRowDeleting As Special62HistoryRowChangeEventHandler

        Public Event DtEspecial62HisRowDeleted As Special62HistoryRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial62His"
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

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial62HisRow
            Get
                Return CType(Me.Rows(index),DtEspecial62HisRow)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial62HisRow(ByVal row As DtEspecial62HisRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial62HisRow(ByVal Turno As Decimal, ByVal Terminal As Decimal, ByVal Total As Decimal, ByVal NumTic As Decimal) As DtEspecial62HisRow
            Dim rowDtEspecial62HisRow As DtEspecial62HisRow = CType(Me.NewRow,DtEspecial62HisRow)
            Dim columnValuesArray() As Object = New Object() {Turno, Terminal, Total, NumTic}
            rowDtEspecial62HisRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial62HisRow)
            Return rowDtEspecial62HisRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial62HisDataTable = CType(MyBase.Clone,DtEspecial62HisDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial62HisDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnNumTic = MyBase.Columns("NumTic")
        End Sub

        Private Sub InitClass()
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
        End Sub

        Public Function NewDtEspecial62HisRow() As DtEspecial62HisRow
            Return CType(Me.NewRow,DtEspecial62HisRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial62HisRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial62HisRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial62HisRowChanged(Me, New Special62HistoryRowChangeEvent(CType(e.Row,DtEspecial62HisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial62HisRowChanging(Me, New Special62HistoryRowChangeEvent(CType(e.Row,DtEspecial62HisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial62HisRowDeleted(Me, New Special62HistoryRowChangeEvent(CType(e.Row,DtEspecial62HisRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial62HisRowDeleting(Me, New Special62HistoryRowChangeEvent(CType(e.Row,DtEspecial62HisRow), e.Action))
        End Sub

        Public Sub RemoveDtEspecial62HisRow(ByVal row As DtEspecial62HisRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial62HisRow
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial62His As DtEspecial62HisDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial62His = CType(Me.Table,DtEspecial62HisDataTable)
        End Sub

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial62His.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'DtEspecial62His' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial62His.TurnoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial62His.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtEspecial62His' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial62His.TerminalColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial62His.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DtEspecial62His' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial62His.TotalColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial62His.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtEspecial62His' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial62His.NumTicColumn) = value
            End Set
        End Property

        Public Function IsTurnoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial62His.TurnoColumn)
        End Function

        Public Sub SetTurnoNull()
            Me(Me.tableDtEspecial62His.TurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial62His.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtEspecial62His.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial62His.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDtEspecial62His.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial62His.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtEspecial62His.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special62HistoryRowChangeEvent

        Private eventRow As DtEspecial62HisRow

        Public Sub New(ByVal row As DtEspecial62HisRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial62HisRow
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

    Partial Public Class DtEspecial76DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial76Row)

        Public Event DtEspecial76RowChanging As Special76RowChangeEventHandler

        Public Event DtEspecial76RowChanged As Special76RowChangeEventHandler

        Public Event DtEspecial76RowDeleting As Special76RowChangeEventHandler

        Public Event DtEspecial76RowDeleted As Special76RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial76"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial76Row
            Get
                Return CType(Me.Rows(index),DtEspecial76Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial76Row(ByVal row As DtEspecial76Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial76DataTable = CType(MyBase.Clone,DtEspecial76DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial76DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial76Row() As DtEspecial76Row
            Return CType(Me.NewRow,DtEspecial76Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial76Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial76Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial76RowChanged(Me, New Special76RowChangeEvent(CType(e.Row,DtEspecial76Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial76RowChanging(Me, New Special76RowChangeEvent(CType(e.Row,DtEspecial76Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial76RowDeleted(Me, New Special76RowChangeEvent(CType(e.Row,DtEspecial76Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial76RowDeleting(Me, New Special76RowChangeEvent(CType(e.Row,DtEspecial76Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial76Row(ByVal row As DtEspecial76Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial76Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial76 As DtEspecial76DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial76 = CType(Me.Table,DtEspecial76DataTable)
        End Sub

    End Class

    Partial Public Class Special76RowChangeEvent

        Private eventRow As DtEspecial76Row

        Public Sub New(ByVal row As DtEspecial76Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial76Row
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

    Partial Public Class DtEspecial81DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial81Row)

        Public Event DtEspecial81RowChanging As Special81RowChangeEventHandler

        Public Event DtEspecial81RowChanged As Special81RowChangeEventHandler

        Public Event DtEspecial81RowDeleting As Special81RowChangeEventHandler

        Public Event DtEspecial81RowDeleted As Special81RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial81"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial81Row
            Get
                Return CType(Me.Rows(index),DtEspecial81Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial81Row(ByVal row As DtEspecial81Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial81DataTable = CType(MyBase.Clone,DtEspecial81DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial81DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial81Row() As DtEspecial81Row
            Return CType(Me.NewRow,DtEspecial81Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial81Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial81Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial81RowChanged(Me, New Special81RowChangeEvent(CType(e.Row,DtEspecial81Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial81RowChanging(Me, New Special81RowChangeEvent(CType(e.Row,DtEspecial81Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial81RowDeleted(Me, New Special81RowChangeEvent(CType(e.Row,DtEspecial81Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial81RowDeleting(Me, New Special81RowChangeEvent(CType(e.Row,DtEspecial81Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial81Row(ByVal row As DtEspecial81Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial81Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial81 As DtEspecial81DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial81 = CType(Me.Table,DtEspecial81DataTable)
        End Sub

    End Class

    Partial Public Class Special81RowChangeEvent

        Private eventRow As DtEspecial81Row

        Public Sub New(ByVal row As DtEspecial81Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial81Row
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

    Partial Public Class DtEspecial82DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial82Row)

        Public Event DtEspecial82RowChanging As Special82RowChangeEventHandler

        Public Event DtEspecial82RowChanged As Special82RowChangeEventHandler

        Public Event DtEspecial82RowDeleting As Special82RowChangeEventHandler

        Public Event DtEspecial82RowDeleted As Special82RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial82"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial82Row
            Get
                Return CType(Me.Rows(index),DtEspecial82Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial82Row(ByVal row As DtEspecial82Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial82DataTable = CType(MyBase.Clone,DtEspecial82DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial82DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial82Row() As DtEspecial82Row
            Return CType(Me.NewRow,DtEspecial82Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial82Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial82Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial82RowChanged(Me, New Special82RowChangeEvent(CType(e.Row,DtEspecial82Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial82RowChanging(Me, New Special82RowChangeEvent(CType(e.Row,DtEspecial82Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial82RowDeleted(Me, New Special82RowChangeEvent(CType(e.Row,DtEspecial82Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial82RowDeleting(Me, New Special82RowChangeEvent(CType(e.Row,DtEspecial82Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial82Row(ByVal row As DtEspecial82Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial82Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial82 As DtEspecial82DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial82 = CType(Me.Table,DtEspecial82DataTable)
        End Sub

    End Class

    Partial Public Class Special82RowChangeEvent

        Private eventRow As DtEspecial82Row

        Public Sub New(ByVal row As DtEspecial82Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial82Row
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

    Partial Public Class DtEspecial84DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial84Row)

        Public Event DtEspecial84RowChanging As Special84RowChangeEventHandler

        Public Event DtEspecial84RowChanged As Special84RowChangeEventHandler

        Public Event DtEspecial84RowDeleting As Special84RowChangeEventHandler

        Public Event DtEspecial84RowDeleted As Special84RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial84"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial84Row
            Get
                Return CType(Me.Rows(index),DtEspecial84Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial84Row(ByVal row As DtEspecial84Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial84DataTable = CType(MyBase.Clone,DtEspecial84DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial84DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial84Row() As DtEspecial84Row
            Return CType(Me.NewRow,DtEspecial84Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial84Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial84Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial84RowChanged(Me, New Special84RowChangeEvent(CType(e.Row,DtEspecial84Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial84RowChanging(Me, New Special84RowChangeEvent(CType(e.Row,DtEspecial84Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial84RowDeleted(Me, New Special84RowChangeEvent(CType(e.Row,DtEspecial84Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial84RowDeleting(Me, New Special84RowChangeEvent(CType(e.Row,DtEspecial84Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial84Row(ByVal row As DtEspecial84Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial84Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial84 As DtEspecial84DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial84 = CType(Me.Table,DtEspecial84DataTable)
        End Sub

    End Class

    Partial Public Class Special84RowChangeEvent

        Private eventRow As DtEspecial84Row

        Public Sub New(ByVal row As DtEspecial84Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial84Row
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

    Partial Public Class DtCajaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCajaRow)

        Public Event DtCajaRowChanging As CashRegisterRowChangeEventHandler

        Public Event DtCajaRowChanged As CashRegisterRowChangeEventHandler

        Public Event DtCajaRowDeleting As CashRegisterRowChangeEventHandler

        Public Event DtCajaRowDeleted As CashRegisterRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCaja"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtCajaRow
            Get
                Return CType(Me.Rows(index),DtCajaRow)
            End Get
        End Property

        Public Overloads Sub AddDtCajaRow(ByVal row As DtCajaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCajaDataTable = CType(MyBase.Clone,DtCajaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCajaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtCajaRow() As DtCajaRow
            Return CType(Me.NewRow,DtCajaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCajaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCajaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCajaRowChanged(Me, New CashRegisterRowChangeEvent(CType(e.Row,DtCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCajaRowChanging(Me, New CashRegisterRowChangeEvent(CType(e.Row,DtCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCajaRowDeleted(Me, New CashRegisterRowChangeEvent(CType(e.Row,DtCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCajaRowDeleting(Me, New CashRegisterRowChangeEvent(CType(e.Row,DtCajaRow), e.Action))
        End Sub

        Public Sub RemoveDtCajaRow(ByVal row As DtCajaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCajaRow
        Inherits Global.System.Data.DataRow

        Private tableDtCaja As DtCajaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCaja = CType(Me.Table,DtCajaDataTable)
        End Sub

    End Class

    Partial Public Class CashRegisterRowChangeEvent

        Private eventRow As DtCajaRow

        Public Sub New(ByVal row As DtCajaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtCajaRow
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

    Partial Public Class DTInventarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTInventarioRow)

        Public Event DTInventarioRowChanging As InventoryRowChangeEventHandler

        Public Event DTInventarioRowChanged As InventoryRowChangeEventHandler

        Public Event DTInventarioRowDeleting As InventoryRowChangeEventHandler

        Public Event DTInventarioRowDeleted As InventoryRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DTInventario"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DTInventarioRow
            Get
                Return CType(Me.Rows(index),DTInventarioRow)
            End Get
        End Property

        Public Overloads Sub AddDTInventarioRow(ByVal row As DTInventarioRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTInventarioDataTable = CType(MyBase.Clone,DTInventarioDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTInventarioDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTInventarioRow() As DTInventarioRow
            Return CType(Me.NewRow,DTInventarioRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTInventarioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTInventarioRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTInventarioRowChanged(Me, New InventoryRowChangeEvent(CType(e.Row,DTInventarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTInventarioRowChanging(Me, New InventoryRowChangeEvent(CType(e.Row,DTInventarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTInventarioRowDeleted(Me, New InventoryRowChangeEvent(CType(e.Row,DTInventarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTInventarioRowDeleting(Me, New InventoryRowChangeEvent(CType(e.Row,DTInventarioRow), e.Action))
        End Sub

        Public Sub RemoveDTInventarioRow(ByVal row As DTInventarioRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTInventarioRow
        Inherits Global.System.Data.DataRow

        Private tableDTInventario As DTInventarioDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTInventario = CType(Me.Table,DTInventarioDataTable)
        End Sub

    End Class

    Partial Public Class InventoryRowChangeEvent

        Private eventRow As DTInventarioRow

        Public Sub New(ByVal row As DTInventarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DTInventarioRow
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

    Partial Public Class LineasGestionDataTable
        Inherits Global.System.Data.TypedTableBase(Of LineasGestionRow)

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        Private columnIva_Incluidor_Venta As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Private columnPorcen_Iva As Global.System.Data.DataColumn

        Public Event LineasGestionRowChanging As ManagementLinesRowChangeEventHandler

        Public Event LineasGestionRowChanged As ManagementLinesRowChangeEventHandler

        Public Event LineasGestionRowDeleting As ManagementLinesRowChangeEventHandler

        Public Event LineasGestionRowDeleted As ManagementLinesRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "LineasGestion"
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

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        Public ReadOnly Property Iva_Incluidor_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Incluidor_Venta
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        Public ReadOnly Property Porcen_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Iva
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As LineasGestionRow
            Get
                Return CType(Me.Rows(index),LineasGestionRow)
            End Get
        End Property

        Public Overloads Sub AddLineasGestionRow(ByVal row As LineasGestionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddLineasGestionRow(ByVal Cod_Depto_Venta As Decimal, ByVal Iva_Incluidor_Venta As Boolean, ByVal Total As Decimal, ByVal Porcen_Iva As Decimal) As LineasGestionRow
            Dim rowLineasGestionRow As LineasGestionRow = CType(Me.NewRow,LineasGestionRow)
            Dim columnValuesArray() As Object = New Object() {Cod_Depto_Venta, Iva_Incluidor_Venta, Total, Porcen_Iva}
            rowLineasGestionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLineasGestionRow)
            Return rowLineasGestionRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LineasGestionDataTable = CType(MyBase.Clone,LineasGestionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LineasGestionDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
            Me.columnIva_Incluidor_Venta = MyBase.Columns("Iva_Incluidor_Venta")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnPorcen_Iva = MyBase.Columns("Porcen_Iva")
        End Sub

        Private Sub InitClass()
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
            Me.columnIva_Incluidor_Venta = New Global.System.Data.DataColumn("Iva_Incluidor_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Incluidor_Venta)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnPorcen_Iva = New Global.System.Data.DataColumn("Porcen_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Iva)
        End Sub

        Public Function NewLineasGestionRow() As LineasGestionRow
            Return CType(Me.NewRow,LineasGestionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LineasGestionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LineasGestionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LineasGestionRowChanged(Me, New ManagementLinesRowChangeEvent(CType(e.Row,LineasGestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LineasGestionRowChanging(Me, New ManagementLinesRowChangeEvent(CType(e.Row,LineasGestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LineasGestionRowDeleted(Me, New ManagementLinesRowChangeEvent(CType(e.Row,LineasGestionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LineasGestionRowDeleting(Me, New ManagementLinesRowChangeEvent(CType(e.Row,LineasGestionRow), e.Action))
        End Sub

        Public Sub RemoveLineasGestionRow(ByVal row As LineasGestionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class LineasGestionRow
        Inherits Global.System.Data.DataRow

        Private tableLineasGestion As LineasGestionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLineasGestion = CType(Me.Table,LineasGestionDataTable)
        End Sub

        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLineasGestion.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'LineasGestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineasGestion.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        Public Property Iva_Incluidor_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableLineasGestion.Iva_Incluidor_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Incluidor_Venta' in table 'LineasGestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineasGestion.Iva_Incluidor_VentaColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLineasGestion.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'LineasGestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineasGestion.TotalColumn) = value
            End Set
        End Property

        Public Property Porcen_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLineasGestion.Porcen_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Iva' in table 'LineasGestion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLineasGestion.Porcen_IvaColumn) = value
            End Set
        End Property

        Public Function IsCod_Depto_VentaNull() As Boolean
            Return Me.IsNull(Me.tableLineasGestion.Cod_Depto_VentaColumn)
        End Function

        Public Sub SetCod_Depto_VentaNull()
            Me(Me.tableLineasGestion.Cod_Depto_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIva_Incluidor_VentaNull() As Boolean
            Return Me.IsNull(Me.tableLineasGestion.Iva_Incluidor_VentaColumn)
        End Function

        Public Sub SetIva_Incluidor_VentaNull()
            Me(Me.tableLineasGestion.Iva_Incluidor_VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableLineasGestion.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableLineasGestion.TotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorcen_IvaNull() As Boolean
            Return Me.IsNull(Me.tableLineasGestion.Porcen_IvaColumn)
        End Function

        Public Sub SetPorcen_IvaNull()
            Me(Me.tableLineasGestion.Porcen_IvaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class ManagementLinesRowChangeEvent

        Private eventRow As LineasGestionRow

        Public Sub New(ByVal row As LineasGestionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As LineasGestionRow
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

    Partial Public Class DtEspecial117DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial117Row)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnDescripcionSalon As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnDescripcionFecha As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnTotal_Comensales As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Public Event DtEspecial117RowChanging As Special117RowChangeEventHandler

        Public Event DtEspecial117RowChanged As Special117RowChangeEventHandler

        Public Event DtEspecial117RowDeleting As Special117RowChangeEventHandler

        Public Event DtEspecial117RowDeleted As Special117RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial117"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property DescripcionSalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionSalon
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property DescripcionFechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionFecha
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property Total_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Comensales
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial117Row
            Get
                Return CType(Me.Rows(index),DtEspecial117Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial117Row(ByVal row As DtEspecial117Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtEspecial117Row(ByVal Terminal As Decimal, ByVal Descripcion As String, ByVal Salon As Decimal, ByVal DescripcionSalon As String, ByVal Fecha As Date, ByVal DescripcionFecha As String, ByVal Total_Documento As Decimal, ByVal Total_Comensales As Decimal, ByVal NumTic As Decimal) As DtEspecial117Row
            Dim rowDtEspecial117Row As DtEspecial117Row = CType(Me.NewRow,DtEspecial117Row)
            Dim columnValuesArray() As Object = New Object() {Terminal, Descripcion, Salon, DescripcionSalon, Fecha, DescripcionFecha, Total_Documento, Total_Comensales, NumTic}
            rowDtEspecial117Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtEspecial117Row)
            Return rowDtEspecial117Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial117DataTable = CType(MyBase.Clone,DtEspecial117DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial117DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnDescripcionSalon = MyBase.Columns("DescripcionSalon")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnDescripcionFecha = MyBase.Columns("DescripcionFecha")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnTotal_Comensales = MyBase.Columns("Total_Comensales")
            Me.columnNumTic = MyBase.Columns("NumTic")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnDescripcionSalon = New Global.System.Data.DataColumn("DescripcionSalon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionSalon)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnDescripcionFecha = New Global.System.Data.DataColumn("DescripcionFecha", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionFecha)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnTotal_Comensales = New Global.System.Data.DataColumn("Total_Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Comensales)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
        End Sub

        Public Function NewDtEspecial117Row() As DtEspecial117Row
            Return CType(Me.NewRow,DtEspecial117Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial117Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial117Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial117RowChanged(Me, New Special117RowChangeEvent(CType(e.Row,DtEspecial117Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial117RowChanging(Me, New Special117RowChangeEvent(CType(e.Row,DtEspecial117Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial117RowDeleted(Me, New Special117RowChangeEvent(CType(e.Row,DtEspecial117Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial117RowDeleting(Me, New Special117RowChangeEvent(CType(e.Row,DtEspecial117Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial117Row(ByVal row As DtEspecial117Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial117Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial117 As DtEspecial117DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial117 = CType(Me.Table,DtEspecial117DataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.TerminalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.DescripcionColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.SalonColumn) = value
            End Set
        End Property

        Public Property DescripcionSalon() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.DescripcionSalonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionSalon' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.DescripcionSalonColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.FechaColumn) = value
            End Set
        End Property

        Public Property DescripcionFecha() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.DescripcionFechaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionFecha' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.DescripcionFechaColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Total_Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.Total_ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Comensales' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.Total_ComensalesColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtEspecial117.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtEspecial117' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtEspecial117.NumTicColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtEspecial117.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtEspecial117.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSalonNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.SalonColumn)
        End Function

        Public Sub SetSalonNull()
            Me(Me.tableDtEspecial117.SalonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionSalonNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.DescripcionSalonColumn)
        End Function

        Public Sub SetDescripcionSalonNull()
            Me(Me.tableDtEspecial117.DescripcionSalonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtEspecial117.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.DescripcionFechaColumn)
        End Function

        Public Sub SetDescripcionFechaNull()
            Me(Me.tableDtEspecial117.DescripcionFechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtEspecial117.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_ComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.Total_ComensalesColumn)
        End Function

        Public Sub SetTotal_ComensalesNull()
            Me(Me.tableDtEspecial117.Total_ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtEspecial117.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtEspecial117.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class Special117RowChangeEvent

        Private eventRow As DtEspecial117Row

        Public Sub New(ByVal row As DtEspecial117Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial117Row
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

    Partial Public Class DtEspecial125DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial125Row)

        Public Event DtEspecial125RowChanging As Special125RowChangeEventHandler

        Public Event DtEspecial125RowChanged As Special125RowChangeEventHandler

        Public Event DtEspecial125RowDeleting As Special125RowChangeEventHandler

        Public Event DtEspecial125RowDeleted As Special125RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial125"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial125Row
            Get
                Return CType(Me.Rows(index),DtEspecial125Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial125Row(ByVal row As DtEspecial125Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial125DataTable = CType(MyBase.Clone,DtEspecial125DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial125DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial125Row() As DtEspecial125Row
            Return CType(Me.NewRow,DtEspecial125Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial125Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial125Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial125RowChanged(Me, New Special125RowChangeEvent(CType(e.Row,DtEspecial125Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial125RowChanging(Me, New Special125RowChangeEvent(CType(e.Row,DtEspecial125Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial125RowDeleted(Me, New Special125RowChangeEvent(CType(e.Row,DtEspecial125Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial125RowDeleting(Me, New Special125RowChangeEvent(CType(e.Row,DtEspecial125Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial125Row(ByVal row As DtEspecial125Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial125Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial125 As DtEspecial125DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial125 = CType(Me.Table,DtEspecial125DataTable)
        End Sub

    End Class

    Partial Public Class Special125RowChangeEvent

        Private eventRow As DtEspecial125Row

        Public Sub New(ByVal row As DtEspecial125Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial125Row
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

    Partial Public Class DtEspecial134DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial134Row)

        Public Event DtEspecial134RowChanging As Special134RowChangeEventHandler

        Public Event DtEspecial134RowChanged As Special134RowChangeEventHandler

        Public Event DtEspecial134RowDeleting As Special134RowChangeEventHandler

        Public Event DtEspecial134RowDeleted As Special134RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial134"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial134Row
            Get
                Return CType(Me.Rows(index),DtEspecial134Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial134Row(ByVal row As DtEspecial134Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial134DataTable = CType(MyBase.Clone,DtEspecial134DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial134DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial134Row() As DtEspecial134Row
            Return CType(Me.NewRow,DtEspecial134Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial134Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial134Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial134RowChanged(Me, New Special134RowChangeEvent(CType(e.Row,DtEspecial134Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial134RowChanging(Me, New Special134RowChangeEvent(CType(e.Row,DtEspecial134Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial134RowDeleted(Me, New Special134RowChangeEvent(CType(e.Row,DtEspecial134Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial134RowDeleting(Me, New Special134RowChangeEvent(CType(e.Row,DtEspecial134Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial134Row(ByVal row As DtEspecial134Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial134Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial134 As DtEspecial134DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial134 = CType(Me.Table,DtEspecial134DataTable)
        End Sub

    End Class

    Partial Public Class Special134RowChangeEvent

        Private eventRow As DtEspecial134Row

        Public Sub New(ByVal row As DtEspecial134Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial134Row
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

    Partial Public Class DtComprasTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtComprasTyCRow)

        Public Event DtComprasTyCRowChanging As PurchasesTermsRowChangeEventHandler

        Public Event DtComprasTyCRowChanged As PurchasesTermsRowChangeEventHandler

        Public Event DtComprasTyCRowDeleting As PurchasesTermsRowChangeEventHandler

        Public Event DtComprasTyCRowDeleted As PurchasesTermsRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtComprasTyC"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtComprasTyCRow
            Get
                Return CType(Me.Rows(index),DtComprasTyCRow)
            End Get
        End Property

        Public Overloads Sub AddDtComprasTyCRow(ByVal row As DtComprasTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtComprasTyCDataTable = CType(MyBase.Clone,DtComprasTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtComprasTyCDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtComprasTyCRow() As DtComprasTyCRow
            Return CType(Me.NewRow,DtComprasTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtComprasTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtComprasTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtComprasTyCRowChanged(Me, New PurchasesTermsRowChangeEvent(CType(e.Row,DtComprasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtComprasTyCRowChanging(Me, New PurchasesTermsRowChangeEvent(CType(e.Row,DtComprasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtComprasTyCRowDeleted(Me, New PurchasesTermsRowChangeEvent(CType(e.Row,DtComprasTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtComprasTyCRowDeleting(Me, New PurchasesTermsRowChangeEvent(CType(e.Row,DtComprasTyCRow), e.Action))
        End Sub

        Public Sub RemoveDtComprasTyCRow(ByVal row As DtComprasTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtComprasTyCRow
        Inherits Global.System.Data.DataRow

        Private tableDtComprasTyC As DtComprasTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtComprasTyC = CType(Me.Table,DtComprasTyCDataTable)
        End Sub

    End Class

    Partial Public Class PurchasesTermsRowChangeEvent

        Private eventRow As DtComprasTyCRow

        Public Sub New(ByVal row As DtComprasTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtComprasTyCRow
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

    Partial Public Class DtStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtStockRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnStockInicial As Global.System.Data.DataColumn

        Private columnCompras As Global.System.Data.DataColumn

        Private columnPersonal As Global.System.Data.DataColumn

        Private columnInvitaciones As Global.System.Data.DataColumn

        Private columnVenta As Global.System.Data.DataColumn

        Private columnMermasEntrada As Global.System.Data.DataColumn

        Private columnMermasSalida As Global.System.Data.DataColumn

        Private columnTraspasoEntrada As Global.System.Data.DataColumn

        Private columnTraspasoSalida As Global.System.Data.DataColumn

        Private columnUdsRegularizadas As Global.System.Data.DataColumn

        Private columnStockActual As Global.System.Data.DataColumn

        Private columnEsMovimientoVenta As Global.System.Data.DataColumn

        Public Event DtStockRowChanging As StockRowChangeEventHandler

        Public Event DtStockRowChanged As StockRowChangeEventHandler

        Public Event DtStockRowDeleting As StockRowChangeEventHandler

        Public Event DtStockRowDeleted As StockRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtStock"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property StockInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockInicial
            End Get
        End Property

        Public ReadOnly Property ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompras
            End Get
        End Property

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        Public ReadOnly Property InvitacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitaciones
            End Get
        End Property

        Public ReadOnly Property VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVenta
            End Get
        End Property

        Public ReadOnly Property MermasEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMermasEntrada
            End Get
        End Property

        Public ReadOnly Property MermasSalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMermasSalida
            End Get
        End Property

        Public ReadOnly Property TraspasoEntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasoEntrada
            End Get
        End Property

        Public ReadOnly Property TraspasoSalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasoSalida
            End Get
        End Property

        Public ReadOnly Property UdsRegularizadasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsRegularizadas
            End Get
        End Property

        Public ReadOnly Property StockActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockActual
            End Get
        End Property

        Public ReadOnly Property EsMovimientoVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsMovimientoVenta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtStockRow
            Get
                Return CType(Me.Rows(index),DtStockRow)
            End Get
        End Property

        Public Overloads Sub AddDtStockRow(ByVal row As DtStockRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtStockRow(ByVal Codigo As Decimal, ByVal Descripcion As String, ByVal StockInicial As Decimal, ByVal Compras As Decimal, ByVal Personal As Decimal, ByVal Invitaciones As Decimal, ByVal Venta As Decimal, ByVal MermasEntrada As Decimal, ByVal MermasSalida As Decimal, ByVal TraspasoEntrada As Decimal, ByVal TraspasoSalida As Decimal, ByVal UdsRegularizadas As Decimal, ByVal StockActual As Decimal, ByVal EsMovimientoVenta As Boolean) As DtStockRow
            Dim rowDtStockRow As DtStockRow = CType(Me.NewRow,DtStockRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Descripcion, StockInicial, Compras, Personal, Invitaciones, Venta, MermasEntrada, MermasSalida, TraspasoEntrada, TraspasoSalida, UdsRegularizadas, StockActual, EsMovimientoVenta}
            rowDtStockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtStockRow)
            Return rowDtStockRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtStockDataTable = CType(MyBase.Clone,DtStockDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtStockDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnStockInicial = MyBase.Columns("StockInicial")
            Me.columnCompras = MyBase.Columns("Compras")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnInvitaciones = MyBase.Columns("Invitaciones")
            Me.columnVenta = MyBase.Columns("Venta")
            Me.columnMermasEntrada = MyBase.Columns("MermasEntrada")
            Me.columnMermasSalida = MyBase.Columns("MermasSalida")
            Me.columnTraspasoEntrada = MyBase.Columns("TraspasoEntrada")
            Me.columnTraspasoSalida = MyBase.Columns("TraspasoSalida")
            Me.columnUdsRegularizadas = MyBase.Columns("UdsRegularizadas")
            Me.columnStockActual = MyBase.Columns("StockActual")
            Me.columnEsMovimientoVenta = MyBase.Columns("EsMovimientoVenta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnStockInicial = New Global.System.Data.DataColumn("StockInicial", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockInicial)
            Me.columnCompras = New Global.System.Data.DataColumn("Compras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompras)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnInvitaciones = New Global.System.Data.DataColumn("Invitaciones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitaciones)
            Me.columnVenta = New Global.System.Data.DataColumn("Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVenta)
            Me.columnMermasEntrada = New Global.System.Data.DataColumn("MermasEntrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMermasEntrada)
            Me.columnMermasSalida = New Global.System.Data.DataColumn("MermasSalida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMermasSalida)
            Me.columnTraspasoEntrada = New Global.System.Data.DataColumn("TraspasoEntrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasoEntrada)
            Me.columnTraspasoSalida = New Global.System.Data.DataColumn("TraspasoSalida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasoSalida)
            Me.columnUdsRegularizadas = New Global.System.Data.DataColumn("UdsRegularizadas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsRegularizadas)
            Me.columnStockActual = New Global.System.Data.DataColumn("StockActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockActual)
            Me.columnEsMovimientoVenta = New Global.System.Data.DataColumn("EsMovimientoVenta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsMovimientoVenta)
        End Sub

        Public Function NewDtStockRow() As DtStockRow
            Return CType(Me.NewRow,DtStockRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtStockRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtStockRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtStockRowChanged(Me, New StockRowChangeEvent(CType(e.Row,DtStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtStockRowChanging(Me, New StockRowChangeEvent(CType(e.Row,DtStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtStockRowDeleted(Me, New StockRowChangeEvent(CType(e.Row,DtStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtStockRowDeleting(Me, New StockRowChangeEvent(CType(e.Row,DtStockRow), e.Action))
        End Sub

        Public Sub RemoveDtStockRow(ByVal row As DtStockRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtStockRow
        Inherits Global.System.Data.DataRow

        Private tableDtStock As DtStockDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtStock = CType(Me.Table,DtStockDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.DescripcionColumn) = value
            End Set
        End Property

        Public Property StockInicial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.StockInicialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockInicial' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.StockInicialColumn) = value
            End Set
        End Property

        Public Property Compras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.ComprasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Compras' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.ComprasColumn) = value
            End Set
        End Property

        Public Property Personal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.PersonalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.PersonalColumn) = value
            End Set
        End Property

        Public Property Invitaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.InvitacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitaciones' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.InvitacionesColumn) = value
            End Set
        End Property

        Public Property Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Venta' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.VentaColumn) = value
            End Set
        End Property

        Public Property MermasEntrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.MermasEntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MermasEntrada' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.MermasEntradaColumn) = value
            End Set
        End Property

        Public Property MermasSalida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.MermasSalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MermasSalida' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.MermasSalidaColumn) = value
            End Set
        End Property

        Public Property TraspasoEntrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.TraspasoEntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TraspasoEntrada' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.TraspasoEntradaColumn) = value
            End Set
        End Property

        Public Property TraspasoSalida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.TraspasoSalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TraspasoSalida' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.TraspasoSalidaColumn) = value
            End Set
        End Property

        Public Property UdsRegularizadas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.UdsRegularizadasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsRegularizadas' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.UdsRegularizadasColumn) = value
            End Set
        End Property

        Public Property StockActual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.StockActualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockActual' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.StockActualColumn) = value
            End Set
        End Property

        Public Property EsMovimientoVenta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtStock.EsMovimientoVentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EsMovimientoVenta' in table 'DtStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtStock.EsMovimientoVentaColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtStock.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtStock.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockInicialNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.StockInicialColumn)
        End Function

        Public Sub SetStockInicialNull()
            Me(Me.tableDtStock.StockInicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComprasNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.ComprasColumn)
        End Function

        Public Sub SetComprasNull()
            Me(Me.tableDtStock.ComprasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPersonalNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.PersonalColumn)
        End Function

        Public Sub SetPersonalNull()
            Me(Me.tableDtStock.PersonalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInvitacionesNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.InvitacionesColumn)
        End Function

        Public Sub SetInvitacionesNull()
            Me(Me.tableDtStock.InvitacionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsVentaNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.VentaColumn)
        End Function

        Public Sub SetVentaNull()
            Me(Me.tableDtStock.VentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMermasEntradaNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.MermasEntradaColumn)
        End Function

        Public Sub SetMermasEntradaNull()
            Me(Me.tableDtStock.MermasEntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMermasSalidaNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.MermasSalidaColumn)
        End Function

        Public Sub SetMermasSalidaNull()
            Me(Me.tableDtStock.MermasSalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTraspasoEntradaNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.TraspasoEntradaColumn)
        End Function

        Public Sub SetTraspasoEntradaNull()
            Me(Me.tableDtStock.TraspasoEntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTraspasoSalidaNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.TraspasoSalidaColumn)
        End Function

        Public Sub SetTraspasoSalidaNull()
            Me(Me.tableDtStock.TraspasoSalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsRegularizadasNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.UdsRegularizadasColumn)
        End Function

        Public Sub SetUdsRegularizadasNull()
            Me(Me.tableDtStock.UdsRegularizadasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockActualNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.StockActualColumn)
        End Function

        Public Sub SetStockActualNull()
            Me(Me.tableDtStock.StockActualColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEsMovimientoVentaNull() As Boolean
            Return Me.IsNull(Me.tableDtStock.EsMovimientoVentaColumn)
        End Function

        Public Sub SetEsMovimientoVentaNull()
            Me(Me.tableDtStock.EsMovimientoVentaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Partial Public Class StockRowChangeEvent

        Private eventRow As DtStockRow

        Public Sub New(ByVal row As DtStockRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtStockRow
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

    Partial Public Class DtDiasHorasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDiasHorasRow)

        Public Event DtDiasHorasRowChanging As DayHoursRowChangeEventHandler

        Public Event DtDiasHorasRowChanged As DayHoursRowChangeEventHandler

        Public Event DtDiasHorasRowDeleting As DayHoursRowChangeEventHandler

        Public Event DtDiasHorasRowDeleted As DayHoursRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDiasHoras"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtDiasHorasRow
            Get
                Return CType(Me.Rows(index),DtDiasHorasRow)
            End Get
        End Property

        Public Overloads Sub AddDtDiasHorasRow(ByVal row As DtDiasHorasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDiasHorasDataTable = CType(MyBase.Clone,DtDiasHorasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDiasHorasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtDiasHorasRow() As DtDiasHorasRow
            Return CType(Me.NewRow,DtDiasHorasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDiasHorasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDiasHorasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDiasHorasRowChanged(Me, New DayHoursRowChangeEvent(CType(e.Row,DtDiasHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDiasHorasRowChanging(Me, New DayHoursRowChangeEvent(CType(e.Row,DtDiasHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDiasHorasRowDeleted(Me, New DayHoursRowChangeEvent(CType(e.Row,DtDiasHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDiasHorasRowDeleting(Me, New DayHoursRowChangeEvent(CType(e.Row,DtDiasHorasRow), e.Action))
        End Sub

        Public Sub RemoveDtDiasHorasRow(ByVal row As DtDiasHorasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDiasHorasRow
        Inherits Global.System.Data.DataRow

        Private tableDtDiasHoras As DtDiasHorasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDiasHoras = CType(Me.Table,DtDiasHorasDataTable)
        End Sub

    End Class

    Partial Public Class DayHoursRowChangeEvent

        Private eventRow As DtDiasHorasRow

        Public Sub New(ByVal row As DtDiasHorasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtDiasHorasRow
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

    Partial Public Class DtEspecial158DataTable
        Inherits Global.System.Data.TypedTableBase(Of DtEspecial158Row)

        Public Event DtEspecial158RowChanging As Special158RowChangeEventHandler

        Public Event DtEspecial158RowChanged As Special158RowChangeEventHandler

        Public Event DtEspecial158RowDeleting As Special158RowChangeEventHandler

        Public Event DtEspecial158RowDeleted As Special158RowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtEspecial158"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtEspecial158Row
            Get
                Return CType(Me.Rows(index),DtEspecial158Row)
            End Get
        End Property

        Public Overloads Sub AddDtEspecial158Row(ByVal row As DtEspecial158Row)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtEspecial158DataTable = CType(MyBase.Clone,DtEspecial158DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtEspecial158DataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtEspecial158Row() As DtEspecial158Row
            Return CType(Me.NewRow,DtEspecial158Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtEspecial158Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtEspecial158Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtEspecial158RowChanged(Me, New Special158RowChangeEvent(CType(e.Row,DtEspecial158Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtEspecial158RowChanging(Me, New Special158RowChangeEvent(CType(e.Row,DtEspecial158Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtEspecial158RowDeleted(Me, New Special158RowChangeEvent(CType(e.Row,DtEspecial158Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtEspecial158RowDeleting(Me, New Special158RowChangeEvent(CType(e.Row,DtEspecial158Row), e.Action))
        End Sub

        Public Sub RemoveDtEspecial158Row(ByVal row As DtEspecial158Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtEspecial158Row
        Inherits Global.System.Data.DataRow

        Private tableDtEspecial158 As DtEspecial158DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtEspecial158 = CType(Me.Table,DtEspecial158DataTable)
        End Sub

    End Class

    Partial Public Class Special158RowChangeEvent

        Private eventRow As DtEspecial158Row

        Public Sub New(ByVal row As DtEspecial158Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtEspecial158Row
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

        Public Event DtDetalleHorasRowChanging As HoursDetailRowChangeEventHandler

        Public Event DtDetalleHorasRowChanged As HoursDetailRowChangeEventHandler

        Public Event DtDetalleHorasRowDeleting As HoursDetailRowChangeEventHandler

        Public Event DtDetalleHorasRowDeleted As HoursDetailRowChangeEventHandler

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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDetalleHorasDataTable = CType(MyBase.Clone,DtDetalleHorasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDetalleHorasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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
            RaiseEvent DtDetalleHorasRowChanged(Me, New HoursDetailRowChangeEvent(CType(e.Row,DtDetalleHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDetalleHorasRowChanging(Me, New HoursDetailRowChangeEvent(CType(e.Row,DtDetalleHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDetalleHorasRowDeleted(Me, New HoursDetailRowChangeEvent(CType(e.Row,DtDetalleHorasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDetalleHorasRowDeleting(Me, New HoursDetailRowChangeEvent(CType(e.Row,DtDetalleHorasRow), e.Action))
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

    End Class

    Partial Public Class HoursDetailRowChangeEvent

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

    Partial Public Class DtVentaTycDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtVentaTycRow)

        Public Event DtVentaTycRowChanging As SalesTermsRowChangeEventHandler

        Public Event DtVentaTycRowChanged As SalesTermsRowChangeEventHandler

        Public Event DtVentaTycRowDeleting As SalesTermsRowChangeEventHandler

        Public Event DtVentaTycRowDeleted As SalesTermsRowChangeEventHandler

        Public Sub New()
            MyBase.New
            Me.TableName = "DtVentaTyc"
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

        Default Public ReadOnly Property Item(ByVal index As Integer) As DtVentaTycRow
            Get
                Return CType(Me.Rows(index),DtVentaTycRow)
            End Get
        End Property

        Public Overloads Sub AddDtVentaTycRow(ByVal row As DtVentaTycRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtVentaTycDataTable = CType(MyBase.Clone,DtVentaTycDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtVentaTycDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDtVentaTycRow() As DtVentaTycRow
            Return CType(Me.NewRow,DtVentaTycRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtVentaTycRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtVentaTycRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtVentaTycRowChanged(Me, New SalesTermsRowChangeEvent(CType(e.Row,DtVentaTycRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtVentaTycRowChanging(Me, New SalesTermsRowChangeEvent(CType(e.Row,DtVentaTycRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtVentaTycRowDeleted(Me, New SalesTermsRowChangeEvent(CType(e.Row,DtVentaTycRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtVentaTycRowDeleting(Me, New SalesTermsRowChangeEvent(CType(e.Row,DtVentaTycRow), e.Action))
        End Sub

        Public Sub RemoveDtVentaTycRow(ByVal row As DtVentaTycRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtVentaTycRow
        Inherits Global.System.Data.DataRow

        Private tableDtVentaTyc As DtVentaTycDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtVentaTyc = CType(Me.Table,DtVentaTycDataTable)
        End Sub

    End Class

    Partial Public Class SalesTermsRowChangeEvent

        Private eventRow As DtVentaTycRow

        Public Sub New(ByVal row As DtVentaTycRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me._rowAction = action
        End Sub

        Public ReadOnly Property Row() As DtVentaTycRow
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
