Option Strict Off
Option Explicit On

' DsInformesDos: a typed DataSet of the listings. Its tables and
' columns are the ones its callers fill and read, written in the designer's own shape.

Partial Public Class DsInformesDos
    Inherits Global.System.Data.DataSet

    Private tableDtResumenDiario As DtResumenDiarioDataTable

    Private tableEspecial64 As Especial64DataTable

    Private tableDtProporciones As DtProporcionesDataTable

    Private tableDtProductosServicios As DtProductosServiciosDataTable

    Private tableDtAlbaranesNuevo As DtAlbaranesNuevoDataTable

    Private tableDtSeguimientoLineas As DtSeguimientoLineasDataTable

    Private tableDtSeguimientoVarios As DtSeguimientoVariosDataTable

    Private tableDtTotalVentas As DtTotalVentasDataTable

    Private tableDtDocIvaFacRec As DtDocIvaFacRecDataTable

    Private tableDtCajaConceptos As DtCajaConceptosDataTable

    Private tableDtAlbaranes As DtAlbaranesDataTable

    Private tableDtDocFP As DtDocFPDataTable

    Private tableDtPagosComandas As DtPagosComandasDataTable

    Private tableDtRelacionesPublicas As DtRelacionesPublicasDataTable

    Private tableDtDesgloseLineas As DtDesgloseLineasDataTable

    Private tableDtDesgloseVarios As DtDesgloseVariosDataTable

    Private tableDtAgrupaciones As DtAgrupacionesDataTable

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
    Public ReadOnly Property DtResumenDiario() As DtResumenDiarioDataTable
        Get
            Return Me.tableDtResumenDiario
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Especial64() As Especial64DataTable
        Get
            Return Me.tableEspecial64
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtProporciones() As DtProporcionesDataTable
        Get
            Return Me.tableDtProporciones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtProductosServicios() As DtProductosServiciosDataTable
        Get
            Return Me.tableDtProductosServicios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtAlbaranesNuevo() As DtAlbaranesNuevoDataTable
        Get
            Return Me.tableDtAlbaranesNuevo
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSeguimientoLineas() As DtSeguimientoLineasDataTable
        Get
            Return Me.tableDtSeguimientoLineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtSeguimientoVarios() As DtSeguimientoVariosDataTable
        Get
            Return Me.tableDtSeguimientoVarios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtTotalVentas() As DtTotalVentasDataTable
        Get
            Return Me.tableDtTotalVentas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocIvaFacRec() As DtDocIvaFacRecDataTable
        Get
            Return Me.tableDtDocIvaFacRec
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtCajaConceptos() As DtCajaConceptosDataTable
        Get
            Return Me.tableDtCajaConceptos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtAlbaranes() As DtAlbaranesDataTable
        Get
            Return Me.tableDtAlbaranes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDocFP() As DtDocFPDataTable
        Get
            Return Me.tableDtDocFP
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtPagosComandas() As DtPagosComandasDataTable
        Get
            Return Me.tableDtPagosComandas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtRelacionesPublicas() As DtRelacionesPublicasDataTable
        Get
            Return Me.tableDtRelacionesPublicas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDesgloseLineas() As DtDesgloseLineasDataTable
        Get
            Return Me.tableDtDesgloseLineas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtDesgloseVarios() As DtDesgloseVariosDataTable
        Get
            Return Me.tableDtDesgloseVarios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtAgrupaciones() As DtAgrupacionesDataTable
        Get
            Return Me.tableDtAgrupaciones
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
        Dim cln As DsInformesDos = CType(MyBase.Clone,DsInformesDos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDtResumenDiario = CType(MyBase.Tables("DtResumenDiario"),DtResumenDiarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtResumenDiario) Is Nothing) Then
                Me.tableDtResumenDiario.InitVars
            End If
        End If
        Me.tableEspecial64 = CType(MyBase.Tables("Especial64"),Especial64DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEspecial64) Is Nothing) Then
                Me.tableEspecial64.InitVars
            End If
        End If
        Me.tableDtProporciones = CType(MyBase.Tables("DtProporciones"),DtProporcionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtProporciones) Is Nothing) Then
                Me.tableDtProporciones.InitVars
            End If
        End If
        Me.tableDtProductosServicios = CType(MyBase.Tables("DtProductosServicios"),DtProductosServiciosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtProductosServicios) Is Nothing) Then
                Me.tableDtProductosServicios.InitVars
            End If
        End If
        Me.tableDtAlbaranesNuevo = CType(MyBase.Tables("DtAlbaranesNuevo"),DtAlbaranesNuevoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtAlbaranesNuevo) Is Nothing) Then
                Me.tableDtAlbaranesNuevo.InitVars
            End If
        End If
        Me.tableDtSeguimientoLineas = CType(MyBase.Tables("DtSeguimientoLineas"),DtSeguimientoLineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSeguimientoLineas) Is Nothing) Then
                Me.tableDtSeguimientoLineas.InitVars
            End If
        End If
        Me.tableDtSeguimientoVarios = CType(MyBase.Tables("DtSeguimientoVarios"),DtSeguimientoVariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtSeguimientoVarios) Is Nothing) Then
                Me.tableDtSeguimientoVarios.InitVars
            End If
        End If
        Me.tableDtTotalVentas = CType(MyBase.Tables("DtTotalVentas"),DtTotalVentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtTotalVentas) Is Nothing) Then
                Me.tableDtTotalVentas.InitVars
            End If
        End If
        Me.tableDtDocIvaFacRec = CType(MyBase.Tables("DtDocIvaFacRec"),DtDocIvaFacRecDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocIvaFacRec) Is Nothing) Then
                Me.tableDtDocIvaFacRec.InitVars
            End If
        End If
        Me.tableDtCajaConceptos = CType(MyBase.Tables("DtCajaConceptos"),DtCajaConceptosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtCajaConceptos) Is Nothing) Then
                Me.tableDtCajaConceptos.InitVars
            End If
        End If
        Me.tableDtAlbaranes = CType(MyBase.Tables("DtAlbaranes"),DtAlbaranesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtAlbaranes) Is Nothing) Then
                Me.tableDtAlbaranes.InitVars
            End If
        End If
        Me.tableDtDocFP = CType(MyBase.Tables("DtDocFP"),DtDocFPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDocFP) Is Nothing) Then
                Me.tableDtDocFP.InitVars
            End If
        End If
        Me.tableDtPagosComandas = CType(MyBase.Tables("DtPagosComandas"),DtPagosComandasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtPagosComandas) Is Nothing) Then
                Me.tableDtPagosComandas.InitVars
            End If
        End If
        Me.tableDtRelacionesPublicas = CType(MyBase.Tables("DtRelacionesPublicas"),DtRelacionesPublicasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtRelacionesPublicas) Is Nothing) Then
                Me.tableDtRelacionesPublicas.InitVars
            End If
        End If
        Me.tableDtDesgloseLineas = CType(MyBase.Tables("DtDesgloseLineas"),DtDesgloseLineasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDesgloseLineas) Is Nothing) Then
                Me.tableDtDesgloseLineas.InitVars
            End If
        End If
        Me.tableDtDesgloseVarios = CType(MyBase.Tables("DtDesgloseVarios"),DtDesgloseVariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtDesgloseVarios) Is Nothing) Then
                Me.tableDtDesgloseVarios.InitVars
            End If
        End If
        Me.tableDtAgrupaciones = CType(MyBase.Tables("DtAgrupaciones"),DtAgrupacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDtAgrupaciones) Is Nothing) Then
                Me.tableDtAgrupaciones.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsInformesDos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsInformesDos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDtResumenDiario = New DtResumenDiarioDataTable()
        MyBase.Tables.Add(Me.tableDtResumenDiario)
        Me.tableEspecial64 = New Especial64DataTable()
        MyBase.Tables.Add(Me.tableEspecial64)
        Me.tableDtProporciones = New DtProporcionesDataTable()
        MyBase.Tables.Add(Me.tableDtProporciones)
        Me.tableDtProductosServicios = New DtProductosServiciosDataTable()
        MyBase.Tables.Add(Me.tableDtProductosServicios)
        Me.tableDtAlbaranesNuevo = New DtAlbaranesNuevoDataTable()
        MyBase.Tables.Add(Me.tableDtAlbaranesNuevo)
        Me.tableDtSeguimientoLineas = New DtSeguimientoLineasDataTable()
        MyBase.Tables.Add(Me.tableDtSeguimientoLineas)
        Me.tableDtSeguimientoVarios = New DtSeguimientoVariosDataTable()
        MyBase.Tables.Add(Me.tableDtSeguimientoVarios)
        Me.tableDtTotalVentas = New DtTotalVentasDataTable()
        MyBase.Tables.Add(Me.tableDtTotalVentas)
        Me.tableDtDocIvaFacRec = New DtDocIvaFacRecDataTable()
        MyBase.Tables.Add(Me.tableDtDocIvaFacRec)
        Me.tableDtCajaConceptos = New DtCajaConceptosDataTable()
        MyBase.Tables.Add(Me.tableDtCajaConceptos)
        Me.tableDtAlbaranes = New DtAlbaranesDataTable()
        MyBase.Tables.Add(Me.tableDtAlbaranes)
        Me.tableDtDocFP = New DtDocFPDataTable()
        MyBase.Tables.Add(Me.tableDtDocFP)
        Me.tableDtPagosComandas = New DtPagosComandasDataTable()
        MyBase.Tables.Add(Me.tableDtPagosComandas)
        Me.tableDtRelacionesPublicas = New DtRelacionesPublicasDataTable()
        MyBase.Tables.Add(Me.tableDtRelacionesPublicas)
        Me.tableDtDesgloseLineas = New DtDesgloseLineasDataTable()
        MyBase.Tables.Add(Me.tableDtDesgloseLineas)
        Me.tableDtDesgloseVarios = New DtDesgloseVariosDataTable()
        MyBase.Tables.Add(Me.tableDtDesgloseVarios)
        Me.tableDtAgrupaciones = New DtAgrupacionesDataTable()
        MyBase.Tables.Add(Me.tableDtAgrupaciones)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub DtResumenDiarioRowChangeEventHandler(ByVal sender As Object, ByVal e As DtResumenDiarioRowChangeEvent)

    Public Delegate Sub Especial64RowChangeEventHandler(ByVal sender As Object, ByVal e As Especial64RowChangeEvent)

    Public Delegate Sub DtProporcionesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtProporcionesRowChangeEvent)

    Public Delegate Sub DtProductosServiciosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtProductosServiciosRowChangeEvent)

    Public Delegate Sub DtAlbaranesNuevoRowChangeEventHandler(ByVal sender As Object, ByVal e As DtAlbaranesNuevoRowChangeEvent)

    Public Delegate Sub DtSeguimientoLineasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtSeguimientoLineasRowChangeEvent)

    Public Delegate Sub DtSeguimientoVariosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtSeguimientoVariosRowChangeEvent)

    Public Delegate Sub DtTotalVentasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtTotalVentasRowChangeEvent)

    Public Delegate Sub DtDocIvaFacRecRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocIvaFacRecRowChangeEvent)

    Public Delegate Sub DtCajaConceptosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtCajaConceptosRowChangeEvent)

    Public Delegate Sub DtAlbaranesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtAlbaranesRowChangeEvent)

    Public Delegate Sub DtDocFPRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDocFPRowChangeEvent)

    Public Delegate Sub DtPagosComandasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtPagosComandasRowChangeEvent)

    Public Delegate Sub DtRelacionesPublicasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtRelacionesPublicasRowChangeEvent)

    Public Delegate Sub DtDesgloseLineasRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDesgloseLineasRowChangeEvent)

    Public Delegate Sub DtDesgloseVariosRowChangeEventHandler(ByVal sender As Object, ByVal e As DtDesgloseVariosRowChangeEvent)

    Public Delegate Sub DtAgrupacionesRowChangeEventHandler(ByVal sender As Object, ByVal e As DtAgrupacionesRowChangeEvent)

    Partial Public Class DtResumenDiarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtResumenDiarioRow)

        Private columnNumInicial As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Private columnNumFinal As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnFormaPago As Global.System.Data.DataColumn

        Private columnDescripcionFP As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtResumenDiario"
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

        Public ReadOnly Property NumInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumInicial
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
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

        Public ReadOnly Property NumFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumFinal
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property FormaPagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago
            End Get
        End Property

        Public ReadOnly Property DescripcionFPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionFP
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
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

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtResumenDiarioRow
            Get
                Return CType(Me.Rows(index),DtResumenDiarioRow)
            End Get
        End Property

        Public Event DtResumenDiarioRowChanging As DtResumenDiarioRowChangeEventHandler

        Public Event DtResumenDiarioRowChanged As DtResumenDiarioRowChangeEventHandler

        Public Event DtResumenDiarioRowDeleting As DtResumenDiarioRowChangeEventHandler

        Public Event DtResumenDiarioRowDeleted As DtResumenDiarioRowChangeEventHandler

        Public Overloads Sub AddDtResumenDiarioRow(ByVal row As DtResumenDiarioRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtResumenDiarioRow(ByVal NumInicial As String, ByVal Terminal As Decimal, ByVal Tipo As Decimal, ByVal Total_Documento As Decimal, ByVal NumTic As Decimal, ByVal NumFinal As String, ByVal Descripcion As String, ByVal Base1 As Decimal, ByVal IVA1 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Base2 As Decimal, ByVal IVA2 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Base3 As Decimal, ByVal IVA3 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Base4 As Decimal, ByVal IVA4 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Base5 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal FormaPago As Decimal, ByVal DescripcionFP As String, ByVal Importe As Decimal, ByVal Serie As String, ByVal Fecha As Date, ByVal Linea As Decimal, ByVal Numero As Decimal) As DtResumenDiarioRow
            Dim rowDtResumenDiarioRow As DtResumenDiarioRow = CType(Me.NewRow,DtResumenDiarioRow)
            Dim columnValuesArray() As Object = New Object() {NumInicial, Terminal, Tipo, Total_Documento, NumTic, NumFinal, Descripcion, Base1, IVA1, Importe_IVA1, Base2, IVA2, Importe_IVA2, Base3, IVA3, Importe_IVA3, Base4, IVA4, Importe_IVA4, Base5, IVA5, Importe_IVA5, FormaPago, DescripcionFP, Importe, Serie, Fecha, Linea, Numero}
            rowDtResumenDiarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtResumenDiarioRow)
            Return rowDtResumenDiarioRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtResumenDiarioDataTable = CType(MyBase.Clone,DtResumenDiarioDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtResumenDiarioDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumInicial = MyBase.Columns("NumInicial")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnNumTic = MyBase.Columns("NumTic")
            Me.columnNumFinal = MyBase.Columns("NumFinal")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnFormaPago = MyBase.Columns("FormaPago")
            Me.columnDescripcionFP = MyBase.Columns("DescripcionFP")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNumero = MyBase.Columns("Numero")
        End Sub

        Private Sub InitClass()
            Me.columnNumInicial = New Global.System.Data.DataColumn("NumInicial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumInicial)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
            Me.columnNumFinal = New Global.System.Data.DataColumn("NumFinal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumFinal)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnFormaPago = New Global.System.Data.DataColumn("FormaPago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaPago)
            Me.columnDescripcionFP = New Global.System.Data.DataColumn("DescripcionFP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionFP)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
        End Sub

        Public Function NewDtResumenDiarioRow() As DtResumenDiarioRow
            Return CType(Me.NewRow,DtResumenDiarioRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtResumenDiarioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtResumenDiarioRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtResumenDiarioRowChanged(Me, New DtResumenDiarioRowChangeEvent(CType(e.Row,DtResumenDiarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtResumenDiarioRowChanging(Me, New DtResumenDiarioRowChangeEvent(CType(e.Row,DtResumenDiarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtResumenDiarioRowDeleted(Me, New DtResumenDiarioRowChangeEvent(CType(e.Row,DtResumenDiarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtResumenDiarioRowDeleting(Me, New DtResumenDiarioRowChangeEvent(CType(e.Row,DtResumenDiarioRow), e.Action))
        End Sub

        Public Sub RemoveDtResumenDiarioRow(ByVal row As DtResumenDiarioRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtResumenDiarioRow
        Inherits Global.System.Data.DataRow

        Private tableDtResumenDiario As DtResumenDiarioDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtResumenDiario = CType(Me.Table,DtResumenDiarioDataTable)
        End Sub

        Public Property NumInicial() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.NumInicialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumInicial' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.NumInicialColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.TerminalColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.TipoColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.NumTicColumn) = value
            End Set
        End Property

        Public Property NumFinal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.NumFinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumFinal' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.NumFinalColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.DescripcionColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Base1Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Base2Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Base3Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Base4Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Base5Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property FormaPago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.FormaPagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.FormaPagoColumn) = value
            End Set
        End Property

        Public Property DescripcionFP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.DescripcionFPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionFP' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.DescripcionFPColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.ImporteColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.SerieColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.FechaColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.LineaColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtResumenDiario.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtResumenDiario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtResumenDiario.NumeroColumn) = value
            End Set
        End Property

        Public Function IsNumInicialNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.NumInicialColumn)
        End Function

        Public Sub SetNumInicialNull()
            Me(Me.tableDtResumenDiario.NumInicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtResumenDiario.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtResumenDiario.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtResumenDiario.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtResumenDiario.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumFinalNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.NumFinalColumn)
        End Function

        Public Sub SetNumFinalNull()
            Me(Me.tableDtResumenDiario.NumFinalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtResumenDiario.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtResumenDiario.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtResumenDiario.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtResumenDiario.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtResumenDiario.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtResumenDiario.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtResumenDiario.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtResumenDiario.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtResumenDiario.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtResumenDiario.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtResumenDiario.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtResumenDiario.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtResumenDiario.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtResumenDiario.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtResumenDiario.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtResumenDiario.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFormaPagoNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.FormaPagoColumn)
        End Function

        Public Sub SetFormaPagoNull()
            Me(Me.tableDtResumenDiario.FormaPagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionFPNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.DescripcionFPColumn)
        End Function

        Public Sub SetDescripcionFPNull()
            Me(Me.tableDtResumenDiario.DescripcionFPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableDtResumenDiario.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtResumenDiario.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtResumenDiario.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDtResumenDiario.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtResumenDiario.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtResumenDiario.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtResumenDiarioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtResumenDiarioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtResumenDiarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtResumenDiarioRow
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

    Partial Public Class Especial64DataTable
        Inherits Global.System.Data.TypedTableBase(Of Especial64Row)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnPMC As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnPMC_Base_Combinado As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnPMC_Aux_Combinado As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnNomDepar As Global.System.Data.DataColumn

        Private columnNomDeparAux As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnTotComensales As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Especial64"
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

        Public ReadOnly Property Tipo_De_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_De_Auxiliar
            End Get
        End Property

        Public ReadOnly Property IVA_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA_Incluido
            End Get
        End Property

        Public ReadOnly Property DepartamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento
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

        Public ReadOnly Property Departamento_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Aux_Combinado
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

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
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

        Public ReadOnly Property PMC_Base_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Base_Combinado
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

        Public ReadOnly Property PMC_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC_Aux_Combinado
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

        Public ReadOnly Property NomDeparColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomDepar
            End Get
        End Property

        Public ReadOnly Property NomDeparAuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomDeparAux
            End Get
        End Property

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property TotComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotComensales
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Especial64Row
            Get
                Return CType(Me.Rows(index),Especial64Row)
            End Get
        End Property

        Public Event Especial64RowChanging As Especial64RowChangeEventHandler

        Public Event Especial64RowChanged As Especial64RowChangeEventHandler

        Public Event Especial64RowDeleting As Especial64RowChangeEventHandler

        Public Event Especial64RowDeleted As Especial64RowChangeEventHandler

        Public Overloads Sub AddEspecial64Row(ByVal row As Especial64Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddEspecial64Row(ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Tipo_De_Auxiliar As Decimal, ByVal IVA_Incluido As Boolean, ByVal Departamento As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal PMC As Decimal, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal PMC_Base_Combinado As Decimal, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal PMC_Aux_Combinado As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal NomDepar As String, ByVal NomDeparAux As String, ByVal Salon As Decimal, ByVal TotComensales As Decimal) As Especial64Row
            Dim rowEspecial64Row As Especial64Row = CType(Me.NewRow,Especial64Row)
            Dim columnValuesArray() As Object = New Object() {PLU, PLU_Aux_Combinado, Tipo_De_Auxiliar, IVA_Incluido, Departamento, Descripcion_Base, Descripcion_Auxiliar, Departamento_Aux_Combinado, Descripcion, Unidades, PMC, Total_Real_Linea, Total_Con_Rec_Dto, PMC_Base_Combinado, Total_Base_Comb_Real_Linea, Total_Base_Comb_Con_Rec_Dto, PMC_Aux_Combinado, Total_Aux_Comb_Real_Linea, Total_Aux_Comb_Con_Rec_Dto, NomDepar, NomDeparAux, Salon, TotComensales}
            rowEspecial64Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowEspecial64Row)
            Return rowEspecial64Row
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Especial64DataTable = CType(MyBase.Clone,Especial64DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Especial64DataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnTipo_De_Auxiliar = MyBase.Columns("Tipo_De_Auxiliar")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnPMC = MyBase.Columns("PMC")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnPMC_Base_Combinado = MyBase.Columns("PMC_Base_Combinado")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnPMC_Aux_Combinado = MyBase.Columns("PMC_Aux_Combinado")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnNomDepar = MyBase.Columns("NomDepar")
            Me.columnNomDeparAux = MyBase.Columns("NomDeparAux")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnTotComensales = MyBase.Columns("TotComensales")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnTipo_De_Auxiliar = New Global.System.Data.DataColumn("Tipo_De_Auxiliar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_De_Auxiliar)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnDepartamento_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Aux_Combinado)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnPMC = New Global.System.Data.DataColumn("PMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnPMC_Base_Combinado = New Global.System.Data.DataColumn("PMC_Base_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Base_Combinado)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnPMC_Aux_Combinado = New Global.System.Data.DataColumn("PMC_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMC_Aux_Combinado)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnNomDepar = New Global.System.Data.DataColumn("NomDepar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomDepar)
            Me.columnNomDeparAux = New Global.System.Data.DataColumn("NomDeparAux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomDeparAux)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnTotComensales = New Global.System.Data.DataColumn("TotComensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotComensales)
        End Sub

        Public Function NewEspecial64Row() As Especial64Row
            Return CType(Me.NewRow,Especial64Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Especial64Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Especial64Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Especial64RowChanged(Me, New Especial64RowChangeEvent(CType(e.Row,Especial64Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Especial64RowChanging(Me, New Especial64RowChangeEvent(CType(e.Row,Especial64Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Especial64RowDeleted(Me, New Especial64RowChangeEvent(CType(e.Row,Especial64Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Especial64RowDeleting(Me, New Especial64RowChangeEvent(CType(e.Row,Especial64Row), e.Action))
        End Sub

        Public Sub RemoveEspecial64Row(ByVal row As Especial64Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Especial64Row
        Inherits Global.System.Data.DataRow

        Private tableEspecial64 As Especial64DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEspecial64 = CType(Me.Table,Especial64DataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Tipo_De_Auxiliar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Tipo_De_AuxiliarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_De_Auxiliar' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Tipo_De_AuxiliarColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.DepartamentoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.UnidadesColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.PMCColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property PMC_Base_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.PMC_Base_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Base_Combinado' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.PMC_Base_CombinadoColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Total_Base_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Real_Linea' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Total_Base_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property PMC_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.PMC_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC_Aux_Combinado' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.PMC_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Total_Aux_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Real_Linea' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Total_Aux_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property NomDepar() As String
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.NomDeparColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomDepar' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.NomDeparColumn) = value
            End Set
        End Property

        Public Property NomDeparAux() As String
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.NomDeparAuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomDeparAux' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.NomDeparAuxColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.SalonColumn) = value
            End Set
        End Property

        Public Property TotComensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEspecial64.TotComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotComensales' in table 'Especial64' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEspecial64.TotComensalesColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableEspecial64.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableEspecial64.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_De_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Tipo_De_AuxiliarColumn)
        End Function

        Public Sub SetTipo_De_AuxiliarNull()
            Me(Me.tableEspecial64.Tipo_De_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableEspecial64.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableEspecial64.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableEspecial64.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableEspecial64.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamento_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Departamento_Aux_CombinadoColumn)
        End Function

        Public Sub SetDepartamento_Aux_CombinadoNull()
            Me(Me.tableEspecial64.Departamento_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableEspecial64.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableEspecial64.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableEspecial64.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableEspecial64.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableEspecial64.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_Base_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.PMC_Base_CombinadoColumn)
        End Function

        Public Sub SetPMC_Base_CombinadoNull()
            Me(Me.tableEspecial64.PMC_Base_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Total_Base_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Real_LineaNull()
            Me(Me.tableEspecial64.Total_Base_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableEspecial64.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMC_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.PMC_Aux_CombinadoColumn)
        End Function

        Public Sub SetPMC_Aux_CombinadoNull()
            Me(Me.tableEspecial64.PMC_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Total_Aux_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Real_LineaNull()
            Me(Me.tableEspecial64.Total_Aux_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableEspecial64.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomDeparNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.NomDeparColumn)
        End Function

        Public Sub SetNomDeparNull()
            Me(Me.tableEspecial64.NomDeparColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomDeparAuxNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.NomDeparAuxColumn)
        End Function

        Public Sub SetNomDeparAuxNull()
            Me(Me.tableEspecial64.NomDeparAuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSalonNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.SalonColumn)
        End Function

        Public Sub SetSalonNull()
            Me(Me.tableEspecial64.SalonColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotComensalesNull() As Boolean
            Return Me.IsNull(Me.tableEspecial64.TotComensalesColumn)
        End Function

        Public Sub SetTotComensalesNull()
            Me(Me.tableEspecial64.TotComensalesColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class Especial64RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Especial64Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Especial64Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Especial64Row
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

    Partial Public Class DtProporcionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtProporcionesRow)

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnDescripcionPLU As Global.System.Data.DataColumn

        Private columnNum_Proporcion As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtProporciones"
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

        Public ReadOnly Property Num_ProporcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Proporcion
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtProporcionesRow
            Get
                Return CType(Me.Rows(index),DtProporcionesRow)
            End Get
        End Property

        Public Event DtProporcionesRowChanging As DtProporcionesRowChangeEventHandler

        Public Event DtProporcionesRowChanged As DtProporcionesRowChangeEventHandler

        Public Event DtProporcionesRowDeleting As DtProporcionesRowChangeEventHandler

        Public Event DtProporcionesRowDeleted As DtProporcionesRowChangeEventHandler

        Public Overloads Sub AddDtProporcionesRow(ByVal row As DtProporcionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtProporcionesRow(ByVal Unidades As Decimal, ByVal IVA_Incluido As Boolean, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal DescripcionPLU As String, ByVal Num_Proporcion As Decimal, ByVal Descripcion As String) As DtProporcionesRow
            Dim rowDtProporcionesRow As DtProporcionesRow = CType(Me.NewRow,DtProporcionesRow)
            Dim columnValuesArray() As Object = New Object() {Unidades, IVA_Incluido, Total_Real_Linea, Total_Con_Rec_Dto, PLU, PLU_Aux_Combinado, DescripcionPLU, Num_Proporcion, Descripcion}
            rowDtProporcionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtProporcionesRow)
            Return rowDtProporcionesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtProporcionesDataTable = CType(MyBase.Clone,DtProporcionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtProporcionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnDescripcionPLU = MyBase.Columns("DescripcionPLU")
            Me.columnNum_Proporcion = MyBase.Columns("Num_Proporcion")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnDescripcionPLU = New Global.System.Data.DataColumn("DescripcionPLU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionPLU)
            Me.columnNum_Proporcion = New Global.System.Data.DataColumn("Num_Proporcion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Proporcion)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewDtProporcionesRow() As DtProporcionesRow
            Return CType(Me.NewRow,DtProporcionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtProporcionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtProporcionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtProporcionesRowChanged(Me, New DtProporcionesRowChangeEvent(CType(e.Row,DtProporcionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtProporcionesRowChanging(Me, New DtProporcionesRowChangeEvent(CType(e.Row,DtProporcionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtProporcionesRowDeleted(Me, New DtProporcionesRowChangeEvent(CType(e.Row,DtProporcionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtProporcionesRowDeleting(Me, New DtProporcionesRowChangeEvent(CType(e.Row,DtProporcionesRow), e.Action))
        End Sub

        Public Sub RemoveDtProporcionesRow(ByVal row As DtProporcionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtProporcionesRow
        Inherits Global.System.Data.DataRow

        Private tableDtProporciones As DtProporcionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtProporciones = CType(Me.Table,DtProporcionesDataTable)
        End Sub

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.UnidadesColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property DescripcionPLU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.DescripcionPLUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionPLU' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.DescripcionPLUColumn) = value
            End Set
        End Property

        Public Property Num_Proporcion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.Num_ProporcionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Proporcion' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.Num_ProporcionColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtProporciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtProporciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProporciones.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtProporciones.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtProporciones.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtProporciones.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtProporciones.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtProporciones.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtProporciones.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.DescripcionPLUColumn)
        End Function

        Public Sub SetDescripcionPLUNull()
            Me(Me.tableDtProporciones.DescripcionPLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ProporcionNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.Num_ProporcionColumn)
        End Function

        Public Sub SetNum_ProporcionNull()
            Me(Me.tableDtProporciones.Num_ProporcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtProporciones.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtProporciones.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtProporcionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtProporcionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtProporcionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtProporcionesRow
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

    Partial Public Class DtProductosServiciosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtProductosServiciosRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnProducto_Servicio As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIva_Incluido As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtProductosServicios"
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

        Public ReadOnly Property Producto_ServicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducto_Servicio
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property Iva_IncluidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Incluido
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtProductosServiciosRow
            Get
                Return CType(Me.Rows(index),DtProductosServiciosRow)
            End Get
        End Property

        Public Event DtProductosServiciosRowChanging As DtProductosServiciosRowChangeEventHandler

        Public Event DtProductosServiciosRowChanged As DtProductosServiciosRowChangeEventHandler

        Public Event DtProductosServiciosRowDeleting As DtProductosServiciosRowChangeEventHandler

        Public Event DtProductosServiciosRowDeleted As DtProductosServiciosRowChangeEventHandler

        Public Overloads Sub AddDtProductosServiciosRow(ByVal row As DtProductosServiciosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtProductosServiciosRow(ByVal PLU As Decimal, ByVal Producto_Servicio As Decimal, ByVal Unidades As Decimal, ByVal Iva_Incluido As Boolean, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Descripcion As String) As DtProductosServiciosRow
            Dim rowDtProductosServiciosRow As DtProductosServiciosRow = CType(Me.NewRow,DtProductosServiciosRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Producto_Servicio, Unidades, Iva_Incluido, Total_Real_Linea, Total_Con_Rec_Dto, Descripcion}
            rowDtProductosServiciosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtProductosServiciosRow)
            Return rowDtProductosServiciosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtProductosServiciosDataTable = CType(MyBase.Clone,DtProductosServiciosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtProductosServiciosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnProducto_Servicio = MyBase.Columns("Producto_Servicio")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIva_Incluido = MyBase.Columns("Iva_Incluido")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnProducto_Servicio = New Global.System.Data.DataColumn("Producto_Servicio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto_Servicio)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIva_Incluido = New Global.System.Data.DataColumn("Iva_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Incluido)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
        End Sub

        Public Function NewDtProductosServiciosRow() As DtProductosServiciosRow
            Return CType(Me.NewRow,DtProductosServiciosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtProductosServiciosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtProductosServiciosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtProductosServiciosRowChanged(Me, New DtProductosServiciosRowChangeEvent(CType(e.Row,DtProductosServiciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtProductosServiciosRowChanging(Me, New DtProductosServiciosRowChangeEvent(CType(e.Row,DtProductosServiciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtProductosServiciosRowDeleted(Me, New DtProductosServiciosRowChangeEvent(CType(e.Row,DtProductosServiciosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtProductosServiciosRowDeleting(Me, New DtProductosServiciosRowChangeEvent(CType(e.Row,DtProductosServiciosRow), e.Action))
        End Sub

        Public Sub RemoveDtProductosServiciosRow(ByVal row As DtProductosServiciosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtProductosServiciosRow
        Inherits Global.System.Data.DataRow

        Private tableDtProductosServicios As DtProductosServiciosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtProductosServicios = CType(Me.Table,DtProductosServiciosDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProductosServicios.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtProductosServicios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProductosServicios.PLUColumn) = value
            End Set
        End Property

        Public Property Producto_Servicio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProductosServicios.Producto_ServicioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Producto_Servicio' in table 'DtProductosServicios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProductosServicios.Producto_ServicioColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProductosServicios.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtProductosServicios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProductosServicios.UnidadesColumn) = value
            End Set
        End Property

        Public Property Iva_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtProductosServicios.Iva_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Incluido' in table 'DtProductosServicios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProductosServicios.Iva_IncluidoColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProductosServicios.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtProductosServicios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProductosServicios.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtProductosServicios.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtProductosServicios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProductosServicios.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtProductosServicios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtProductosServicios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtProductosServicios.DescripcionColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtProductosServicios.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtProductosServicios.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProducto_ServicioNull() As Boolean
            Return Me.IsNull(Me.tableDtProductosServicios.Producto_ServicioColumn)
        End Function

        Public Sub SetProducto_ServicioNull()
            Me(Me.tableDtProductosServicios.Producto_ServicioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtProductosServicios.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtProductosServicios.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIva_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtProductosServicios.Iva_IncluidoColumn)
        End Function

        Public Sub SetIva_IncluidoNull()
            Me(Me.tableDtProductosServicios.Iva_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtProductosServicios.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtProductosServicios.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtProductosServicios.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtProductosServicios.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtProductosServicios.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtProductosServicios.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtProductosServiciosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtProductosServiciosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtProductosServiciosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtProductosServiciosRow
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

    Partial Public Class DtAlbaranesNuevoDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtAlbaranesNuevoRow)

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnCodigo_Cliente As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnImporte_Pago As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnDescripcionFP As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtAlbaranesNuevo"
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

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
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

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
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

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Importe_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pago
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property DescripcionFPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcionFP
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtAlbaranesNuevoRow
            Get
                Return CType(Me.Rows(index),DtAlbaranesNuevoRow)
            End Get
        End Property

        Public Event DtAlbaranesNuevoRowChanging As DtAlbaranesNuevoRowChangeEventHandler

        Public Event DtAlbaranesNuevoRowChanged As DtAlbaranesNuevoRowChangeEventHandler

        Public Event DtAlbaranesNuevoRowDeleting As DtAlbaranesNuevoRowChangeEventHandler

        Public Event DtAlbaranesNuevoRowDeleted As DtAlbaranesNuevoRowChangeEventHandler

        Public Overloads Sub AddDtAlbaranesNuevoRow(ByVal row As DtAlbaranesNuevoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtAlbaranesNuevoRow(ByVal Total_Documento As Decimal, ByVal Fecha As Date, ByVal Numero_Documento As String, ByVal Numero As Decimal, ByVal Codigo_Cliente As Decimal, ByVal Nombre_Cliente As String, ByVal Serie As String, ByVal Importe_Pago As Decimal, ByVal Forma_Pago As Decimal, ByVal DescripcionFP As String, ByVal Tipo As Decimal) As DtAlbaranesNuevoRow
            Dim rowDtAlbaranesNuevoRow As DtAlbaranesNuevoRow = CType(Me.NewRow,DtAlbaranesNuevoRow)
            Dim columnValuesArray() As Object = New Object() {Total_Documento, Fecha, Numero_Documento, Numero, Codigo_Cliente, Nombre_Cliente, Serie, Importe_Pago, Forma_Pago, DescripcionFP, Tipo}
            rowDtAlbaranesNuevoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtAlbaranesNuevoRow)
            Return rowDtAlbaranesNuevoRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtAlbaranesNuevoDataTable = CType(MyBase.Clone,DtAlbaranesNuevoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtAlbaranesNuevoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnCodigo_Cliente = MyBase.Columns("Codigo_Cliente")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnImporte_Pago = MyBase.Columns("Importe_Pago")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnDescripcionFP = MyBase.Columns("DescripcionFP")
            Me.columnTipo = MyBase.Columns("Tipo")
        End Sub

        Private Sub InitClass()
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnCodigo_Cliente = New Global.System.Data.DataColumn("Codigo_Cliente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Cliente)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnImporte_Pago = New Global.System.Data.DataColumn("Importe_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Pago)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnDescripcionFP = New Global.System.Data.DataColumn("DescripcionFP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcionFP)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
        End Sub

        Public Function NewDtAlbaranesNuevoRow() As DtAlbaranesNuevoRow
            Return CType(Me.NewRow,DtAlbaranesNuevoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtAlbaranesNuevoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtAlbaranesNuevoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtAlbaranesNuevoRowChanged(Me, New DtAlbaranesNuevoRowChangeEvent(CType(e.Row,DtAlbaranesNuevoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtAlbaranesNuevoRowChanging(Me, New DtAlbaranesNuevoRowChangeEvent(CType(e.Row,DtAlbaranesNuevoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtAlbaranesNuevoRowDeleted(Me, New DtAlbaranesNuevoRowChangeEvent(CType(e.Row,DtAlbaranesNuevoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtAlbaranesNuevoRowDeleting(Me, New DtAlbaranesNuevoRowChangeEvent(CType(e.Row,DtAlbaranesNuevoRow), e.Action))
        End Sub

        Public Sub RemoveDtAlbaranesNuevoRow(ByVal row As DtAlbaranesNuevoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtAlbaranesNuevoRow
        Inherits Global.System.Data.DataRow

        Private tableDtAlbaranesNuevo As DtAlbaranesNuevoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtAlbaranesNuevo = CType(Me.Table,DtAlbaranesNuevoDataTable)
        End Sub

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.FechaColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.NumeroColumn) = value
            End Set
        End Property

        Public Property Codigo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.Codigo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Cliente' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.Codigo_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.SerieColumn) = value
            End Set
        End Property

        Public Property Importe_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.Importe_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pago' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.Importe_PagoColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property DescripcionFP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.DescripcionFPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescripcionFP' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.DescripcionFPColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranesNuevo.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtAlbaranesNuevo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranesNuevo.TipoColumn) = value
            End Set
        End Property

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtAlbaranesNuevo.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtAlbaranesNuevo.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtAlbaranesNuevo.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtAlbaranesNuevo.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigo_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.Codigo_ClienteColumn)
        End Function

        Public Sub SetCodigo_ClienteNull()
            Me(Me.tableDtAlbaranesNuevo.Codigo_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtAlbaranesNuevo.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtAlbaranesNuevo.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.Importe_PagoColumn)
        End Function

        Public Sub SetImporte_PagoNull()
            Me(Me.tableDtAlbaranesNuevo.Importe_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtAlbaranesNuevo.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionFPNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.DescripcionFPColumn)
        End Function

        Public Sub SetDescripcionFPNull()
            Me(Me.tableDtAlbaranesNuevo.DescripcionFPColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranesNuevo.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtAlbaranesNuevo.TipoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtAlbaranesNuevoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtAlbaranesNuevoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtAlbaranesNuevoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtAlbaranesNuevoRow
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

    Partial Public Class DtSeguimientoLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSeguimientoLineasRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnTipo_Desglose As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnPersonal As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnInvitacion As Global.System.Data.DataColumn

        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtSeguimientoLineas"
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

        Public ReadOnly Property Tipo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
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

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacion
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtSeguimientoLineasRow
            Get
                Return CType(Me.Rows(index),DtSeguimientoLineasRow)
            End Get
        End Property

        Public Event DtSeguimientoLineasRowChanging As DtSeguimientoLineasRowChangeEventHandler

        Public Event DtSeguimientoLineasRowChanged As DtSeguimientoLineasRowChangeEventHandler

        Public Event DtSeguimientoLineasRowDeleting As DtSeguimientoLineasRowChangeEventHandler

        Public Event DtSeguimientoLineasRowDeleted As DtSeguimientoLineasRowChangeEventHandler

        Public Overloads Sub AddDtSeguimientoLineasRow(ByVal row As DtSeguimientoLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtSeguimientoLineasRow(ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Descripcion As String, ByVal Personal As Boolean, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Invitacion As Boolean, ByVal Tipo_De_Auxiliar As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal) As DtSeguimientoLineasRow
            Dim rowDtSeguimientoLineasRow As DtSeguimientoLineasRow = CType(Me.NewRow,DtSeguimientoLineasRow)
            Dim columnValuesArray() As Object = New Object() {PLU, PLU_Aux_Combinado, Tipo_Desglose, Descripcion, Personal, Unidades, Total_Con_Rec_Dto, Invitacion, Tipo_De_Auxiliar, Descripcion_Base, Descripcion_Auxiliar, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto}
            rowDtSeguimientoLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtSeguimientoLineasRow)
            Return rowDtSeguimientoLineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSeguimientoLineasDataTable = CType(MyBase.Clone,DtSeguimientoLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSeguimientoLineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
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
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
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

        Public Function NewDtSeguimientoLineasRow() As DtSeguimientoLineasRow
            Return CType(Me.NewRow,DtSeguimientoLineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSeguimientoLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSeguimientoLineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSeguimientoLineasRowChanged(Me, New DtSeguimientoLineasRowChangeEvent(CType(e.Row,DtSeguimientoLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSeguimientoLineasRowChanging(Me, New DtSeguimientoLineasRowChangeEvent(CType(e.Row,DtSeguimientoLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSeguimientoLineasRowDeleted(Me, New DtSeguimientoLineasRowChangeEvent(CType(e.Row,DtSeguimientoLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSeguimientoLineasRowDeleting(Me, New DtSeguimientoLineasRowChangeEvent(CType(e.Row,DtSeguimientoLineasRow), e.Action))
        End Sub

        Public Sub RemoveDtSeguimientoLineasRow(ByVal row As DtSeguimientoLineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSeguimientoLineasRow
        Inherits Global.System.Data.DataRow

        Private tableDtSeguimientoLineas As DtSeguimientoLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSeguimientoLineas = CType(Me.Table,DtSeguimientoLineasDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Tipo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.Tipo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.Tipo_DesgloseColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.PersonalColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitacion' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.InvitacionColumn) = value
            End Set
        End Property

        Public Property Tipo_De_Auxiliar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.Tipo_De_AuxiliarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_De_Auxiliar' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.Tipo_De_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoLineas.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtSeguimientoLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoLineas.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtSeguimientoLineas.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtSeguimientoLineas.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_DesgloseNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.Tipo_DesgloseColumn)
        End Function

        Public Sub SetTipo_DesgloseNull()
            Me(Me.tableDtSeguimientoLineas.Tipo_DesgloseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtSeguimientoLineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPersonalNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.PersonalColumn)
        End Function

        Public Sub SetPersonalNull()
            Me(Me.tableDtSeguimientoLineas.PersonalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtSeguimientoLineas.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtSeguimientoLineas.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInvitacionNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.InvitacionColumn)
        End Function

        Public Sub SetInvitacionNull()
            Me(Me.tableDtSeguimientoLineas.InvitacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_De_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.Tipo_De_AuxiliarColumn)
        End Function

        Public Sub SetTipo_De_AuxiliarNull()
            Me(Me.tableDtSeguimientoLineas.Tipo_De_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtSeguimientoLineas.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtSeguimientoLineas.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtSeguimientoLineas.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoLineas.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtSeguimientoLineas.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtSeguimientoLineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtSeguimientoLineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtSeguimientoLineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtSeguimientoLineasRow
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

    Partial Public Class DtSeguimientoVariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtSeguimientoVariosRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnInvitacion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnPersonal As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnTipo_Desglose As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtSeguimientoVarios"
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

        Public ReadOnly Property InvitacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacion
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

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Tipo_De_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_De_Auxiliar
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

        Public ReadOnly Property Tipo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtSeguimientoVariosRow
            Get
                Return CType(Me.Rows(index),DtSeguimientoVariosRow)
            End Get
        End Property

        Public Event DtSeguimientoVariosRowChanging As DtSeguimientoVariosRowChangeEventHandler

        Public Event DtSeguimientoVariosRowChanged As DtSeguimientoVariosRowChangeEventHandler

        Public Event DtSeguimientoVariosRowDeleting As DtSeguimientoVariosRowChangeEventHandler

        Public Event DtSeguimientoVariosRowDeleted As DtSeguimientoVariosRowChangeEventHandler

        Public Overloads Sub AddDtSeguimientoVariosRow(ByVal row As DtSeguimientoVariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtSeguimientoVariosRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Invitacion As Boolean, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Personal As Boolean, ByVal PLU_Aux_Combinado As Decimal, ByVal Tipo_De_Auxiliar As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Tipo_Desglose As Decimal) As DtSeguimientoVariosRow
            Dim rowDtSeguimientoVariosRow As DtSeguimientoVariosRow = CType(Me.NewRow,DtSeguimientoVariosRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Invitacion, Unidades, Total_Con_Rec_Dto, Personal, PLU_Aux_Combinado, Tipo_De_Auxiliar, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto, Descripcion_Base, Descripcion_Auxiliar, Tipo_Desglose}
            rowDtSeguimientoVariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtSeguimientoVariosRow)
            Return rowDtSeguimientoVariosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtSeguimientoVariosDataTable = CType(MyBase.Clone,DtSeguimientoVariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtSeguimientoVariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnInvitacion = MyBase.Columns("Invitacion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnTipo_De_Auxiliar = MyBase.Columns("Tipo_De_Auxiliar")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnInvitacion = New Global.System.Data.DataColumn("Invitacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnTipo_De_Auxiliar = New Global.System.Data.DataColumn("Tipo_De_Auxiliar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_De_Auxiliar)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
        End Sub

        Public Function NewDtSeguimientoVariosRow() As DtSeguimientoVariosRow
            Return CType(Me.NewRow,DtSeguimientoVariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtSeguimientoVariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtSeguimientoVariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtSeguimientoVariosRowChanged(Me, New DtSeguimientoVariosRowChangeEvent(CType(e.Row,DtSeguimientoVariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtSeguimientoVariosRowChanging(Me, New DtSeguimientoVariosRowChangeEvent(CType(e.Row,DtSeguimientoVariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtSeguimientoVariosRowDeleted(Me, New DtSeguimientoVariosRowChangeEvent(CType(e.Row,DtSeguimientoVariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtSeguimientoVariosRowDeleting(Me, New DtSeguimientoVariosRowChangeEvent(CType(e.Row,DtSeguimientoVariosRow), e.Action))
        End Sub

        Public Sub RemoveDtSeguimientoVariosRow(ByVal row As DtSeguimientoVariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtSeguimientoVariosRow
        Inherits Global.System.Data.DataRow

        Private tableDtSeguimientoVarios As DtSeguimientoVariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtSeguimientoVarios = CType(Me.Table,DtSeguimientoVariosDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.DescripcionColumn) = value
            End Set
        End Property

        Public Property Invitacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.InvitacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitacion' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.InvitacionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.PersonalColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Tipo_De_Auxiliar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.Tipo_De_AuxiliarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_De_Auxiliar' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.Tipo_De_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Tipo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtSeguimientoVarios.Tipo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose' in table 'DtSeguimientoVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtSeguimientoVarios.Tipo_DesgloseColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtSeguimientoVarios.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtSeguimientoVarios.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsInvitacionNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.InvitacionColumn)
        End Function

        Public Sub SetInvitacionNull()
            Me(Me.tableDtSeguimientoVarios.InvitacionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtSeguimientoVarios.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtSeguimientoVarios.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPersonalNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.PersonalColumn)
        End Function

        Public Sub SetPersonalNull()
            Me(Me.tableDtSeguimientoVarios.PersonalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtSeguimientoVarios.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_De_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.Tipo_De_AuxiliarColumn)
        End Function

        Public Sub SetTipo_De_AuxiliarNull()
            Me(Me.tableDtSeguimientoVarios.Tipo_De_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtSeguimientoVarios.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtSeguimientoVarios.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtSeguimientoVarios.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtSeguimientoVarios.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_DesgloseNull() As Boolean
            Return Me.IsNull(Me.tableDtSeguimientoVarios.Tipo_DesgloseColumn)
        End Function

        Public Sub SetTipo_DesgloseNull()
            Me(Me.tableDtSeguimientoVarios.Tipo_DesgloseColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtSeguimientoVariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtSeguimientoVariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtSeguimientoVariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtSeguimientoVariosRow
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

    Partial Public Class DtTotalVentasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtTotalVentasRow)

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnFacturado As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtTotalVentas"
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

        Public ReadOnly Property FacturadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturado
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtTotalVentasRow
            Get
                Return CType(Me.Rows(index),DtTotalVentasRow)
            End Get
        End Property

        Public Event DtTotalVentasRowChanging As DtTotalVentasRowChangeEventHandler

        Public Event DtTotalVentasRowChanged As DtTotalVentasRowChangeEventHandler

        Public Event DtTotalVentasRowDeleting As DtTotalVentasRowChangeEventHandler

        Public Event DtTotalVentasRowDeleted As DtTotalVentasRowChangeEventHandler

        Public Overloads Sub AddDtTotalVentasRow(ByVal row As DtTotalVentasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtTotalVentasRow(ByVal Fecha As Date, ByVal Tipo As Decimal, ByVal Total_Documento As Decimal, ByVal Facturado As Boolean, ByVal Terminal As Decimal) As DtTotalVentasRow
            Dim rowDtTotalVentasRow As DtTotalVentasRow = CType(Me.NewRow,DtTotalVentasRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Tipo, Total_Documento, Facturado, Terminal}
            rowDtTotalVentasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtTotalVentasRow)
            Return rowDtTotalVentasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtTotalVentasDataTable = CType(MyBase.Clone,DtTotalVentasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtTotalVentasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnFacturado = MyBase.Columns("Facturado")
            Me.columnTerminal = MyBase.Columns("Terminal")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnFacturado = New Global.System.Data.DataColumn("Facturado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturado)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
        End Sub

        Public Function NewDtTotalVentasRow() As DtTotalVentasRow
            Return CType(Me.NewRow,DtTotalVentasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtTotalVentasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtTotalVentasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtTotalVentasRowChanged(Me, New DtTotalVentasRowChangeEvent(CType(e.Row,DtTotalVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtTotalVentasRowChanging(Me, New DtTotalVentasRowChangeEvent(CType(e.Row,DtTotalVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtTotalVentasRowDeleted(Me, New DtTotalVentasRowChangeEvent(CType(e.Row,DtTotalVentasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtTotalVentasRowDeleting(Me, New DtTotalVentasRowChangeEvent(CType(e.Row,DtTotalVentasRow), e.Action))
        End Sub

        Public Sub RemoveDtTotalVentasRow(ByVal row As DtTotalVentasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtTotalVentasRow
        Inherits Global.System.Data.DataRow

        Private tableDtTotalVentas As DtTotalVentasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtTotalVentas = CType(Me.Table,DtTotalVentasDataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtTotalVentas.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtTotalVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTotalVentas.FechaColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTotalVentas.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtTotalVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTotalVentas.TipoColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTotalVentas.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtTotalVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTotalVentas.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Facturado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtTotalVentas.FacturadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturado' in table 'DtTotalVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTotalVentas.FacturadoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtTotalVentas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtTotalVentas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtTotalVentas.TerminalColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtTotalVentas.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtTotalVentas.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtTotalVentas.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtTotalVentas.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtTotalVentas.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtTotalVentas.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFacturadoNull() As Boolean
            Return Me.IsNull(Me.tableDtTotalVentas.FacturadoColumn)
        End Function

        Public Sub SetFacturadoNull()
            Me(Me.tableDtTotalVentas.FacturadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtTotalVentas.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtTotalVentas.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtTotalVentasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtTotalVentasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtTotalVentasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtTotalVentasRow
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

    Partial Public Class DtDocIvaFacRecDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocIvaFacRecRow)

        Private columnFecha As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNombre_Cliente As Global.System.Data.DataColumn

        Private columnCIF_Cliente As Global.System.Data.DataColumn

        Private columnFecha_Fra_Rectificada As Global.System.Data.DataColumn

        Private columnFra_Rectificada As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocIvaFacRec"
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

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Numero_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Documento
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property Nombre_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Cliente
            End Get
        End Property

        Public ReadOnly Property CIF_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCIF_Cliente
            End Get
        End Property

        Public ReadOnly Property Fecha_Fra_RectificadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Fra_Rectificada
            End Get
        End Property

        Public ReadOnly Property Fra_RectificadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFra_Rectificada
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocIvaFacRecRow
            Get
                Return CType(Me.Rows(index),DtDocIvaFacRecRow)
            End Get
        End Property

        Public Event DtDocIvaFacRecRowChanging As DtDocIvaFacRecRowChangeEventHandler

        Public Event DtDocIvaFacRecRowChanged As DtDocIvaFacRecRowChangeEventHandler

        Public Event DtDocIvaFacRecRowDeleting As DtDocIvaFacRecRowChangeEventHandler

        Public Event DtDocIvaFacRecRowDeleted As DtDocIvaFacRecRowChangeEventHandler

        Public Overloads Sub AddDtDocIvaFacRecRow(ByVal row As DtDocIvaFacRecRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocIvaFacRecRow(ByVal Fecha As Date, ByVal Base1 As Decimal, ByVal IVA1 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Base2 As Decimal, ByVal IVA2 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Base3 As Decimal, ByVal IVA3 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Base4 As Decimal, ByVal IVA4 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Base5 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Terminal As Decimal, ByVal Numero_Documento As String, ByVal Serie As String, ByVal Nombre_Cliente As String, ByVal CIF_Cliente As String, ByVal Fecha_Fra_Rectificada As Date, ByVal Fra_Rectificada As String) As DtDocIvaFacRecRow
            Dim rowDtDocIvaFacRecRow As DtDocIvaFacRecRow = CType(Me.NewRow,DtDocIvaFacRecRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, Base1, IVA1, Importe_IVA1, Base2, IVA2, Importe_IVA2, Base3, IVA3, Importe_IVA3, Base4, IVA4, Importe_IVA4, Base5, IVA5, Importe_IVA5, Terminal, Numero_Documento, Serie, Nombre_Cliente, CIF_Cliente, Fecha_Fra_Rectificada, Fra_Rectificada}
            rowDtDocIvaFacRecRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocIvaFacRecRow)
            Return rowDtDocIvaFacRecRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocIvaFacRecDataTable = CType(MyBase.Clone,DtDocIvaFacRecDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocIvaFacRecDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNombre_Cliente = MyBase.Columns("Nombre_Cliente")
            Me.columnCIF_Cliente = MyBase.Columns("CIF_Cliente")
            Me.columnFecha_Fra_Rectificada = MyBase.Columns("Fecha_Fra_Rectificada")
            Me.columnFra_Rectificada = MyBase.Columns("Fra_Rectificada")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNombre_Cliente = New Global.System.Data.DataColumn("Nombre_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Cliente)
            Me.columnCIF_Cliente = New Global.System.Data.DataColumn("CIF_Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCIF_Cliente)
            Me.columnFecha_Fra_Rectificada = New Global.System.Data.DataColumn("Fecha_Fra_Rectificada", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Fra_Rectificada)
            Me.columnFra_Rectificada = New Global.System.Data.DataColumn("Fra_Rectificada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFra_Rectificada)
        End Sub

        Public Function NewDtDocIvaFacRecRow() As DtDocIvaFacRecRow
            Return CType(Me.NewRow,DtDocIvaFacRecRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocIvaFacRecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocIvaFacRecRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocIvaFacRecRowChanged(Me, New DtDocIvaFacRecRowChangeEvent(CType(e.Row,DtDocIvaFacRecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocIvaFacRecRowChanging(Me, New DtDocIvaFacRecRowChangeEvent(CType(e.Row,DtDocIvaFacRecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocIvaFacRecRowDeleted(Me, New DtDocIvaFacRecRowChangeEvent(CType(e.Row,DtDocIvaFacRecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocIvaFacRecRowDeleting(Me, New DtDocIvaFacRecRowChangeEvent(CType(e.Row,DtDocIvaFacRecRow), e.Action))
        End Sub

        Public Sub RemoveDtDocIvaFacRecRow(ByVal row As DtDocIvaFacRecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocIvaFacRecRow
        Inherits Global.System.Data.DataRow

        Private tableDtDocIvaFacRec As DtDocIvaFacRecDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocIvaFacRec = CType(Me.Table,DtDocIvaFacRecDataTable)
        End Sub

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.FechaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Base1Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Base2Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Base3Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Base4Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Base5Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.TerminalColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.SerieColumn) = value
            End Set
        End Property

        Public Property Nombre_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Nombre_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Cliente' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Nombre_ClienteColumn) = value
            End Set
        End Property

        Public Property CIF_Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.CIF_ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CIF_Cliente' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.CIF_ClienteColumn) = value
            End Set
        End Property

        Public Property Fecha_Fra_Rectificada() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Fecha_Fra_RectificadaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Fra_Rectificada' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Fecha_Fra_RectificadaColumn) = value
            End Set
        End Property

        Public Property Fra_Rectificada() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocIvaFacRec.Fra_RectificadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fra_Rectificada' in table 'DtDocIvaFacRec' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocIvaFacRec.Fra_RectificadaColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtDocIvaFacRec.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocIvaFacRec.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocIvaFacRec.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocIvaFacRec.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocIvaFacRec.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocIvaFacRec.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocIvaFacRec.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocIvaFacRec.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocIvaFacRec.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocIvaFacRec.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocIvaFacRec.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocIvaFacRec.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocIvaFacRec.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocIvaFacRec.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocIvaFacRec.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtDocIvaFacRec.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocIvaFacRec.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtDocIvaFacRec.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocIvaFacRec.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombre_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Nombre_ClienteColumn)
        End Function

        Public Sub SetNombre_ClienteNull()
            Me(Me.tableDtDocIvaFacRec.Nombre_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCIF_ClienteNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.CIF_ClienteColumn)
        End Function

        Public Sub SetCIF_ClienteNull()
            Me(Me.tableDtDocIvaFacRec.CIF_ClienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_Fra_RectificadaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Fecha_Fra_RectificadaColumn)
        End Function

        Public Sub SetFecha_Fra_RectificadaNull()
            Me(Me.tableDtDocIvaFacRec.Fecha_Fra_RectificadaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFra_RectificadaNull() As Boolean
            Return Me.IsNull(Me.tableDtDocIvaFacRec.Fra_RectificadaColumn)
        End Function

        Public Sub SetFra_RectificadaNull()
            Me(Me.tableDtDocIvaFacRec.Fra_RectificadaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocIvaFacRecRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocIvaFacRecRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocIvaFacRecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocIvaFacRecRow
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

    Partial Public Class DtCajaConceptosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtCajaConceptosRow)

        Private columnNum_Concepto As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnImporte_Entrada As Global.System.Data.DataColumn

        Private columnImporte_Salida As Global.System.Data.DataColumn

        Private columnNumEntradas As Global.System.Data.DataColumn

        Private columnNumSalida As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtCajaConceptos"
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

        Public ReadOnly Property Num_ConceptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Concepto
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Importe_EntradaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Entrada
            End Get
        End Property

        Public ReadOnly Property Importe_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Salida
            End Get
        End Property

        Public ReadOnly Property NumEntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumEntradas
            End Get
        End Property

        Public ReadOnly Property NumSalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumSalida
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtCajaConceptosRow
            Get
                Return CType(Me.Rows(index),DtCajaConceptosRow)
            End Get
        End Property

        Public Event DtCajaConceptosRowChanging As DtCajaConceptosRowChangeEventHandler

        Public Event DtCajaConceptosRowChanged As DtCajaConceptosRowChangeEventHandler

        Public Event DtCajaConceptosRowDeleting As DtCajaConceptosRowChangeEventHandler

        Public Event DtCajaConceptosRowDeleted As DtCajaConceptosRowChangeEventHandler

        Public Overloads Sub AddDtCajaConceptosRow(ByVal row As DtCajaConceptosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtCajaConceptosRow(ByVal Num_Concepto As Decimal, ByVal Terminal As Decimal, ByVal Importe_Entrada As Decimal, ByVal Importe_Salida As Decimal, ByVal NumEntradas As Decimal, ByVal NumSalida As Decimal) As DtCajaConceptosRow
            Dim rowDtCajaConceptosRow As DtCajaConceptosRow = CType(Me.NewRow,DtCajaConceptosRow)
            Dim columnValuesArray() As Object = New Object() {Num_Concepto, Terminal, Importe_Entrada, Importe_Salida, NumEntradas, NumSalida}
            rowDtCajaConceptosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtCajaConceptosRow)
            Return rowDtCajaConceptosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtCajaConceptosDataTable = CType(MyBase.Clone,DtCajaConceptosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtCajaConceptosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNum_Concepto = MyBase.Columns("Num_Concepto")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnImporte_Entrada = MyBase.Columns("Importe_Entrada")
            Me.columnImporte_Salida = MyBase.Columns("Importe_Salida")
            Me.columnNumEntradas = MyBase.Columns("NumEntradas")
            Me.columnNumSalida = MyBase.Columns("NumSalida")
        End Sub

        Private Sub InitClass()
            Me.columnNum_Concepto = New Global.System.Data.DataColumn("Num_Concepto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Concepto)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnImporte_Entrada = New Global.System.Data.DataColumn("Importe_Entrada", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Entrada)
            Me.columnImporte_Salida = New Global.System.Data.DataColumn("Importe_Salida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_Salida)
            Me.columnNumEntradas = New Global.System.Data.DataColumn("NumEntradas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumEntradas)
            Me.columnNumSalida = New Global.System.Data.DataColumn("NumSalida", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumSalida)
        End Sub

        Public Function NewDtCajaConceptosRow() As DtCajaConceptosRow
            Return CType(Me.NewRow,DtCajaConceptosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtCajaConceptosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtCajaConceptosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtCajaConceptosRowChanged(Me, New DtCajaConceptosRowChangeEvent(CType(e.Row,DtCajaConceptosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtCajaConceptosRowChanging(Me, New DtCajaConceptosRowChangeEvent(CType(e.Row,DtCajaConceptosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtCajaConceptosRowDeleted(Me, New DtCajaConceptosRowChangeEvent(CType(e.Row,DtCajaConceptosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtCajaConceptosRowDeleting(Me, New DtCajaConceptosRowChangeEvent(CType(e.Row,DtCajaConceptosRow), e.Action))
        End Sub

        Public Sub RemoveDtCajaConceptosRow(ByVal row As DtCajaConceptosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtCajaConceptosRow
        Inherits Global.System.Data.DataRow

        Private tableDtCajaConceptos As DtCajaConceptosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtCajaConceptos = CType(Me.Table,DtCajaConceptosDataTable)
        End Sub

        Public Property Num_Concepto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaConceptos.Num_ConceptoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Concepto' in table 'DtCajaConceptos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaConceptos.Num_ConceptoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaConceptos.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtCajaConceptos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaConceptos.TerminalColumn) = value
            End Set
        End Property

        Public Property Importe_Entrada() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaConceptos.Importe_EntradaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Entrada' in table 'DtCajaConceptos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaConceptos.Importe_EntradaColumn) = value
            End Set
        End Property

        Public Property Importe_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaConceptos.Importe_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Salida' in table 'DtCajaConceptos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaConceptos.Importe_SalidaColumn) = value
            End Set
        End Property

        Public Property NumEntradas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaConceptos.NumEntradasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumEntradas' in table 'DtCajaConceptos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaConceptos.NumEntradasColumn) = value
            End Set
        End Property

        Public Property NumSalida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtCajaConceptos.NumSalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumSalida' in table 'DtCajaConceptos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtCajaConceptos.NumSalidaColumn) = value
            End Set
        End Property

        Public Function IsNum_ConceptoNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaConceptos.Num_ConceptoColumn)
        End Function

        Public Sub SetNum_ConceptoNull()
            Me(Me.tableDtCajaConceptos.Num_ConceptoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaConceptos.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtCajaConceptos.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_EntradaNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaConceptos.Importe_EntradaColumn)
        End Function

        Public Sub SetImporte_EntradaNull()
            Me(Me.tableDtCajaConceptos.Importe_EntradaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_SalidaNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaConceptos.Importe_SalidaColumn)
        End Function

        Public Sub SetImporte_SalidaNull()
            Me(Me.tableDtCajaConceptos.Importe_SalidaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumEntradasNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaConceptos.NumEntradasColumn)
        End Function

        Public Sub SetNumEntradasNull()
            Me(Me.tableDtCajaConceptos.NumEntradasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumSalidaNull() As Boolean
            Return Me.IsNull(Me.tableDtCajaConceptos.NumSalidaColumn)
        End Function

        Public Sub SetNumSalidaNull()
            Me(Me.tableDtCajaConceptos.NumSalidaColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtCajaConceptosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtCajaConceptosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtCajaConceptosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtCajaConceptosRow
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

    Partial Public Class DtAlbaranesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtAlbaranesRow)

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnNumero_Documento As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnNum_Impresiones As Global.System.Data.DataColumn

        Private columnPropina As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Private columnImporte_IVA5 As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnComensales As Global.System.Data.DataColumn

        Private columnFacturado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtAlbaranes"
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

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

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

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property Num_ImpresionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Impresiones
            End Get
        End Property

        Public ReadOnly Property PropinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropina
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        Public ReadOnly Property Importe_IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA5
            End Get
        End Property

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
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

        Public ReadOnly Property FacturadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtAlbaranesRow
            Get
                Return CType(Me.Rows(index),DtAlbaranesRow)
            End Get
        End Property

        Public Event DtAlbaranesRowChanging As DtAlbaranesRowChangeEventHandler

        Public Event DtAlbaranesRowChanged As DtAlbaranesRowChangeEventHandler

        Public Event DtAlbaranesRowDeleting As DtAlbaranesRowChangeEventHandler

        Public Event DtAlbaranesRowDeleted As DtAlbaranesRowChangeEventHandler

        Public Overloads Sub AddDtAlbaranesRow(ByVal row As DtAlbaranesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtAlbaranesRow(ByVal Forma_Pago As Decimal, ByVal Serie As String, ByVal Numero As Decimal, ByVal Numero_Documento As String, ByVal Mesa As Decimal, ByVal Terminal As Decimal, ByVal Num_Impresiones As Decimal, ByVal Propina As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal, ByVal Importe_IVA5 As Decimal, ByVal Total_Documento As Decimal, ByVal Fecha As Date, ByVal Comensales As Decimal, ByVal Facturado As Boolean) As DtAlbaranesRow
            Dim rowDtAlbaranesRow As DtAlbaranesRow = CType(Me.NewRow,DtAlbaranesRow)
            Dim columnValuesArray() As Object = New Object() {Forma_Pago, Serie, Numero, Numero_Documento, Mesa, Terminal, Num_Impresiones, Propina, Base1, Base2, Base3, Base4, Base5, IVA1, IVA2, IVA3, IVA4, IVA5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4, Importe_IVA5, Total_Documento, Fecha, Comensales, Facturado}
            rowDtAlbaranesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtAlbaranesRow)
            Return rowDtAlbaranesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtAlbaranesDataTable = CType(MyBase.Clone,DtAlbaranesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtAlbaranesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnNumero_Documento = MyBase.Columns("Numero_Documento")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnNum_Impresiones = MyBase.Columns("Num_Impresiones")
            Me.columnPropina = MyBase.Columns("Propina")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
            Me.columnImporte_IVA5 = MyBase.Columns("Importe_IVA5")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnComensales = MyBase.Columns("Comensales")
            Me.columnFacturado = MyBase.Columns("Facturado")
        End Sub

        Private Sub InitClass()
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnNumero_Documento = New Global.System.Data.DataColumn("Numero_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Documento)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnNum_Impresiones = New Global.System.Data.DataColumn("Num_Impresiones", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Impresiones)
            Me.columnPropina = New Global.System.Data.DataColumn("Propina", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropina)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
            Me.columnImporte_IVA5 = New Global.System.Data.DataColumn("Importe_IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA5)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnComensales = New Global.System.Data.DataColumn("Comensales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComensales)
            Me.columnFacturado = New Global.System.Data.DataColumn("Facturado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturado)
        End Sub

        Public Function NewDtAlbaranesRow() As DtAlbaranesRow
            Return CType(Me.NewRow,DtAlbaranesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtAlbaranesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtAlbaranesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtAlbaranesRowChanged(Me, New DtAlbaranesRowChangeEvent(CType(e.Row,DtAlbaranesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtAlbaranesRowChanging(Me, New DtAlbaranesRowChangeEvent(CType(e.Row,DtAlbaranesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtAlbaranesRowDeleted(Me, New DtAlbaranesRowChangeEvent(CType(e.Row,DtAlbaranesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtAlbaranesRowDeleting(Me, New DtAlbaranesRowChangeEvent(CType(e.Row,DtAlbaranesRow), e.Action))
        End Sub

        Public Sub RemoveDtAlbaranesRow(ByVal row As DtAlbaranesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtAlbaranesRow
        Inherits Global.System.Data.DataRow

        Private tableDtAlbaranes As DtAlbaranesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtAlbaranes = CType(Me.Table,DtAlbaranesDataTable)
        End Sub

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.NumeroColumn) = value
            End Set
        End Property

        Public Property Numero_Documento() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Numero_DocumentoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Documento' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Numero_DocumentoColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.MesaColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.TerminalColumn) = value
            End Set
        End Property

        Public Property Num_Impresiones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Num_ImpresionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Impresiones' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Num_ImpresionesColumn) = value
            End Set
        End Property

        Public Property Propina() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.PropinaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propina' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.PropinaColumn) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Base5Column) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.IVA5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Importe_IVA4Column) = value
            End Set
        End Property

        Public Property Importe_IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Importe_IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA5' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Importe_IVA5Column) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.FechaColumn) = value
            End Set
        End Property

        Public Property Comensales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.ComensalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comensales' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.ComensalesColumn) = value
            End Set
        End Property

        Public Property Facturado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtAlbaranes.FacturadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturado' in table 'DtAlbaranes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAlbaranes.FacturadoColumn) = value
            End Set
        End Property

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtAlbaranes.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtAlbaranes.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtAlbaranes.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumero_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Numero_DocumentoColumn)
        End Function

        Public Sub SetNumero_DocumentoNull()
            Me(Me.tableDtAlbaranes.Numero_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtAlbaranes.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtAlbaranes.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNum_ImpresionesNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Num_ImpresionesColumn)
        End Function

        Public Sub SetNum_ImpresionesNull()
            Me(Me.tableDtAlbaranes.Num_ImpresionesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPropinaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.PropinaColumn)
        End Function

        Public Sub SetPropinaNull()
            Me(Me.tableDtAlbaranes.PropinaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtAlbaranes.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtAlbaranes.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtAlbaranes.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtAlbaranes.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtAlbaranes.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtAlbaranes.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtAlbaranes.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtAlbaranes.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtAlbaranes.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtAlbaranes.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtAlbaranes.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtAlbaranes.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtAlbaranes.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtAlbaranes.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Importe_IVA5Column)
        End Function

        Public Sub SetImporte_IVA5Null()
            Me(Me.tableDtAlbaranes.Importe_IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtAlbaranes.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDtAlbaranes.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComensalesNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.ComensalesColumn)
        End Function

        Public Sub SetComensalesNull()
            Me(Me.tableDtAlbaranes.ComensalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFacturadoNull() As Boolean
            Return Me.IsNull(Me.tableDtAlbaranes.FacturadoColumn)
        End Function

        Public Sub SetFacturadoNull()
            Me(Me.tableDtAlbaranes.FacturadoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtAlbaranesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtAlbaranesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtAlbaranesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtAlbaranesRow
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

    Partial Public Class DtDocFPDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDocFPRow)

        Private columnSerie As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnTotal_Documento As Global.System.Data.DataColumn

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnNumInicial As Global.System.Data.DataColumn

        Private columnNumFinal As Global.System.Data.DataColumn

        Private columnNumTic As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnIVA1 As Global.System.Data.DataColumn

        Private columnIVA2 As Global.System.Data.DataColumn

        Private columnIVA3 As Global.System.Data.DataColumn

        Private columnIVA4 As Global.System.Data.DataColumn

        Private columnIVA5 As Global.System.Data.DataColumn

        Private columnBase1 As Global.System.Data.DataColumn

        Private columnBase2 As Global.System.Data.DataColumn

        Private columnBase3 As Global.System.Data.DataColumn

        Private columnBase4 As Global.System.Data.DataColumn

        Private columnBase5 As Global.System.Data.DataColumn

        Private columnImporte_IVA1 As Global.System.Data.DataColumn

        Private columnImporte_IVA2 As Global.System.Data.DataColumn

        Private columnImporte_IVA3 As Global.System.Data.DataColumn

        Private columnImporte_IVA4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDocFP"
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

        Public ReadOnly Property Total_DocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Documento
            End Get
        End Property

        Public ReadOnly Property TerminalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property NumInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumInicial
            End Get
        End Property

        Public ReadOnly Property NumFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumFinal
            End Get
        End Property

        Public ReadOnly Property NumTicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumTic
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA1
            End Get
        End Property

        Public ReadOnly Property IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA2
            End Get
        End Property

        Public ReadOnly Property IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA3
            End Get
        End Property

        Public ReadOnly Property IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA4
            End Get
        End Property

        Public ReadOnly Property IVA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIVA5
            End Get
        End Property

        Public ReadOnly Property Base1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase1
            End Get
        End Property

        Public ReadOnly Property Base2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase2
            End Get
        End Property

        Public ReadOnly Property Base3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase3
            End Get
        End Property

        Public ReadOnly Property Base4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase4
            End Get
        End Property

        Public ReadOnly Property Base5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBase5
            End Get
        End Property

        Public ReadOnly Property Importe_IVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA1
            End Get
        End Property

        Public ReadOnly Property Importe_IVA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA2
            End Get
        End Property

        Public ReadOnly Property Importe_IVA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA3
            End Get
        End Property

        Public ReadOnly Property Importe_IVA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_IVA4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDocFPRow
            Get
                Return CType(Me.Rows(index),DtDocFPRow)
            End Get
        End Property

        Public Event DtDocFPRowChanging As DtDocFPRowChangeEventHandler

        Public Event DtDocFPRowChanged As DtDocFPRowChangeEventHandler

        Public Event DtDocFPRowDeleting As DtDocFPRowChangeEventHandler

        Public Event DtDocFPRowDeleted As DtDocFPRowChangeEventHandler

        Public Overloads Sub AddDtDocFPRow(ByVal row As DtDocFPRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDocFPRow(ByVal Serie As String, ByVal Numero As Decimal, ByVal Total_Documento As Decimal, ByVal Terminal As Decimal, ByVal Tipo As Decimal, ByVal NumInicial As String, ByVal NumFinal As String, ByVal NumTic As Decimal, ByVal Descripcion As String, ByVal IVA1 As Decimal, ByVal IVA2 As Decimal, ByVal IVA3 As Decimal, ByVal IVA4 As Decimal, ByVal IVA5 As Decimal, ByVal Base1 As Decimal, ByVal Base2 As Decimal, ByVal Base3 As Decimal, ByVal Base4 As Decimal, ByVal Base5 As Decimal, ByVal Importe_IVA1 As Decimal, ByVal Importe_IVA2 As Decimal, ByVal Importe_IVA3 As Decimal, ByVal Importe_IVA4 As Decimal) As DtDocFPRow
            Dim rowDtDocFPRow As DtDocFPRow = CType(Me.NewRow,DtDocFPRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Numero, Total_Documento, Terminal, Tipo, NumInicial, NumFinal, NumTic, Descripcion, IVA1, IVA2, IVA3, IVA4, IVA5, Base1, Base2, Base3, Base4, Base5, Importe_IVA1, Importe_IVA2, Importe_IVA3, Importe_IVA4}
            rowDtDocFPRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDocFPRow)
            Return rowDtDocFPRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDocFPDataTable = CType(MyBase.Clone,DtDocFPDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDocFPDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnTotal_Documento = MyBase.Columns("Total_Documento")
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnNumInicial = MyBase.Columns("NumInicial")
            Me.columnNumFinal = MyBase.Columns("NumFinal")
            Me.columnNumTic = MyBase.Columns("NumTic")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnIVA1 = MyBase.Columns("IVA1")
            Me.columnIVA2 = MyBase.Columns("IVA2")
            Me.columnIVA3 = MyBase.Columns("IVA3")
            Me.columnIVA4 = MyBase.Columns("IVA4")
            Me.columnIVA5 = MyBase.Columns("IVA5")
            Me.columnBase1 = MyBase.Columns("Base1")
            Me.columnBase2 = MyBase.Columns("Base2")
            Me.columnBase3 = MyBase.Columns("Base3")
            Me.columnBase4 = MyBase.Columns("Base4")
            Me.columnBase5 = MyBase.Columns("Base5")
            Me.columnImporte_IVA1 = MyBase.Columns("Importe_IVA1")
            Me.columnImporte_IVA2 = MyBase.Columns("Importe_IVA2")
            Me.columnImporte_IVA3 = MyBase.Columns("Importe_IVA3")
            Me.columnImporte_IVA4 = MyBase.Columns("Importe_IVA4")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnTotal_Documento = New Global.System.Data.DataColumn("Total_Documento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Documento)
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnNumInicial = New Global.System.Data.DataColumn("NumInicial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumInicial)
            Me.columnNumFinal = New Global.System.Data.DataColumn("NumFinal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumFinal)
            Me.columnNumTic = New Global.System.Data.DataColumn("NumTic", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTic)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnIVA1 = New Global.System.Data.DataColumn("IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA1)
            Me.columnIVA2 = New Global.System.Data.DataColumn("IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA2)
            Me.columnIVA3 = New Global.System.Data.DataColumn("IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA3)
            Me.columnIVA4 = New Global.System.Data.DataColumn("IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA4)
            Me.columnIVA5 = New Global.System.Data.DataColumn("IVA5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA5)
            Me.columnBase1 = New Global.System.Data.DataColumn("Base1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase1)
            Me.columnBase2 = New Global.System.Data.DataColumn("Base2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase2)
            Me.columnBase3 = New Global.System.Data.DataColumn("Base3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase3)
            Me.columnBase4 = New Global.System.Data.DataColumn("Base4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase4)
            Me.columnBase5 = New Global.System.Data.DataColumn("Base5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBase5)
            Me.columnImporte_IVA1 = New Global.System.Data.DataColumn("Importe_IVA1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA1)
            Me.columnImporte_IVA2 = New Global.System.Data.DataColumn("Importe_IVA2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA2)
            Me.columnImporte_IVA3 = New Global.System.Data.DataColumn("Importe_IVA3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA3)
            Me.columnImporte_IVA4 = New Global.System.Data.DataColumn("Importe_IVA4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte_IVA4)
        End Sub

        Public Function NewDtDocFPRow() As DtDocFPRow
            Return CType(Me.NewRow,DtDocFPRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDocFPRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDocFPRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDocFPRowChanged(Me, New DtDocFPRowChangeEvent(CType(e.Row,DtDocFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDocFPRowChanging(Me, New DtDocFPRowChangeEvent(CType(e.Row,DtDocFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDocFPRowDeleted(Me, New DtDocFPRowChangeEvent(CType(e.Row,DtDocFPRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDocFPRowDeleting(Me, New DtDocFPRowChangeEvent(CType(e.Row,DtDocFPRow), e.Action))
        End Sub

        Public Sub RemoveDtDocFPRow(ByVal row As DtDocFPRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDocFPRow
        Inherits Global.System.Data.DataRow

        Private tableDtDocFP As DtDocFPDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDocFP = CType(Me.Table,DtDocFPDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.SerieColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.NumeroColumn) = value
            End Set
        End Property

        Public Property Total_Documento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Total_DocumentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Documento' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Total_DocumentoColumn) = value
            End Set
        End Property

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.TerminalColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.TipoColumn) = value
            End Set
        End Property

        Public Property NumInicial() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.NumInicialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumInicial' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.NumInicialColumn) = value
            End Set
        End Property

        Public Property NumFinal() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.NumFinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumFinal' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.NumFinalColumn) = value
            End Set
        End Property

        Public Property NumTic() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.NumTicColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTic' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.NumTicColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.DescripcionColumn) = value
            End Set
        End Property

        Public Property IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA1' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.IVA1Column) = value
            End Set
        End Property

        Public Property IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA2' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.IVA2Column) = value
            End Set
        End Property

        Public Property IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA3' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.IVA3Column) = value
            End Set
        End Property

        Public Property IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA4' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.IVA4Column) = value
            End Set
        End Property

        Public Property IVA5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.IVA5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA5' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.IVA5Column) = value
            End Set
        End Property

        Public Property Base1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Base1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base1' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Base1Column) = value
            End Set
        End Property

        Public Property Base2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Base2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base2' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Base2Column) = value
            End Set
        End Property

        Public Property Base3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Base3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base3' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Base3Column) = value
            End Set
        End Property

        Public Property Base4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Base4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base4' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Base4Column) = value
            End Set
        End Property

        Public Property Base5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Base5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Base5' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Base5Column) = value
            End Set
        End Property

        Public Property Importe_IVA1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Importe_IVA1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA1' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Importe_IVA1Column) = value
            End Set
        End Property

        Public Property Importe_IVA2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Importe_IVA2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA2' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Importe_IVA2Column) = value
            End Set
        End Property

        Public Property Importe_IVA3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Importe_IVA3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA3' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Importe_IVA3Column) = value
            End Set
        End Property

        Public Property Importe_IVA4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDocFP.Importe_IVA4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_IVA4' in table 'DtDocFP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDocFP.Importe_IVA4Column) = value
            End Set
        End Property

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDtDocFP.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDtDocFP.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_DocumentoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Total_DocumentoColumn)
        End Function

        Public Sub SetTotal_DocumentoNull()
            Me(Me.tableDtDocFP.Total_DocumentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtDocFP.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDtDocFP.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumInicialNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.NumInicialColumn)
        End Function

        Public Sub SetNumInicialNull()
            Me(Me.tableDtDocFP.NumInicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumFinalNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.NumFinalColumn)
        End Function

        Public Sub SetNumFinalNull()
            Me(Me.tableDtDocFP.NumFinalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumTicNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.NumTicColumn)
        End Function

        Public Sub SetNumTicNull()
            Me(Me.tableDtDocFP.NumTicColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtDocFP.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.IVA1Column)
        End Function

        Public Sub SetIVA1Null()
            Me(Me.tableDtDocFP.IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.IVA2Column)
        End Function

        Public Sub SetIVA2Null()
            Me(Me.tableDtDocFP.IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.IVA3Column)
        End Function

        Public Sub SetIVA3Null()
            Me(Me.tableDtDocFP.IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.IVA4Column)
        End Function

        Public Sub SetIVA4Null()
            Me(Me.tableDtDocFP.IVA4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.IVA5Column)
        End Function

        Public Sub SetIVA5Null()
            Me(Me.tableDtDocFP.IVA5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Base1Column)
        End Function

        Public Sub SetBase1Null()
            Me(Me.tableDtDocFP.Base1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Base2Column)
        End Function

        Public Sub SetBase2Null()
            Me(Me.tableDtDocFP.Base2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Base3Column)
        End Function

        Public Sub SetBase3Null()
            Me(Me.tableDtDocFP.Base3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Base4Column)
        End Function

        Public Sub SetBase4Null()
            Me(Me.tableDtDocFP.Base4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBase5Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Base5Column)
        End Function

        Public Sub SetBase5Null()
            Me(Me.tableDtDocFP.Base5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA1Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Importe_IVA1Column)
        End Function

        Public Sub SetImporte_IVA1Null()
            Me(Me.tableDtDocFP.Importe_IVA1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA2Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Importe_IVA2Column)
        End Function

        Public Sub SetImporte_IVA2Null()
            Me(Me.tableDtDocFP.Importe_IVA2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA3Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Importe_IVA3Column)
        End Function

        Public Sub SetImporte_IVA3Null()
            Me(Me.tableDtDocFP.Importe_IVA3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporte_IVA4Null() As Boolean
            Return Me.IsNull(Me.tableDtDocFP.Importe_IVA4Column)
        End Function

        Public Sub SetImporte_IVA4Null()
            Me(Me.tableDtDocFP.Importe_IVA4Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDocFPRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDocFPRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDocFPRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDocFPRow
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

    Partial Public Class DtPagosComandasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtPagosComandasRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnSalon_Barra As Global.System.Data.DataColumn

        Private columnMesa As Global.System.Data.DataColumn

        Private columnHora As Global.System.Data.DataColumn

        Private columnForma_Pago As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtPagosComandas"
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

        Public ReadOnly Property Salon_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Barra
            End Get
        End Property

        Public ReadOnly Property MesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesa
            End Get
        End Property

        Public ReadOnly Property HoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtPagosComandasRow
            Get
                Return CType(Me.Rows(index),DtPagosComandasRow)
            End Get
        End Property

        Public Event DtPagosComandasRowChanging As DtPagosComandasRowChangeEventHandler

        Public Event DtPagosComandasRowChanged As DtPagosComandasRowChangeEventHandler

        Public Event DtPagosComandasRowDeleting As DtPagosComandasRowChangeEventHandler

        Public Event DtPagosComandasRowDeleted As DtPagosComandasRowChangeEventHandler

        Public Overloads Sub AddDtPagosComandasRow(ByVal row As DtPagosComandasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtPagosComandasRow(ByVal Terminal As Decimal, ByVal Salon_Barra As Decimal, ByVal Mesa As Decimal, ByVal Hora As Date, ByVal Forma_Pago As Decimal, ByVal Importe As Decimal, ByVal Empleado As Decimal) As DtPagosComandasRow
            Dim rowDtPagosComandasRow As DtPagosComandasRow = CType(Me.NewRow,DtPagosComandasRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, Salon_Barra, Mesa, Hora, Forma_Pago, Importe, Empleado}
            rowDtPagosComandasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtPagosComandasRow)
            Return rowDtPagosComandasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtPagosComandasDataTable = CType(MyBase.Clone,DtPagosComandasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtPagosComandasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnSalon_Barra = MyBase.Columns("Salon_Barra")
            Me.columnMesa = MyBase.Columns("Mesa")
            Me.columnHora = MyBase.Columns("Hora")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnImporte = MyBase.Columns("Importe")
            Me.columnEmpleado = MyBase.Columns("Empleado")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnSalon_Barra = New Global.System.Data.DataColumn("Salon_Barra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon_Barra)
            Me.columnMesa = New Global.System.Data.DataColumn("Mesa", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesa)
            Me.columnHora = New Global.System.Data.DataColumn("Hora", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora)
            Me.columnForma_Pago = New Global.System.Data.DataColumn("Forma_Pago", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForma_Pago)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
        End Sub

        Public Function NewDtPagosComandasRow() As DtPagosComandasRow
            Return CType(Me.NewRow,DtPagosComandasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtPagosComandasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtPagosComandasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtPagosComandasRowChanged(Me, New DtPagosComandasRowChangeEvent(CType(e.Row,DtPagosComandasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtPagosComandasRowChanging(Me, New DtPagosComandasRowChangeEvent(CType(e.Row,DtPagosComandasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtPagosComandasRowDeleted(Me, New DtPagosComandasRowChangeEvent(CType(e.Row,DtPagosComandasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtPagosComandasRowDeleting(Me, New DtPagosComandasRowChangeEvent(CType(e.Row,DtPagosComandasRow), e.Action))
        End Sub

        Public Sub RemoveDtPagosComandasRow(ByVal row As DtPagosComandasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtPagosComandasRow
        Inherits Global.System.Data.DataRow

        Private tableDtPagosComandas As DtPagosComandasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtPagosComandas = CType(Me.Table,DtPagosComandasDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPagosComandas.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'DtPagosComandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPagosComandas.TerminalColumn) = value
            End Set
        End Property

        Public Property Salon_Barra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPagosComandas.Salon_BarraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Barra' in table 'DtPagosComandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPagosComandas.Salon_BarraColumn) = value
            End Set
        End Property

        Public Property Mesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPagosComandas.MesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesa' in table 'DtPagosComandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPagosComandas.MesaColumn) = value
            End Set
        End Property

        Public Property Hora() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDtPagosComandas.HoraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora' in table 'DtPagosComandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPagosComandas.HoraColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPagosComandas.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'DtPagosComandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPagosComandas.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPagosComandas.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'DtPagosComandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPagosComandas.ImporteColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtPagosComandas.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'DtPagosComandas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtPagosComandas.EmpleadoColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableDtPagosComandas.TerminalColumn)
        End Function

        Public Sub SetTerminalNull()
            Me(Me.tableDtPagosComandas.TerminalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSalon_BarraNull() As Boolean
            Return Me.IsNull(Me.tableDtPagosComandas.Salon_BarraColumn)
        End Function

        Public Sub SetSalon_BarraNull()
            Me(Me.tableDtPagosComandas.Salon_BarraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsMesaNull() As Boolean
            Return Me.IsNull(Me.tableDtPagosComandas.MesaColumn)
        End Function

        Public Sub SetMesaNull()
            Me(Me.tableDtPagosComandas.MesaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHoraNull() As Boolean
            Return Me.IsNull(Me.tableDtPagosComandas.HoraColumn)
        End Function

        Public Sub SetHoraNull()
            Me(Me.tableDtPagosComandas.HoraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsForma_PagoNull() As Boolean
            Return Me.IsNull(Me.tableDtPagosComandas.Forma_PagoColumn)
        End Function

        Public Sub SetForma_PagoNull()
            Me(Me.tableDtPagosComandas.Forma_PagoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteNull() As Boolean
            Return Me.IsNull(Me.tableDtPagosComandas.ImporteColumn)
        End Function

        Public Sub SetImporteNull()
            Me(Me.tableDtPagosComandas.ImporteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableDtPagosComandas.EmpleadoColumn)
        End Function

        Public Sub SetEmpleadoNull()
            Me(Me.tableDtPagosComandas.EmpleadoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtPagosComandasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtPagosComandasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtPagosComandasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtPagosComandasRow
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

    Partial Public Class DtRelacionesPublicasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtRelacionesPublicasRow)

        Private columnNumerico5 As Global.System.Data.DataColumn

        Private columnNumerico3 As Global.System.Data.DataColumn

        Private columnCadena1 As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnNumerico2 As Global.System.Data.DataColumn

        Private columnNumerico4 As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnRelacionesPublicas As Global.System.Data.DataColumn

        Private columnPLU As Global.System.Data.DataColumn

        Private columnComision As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnPor_Comision1 As Global.System.Data.DataColumn

        Private columnPor_Comision2 As Global.System.Data.DataColumn

        Private columnPor_Comision3 As Global.System.Data.DataColumn

        Private columnPor_Comision4 As Global.System.Data.DataColumn

        Private columnPor_Comision5 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtRelacionesPublicas"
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

        Public ReadOnly Property Numerico5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico5
            End Get
        End Property

        Public ReadOnly Property Numerico3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico3
            End Get
        End Property

        Public ReadOnly Property Cadena1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena1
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

        Public ReadOnly Property Numerico4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumerico4
            End Get
        End Property

        Public ReadOnly Property Total_Real_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Real_Linea
            End Get
        End Property

        Public ReadOnly Property UnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnidades
            End Get
        End Property

        Public ReadOnly Property RelacionesPublicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelacionesPublicas
            End Get
        End Property

        Public ReadOnly Property PLUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU
            End Get
        End Property

        Public ReadOnly Property ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComision
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Por_Comision1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_Comision1
            End Get
        End Property

        Public ReadOnly Property Por_Comision2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_Comision2
            End Get
        End Property

        Public ReadOnly Property Por_Comision3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_Comision3
            End Get
        End Property

        Public ReadOnly Property Por_Comision4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_Comision4
            End Get
        End Property

        Public ReadOnly Property Por_Comision5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPor_Comision5
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtRelacionesPublicasRow
            Get
                Return CType(Me.Rows(index),DtRelacionesPublicasRow)
            End Get
        End Property

        Public Event DtRelacionesPublicasRowChanging As DtRelacionesPublicasRowChangeEventHandler

        Public Event DtRelacionesPublicasRowChanged As DtRelacionesPublicasRowChangeEventHandler

        Public Event DtRelacionesPublicasRowDeleting As DtRelacionesPublicasRowChangeEventHandler

        Public Event DtRelacionesPublicasRowDeleted As DtRelacionesPublicasRowChangeEventHandler

        Public Overloads Sub AddDtRelacionesPublicasRow(ByVal row As DtRelacionesPublicasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtRelacionesPublicasRow(ByVal Numerico5 As Decimal, ByVal Numerico3 As Decimal, ByVal Cadena1 As String, ByVal Numerico1 As Decimal, ByVal Numerico2 As Decimal, ByVal Numerico4 As Decimal, ByVal Total_Real_Linea As Decimal, ByVal Unidades As Decimal, ByVal RelacionesPublicas As Decimal, ByVal PLU As Decimal, ByVal Comision As Decimal, ByVal Descripcion As String, ByVal Nombre As String, ByVal Por_Comision1 As Decimal, ByVal Por_Comision2 As Decimal, ByVal Por_Comision3 As Decimal, ByVal Por_Comision4 As Decimal, ByVal Por_Comision5 As Decimal) As DtRelacionesPublicasRow
            Dim rowDtRelacionesPublicasRow As DtRelacionesPublicasRow = CType(Me.NewRow,DtRelacionesPublicasRow)
            Dim columnValuesArray() As Object = New Object() {Numerico5, Numerico3, Cadena1, Numerico1, Numerico2, Numerico4, Total_Real_Linea, Unidades, RelacionesPublicas, PLU, Comision, Descripcion, Nombre, Por_Comision1, Por_Comision2, Por_Comision3, Por_Comision4, Por_Comision5}
            rowDtRelacionesPublicasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtRelacionesPublicasRow)
            Return rowDtRelacionesPublicasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtRelacionesPublicasDataTable = CType(MyBase.Clone,DtRelacionesPublicasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtRelacionesPublicasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnNumerico5 = MyBase.Columns("Numerico5")
            Me.columnNumerico3 = MyBase.Columns("Numerico3")
            Me.columnCadena1 = MyBase.Columns("Cadena1")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnNumerico2 = MyBase.Columns("Numerico2")
            Me.columnNumerico4 = MyBase.Columns("Numerico4")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnRelacionesPublicas = MyBase.Columns("RelacionesPublicas")
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnComision = MyBase.Columns("Comision")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnPor_Comision1 = MyBase.Columns("Por_Comision1")
            Me.columnPor_Comision2 = MyBase.Columns("Por_Comision2")
            Me.columnPor_Comision3 = MyBase.Columns("Por_Comision3")
            Me.columnPor_Comision4 = MyBase.Columns("Por_Comision4")
            Me.columnPor_Comision5 = MyBase.Columns("Por_Comision5")
        End Sub

        Private Sub InitClass()
            Me.columnNumerico5 = New Global.System.Data.DataColumn("Numerico5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico5)
            Me.columnNumerico3 = New Global.System.Data.DataColumn("Numerico3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico3)
            Me.columnCadena1 = New Global.System.Data.DataColumn("Cadena1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena1)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnNumerico2 = New Global.System.Data.DataColumn("Numerico2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico2)
            Me.columnNumerico4 = New Global.System.Data.DataColumn("Numerico4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico4)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnRelacionesPublicas = New Global.System.Data.DataColumn("RelacionesPublicas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelacionesPublicas)
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnComision = New Global.System.Data.DataColumn("Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComision)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnPor_Comision1 = New Global.System.Data.DataColumn("Por_Comision1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision1)
            Me.columnPor_Comision2 = New Global.System.Data.DataColumn("Por_Comision2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision2)
            Me.columnPor_Comision3 = New Global.System.Data.DataColumn("Por_Comision3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision3)
            Me.columnPor_Comision4 = New Global.System.Data.DataColumn("Por_Comision4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision4)
            Me.columnPor_Comision5 = New Global.System.Data.DataColumn("Por_Comision5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPor_Comision5)
        End Sub

        Public Function NewDtRelacionesPublicasRow() As DtRelacionesPublicasRow
            Return CType(Me.NewRow,DtRelacionesPublicasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtRelacionesPublicasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtRelacionesPublicasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtRelacionesPublicasRowChanged(Me, New DtRelacionesPublicasRowChangeEvent(CType(e.Row,DtRelacionesPublicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtRelacionesPublicasRowChanging(Me, New DtRelacionesPublicasRowChangeEvent(CType(e.Row,DtRelacionesPublicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtRelacionesPublicasRowDeleted(Me, New DtRelacionesPublicasRowChangeEvent(CType(e.Row,DtRelacionesPublicasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtRelacionesPublicasRowDeleting(Me, New DtRelacionesPublicasRowChangeEvent(CType(e.Row,DtRelacionesPublicasRow), e.Action))
        End Sub

        Public Sub RemoveDtRelacionesPublicasRow(ByVal row As DtRelacionesPublicasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtRelacionesPublicasRow
        Inherits Global.System.Data.DataRow

        Private tableDtRelacionesPublicas As DtRelacionesPublicasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtRelacionesPublicas = CType(Me.Table,DtRelacionesPublicasDataTable)
        End Sub

        Public Property Numerico5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Numerico5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico5' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Numerico5Column) = value
            End Set
        End Property

        Public Property Numerico3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Numerico3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico3' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Numerico3Column) = value
            End Set
        End Property

        Public Property Cadena1() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Cadena1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena1' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Cadena1Column) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Numerico1Column) = value
            End Set
        End Property

        Public Property Numerico2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Numerico2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico2' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Numerico2Column) = value
            End Set
        End Property

        Public Property Numerico4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Numerico4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico4' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Numerico4Column) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.UnidadesColumn) = value
            End Set
        End Property

        Public Property RelacionesPublicas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.RelacionesPublicasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelacionesPublicas' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.RelacionesPublicasColumn) = value
            End Set
        End Property

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.PLUColumn) = value
            End Set
        End Property

        Public Property Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comision' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.ComisionColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.NombreColumn) = value
            End Set
        End Property

        Public Property Por_Comision1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Por_Comision1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_Comision1' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Por_Comision1Column) = value
            End Set
        End Property

        Public Property Por_Comision2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Por_Comision2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_Comision2' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Por_Comision2Column) = value
            End Set
        End Property

        Public Property Por_Comision3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Por_Comision3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_Comision3' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Por_Comision3Column) = value
            End Set
        End Property

        Public Property Por_Comision4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Por_Comision4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_Comision4' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Por_Comision4Column) = value
            End Set
        End Property

        Public Property Por_Comision5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtRelacionesPublicas.Por_Comision5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Por_Comision5' in table 'DtRelacionesPublicas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtRelacionesPublicas.Por_Comision5Column) = value
            End Set
        End Property

        Public Function IsNumerico5Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Numerico5Column)
        End Function

        Public Sub SetNumerico5Null()
            Me(Me.tableDtRelacionesPublicas.Numerico5Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico3Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Numerico3Column)
        End Function

        Public Sub SetNumerico3Null()
            Me(Me.tableDtRelacionesPublicas.Numerico3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena1Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Cadena1Column)
        End Function

        Public Sub SetCadena1Null()
            Me(Me.tableDtRelacionesPublicas.Cadena1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableDtRelacionesPublicas.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico2Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Numerico2Column)
        End Function

        Public Sub SetNumerico2Null()
            Me(Me.tableDtRelacionesPublicas.Numerico2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico4Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Numerico4Column)
        End Function

        Public Sub SetNumerico4Null()
            Me(Me.tableDtRelacionesPublicas.Numerico4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtRelacionesPublicas.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtRelacionesPublicas.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsRelacionesPublicasNull() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.RelacionesPublicasColumn)
        End Function

        Public Sub SetRelacionesPublicasNull()
            Me(Me.tableDtRelacionesPublicas.RelacionesPublicasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtRelacionesPublicas.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsComisionNull() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.ComisionColumn)
        End Function

        Public Sub SetComisionNull()
            Me(Me.tableDtRelacionesPublicas.ComisionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtRelacionesPublicas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableDtRelacionesPublicas.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPor_Comision1Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Por_Comision1Column)
        End Function

        Public Sub SetPor_Comision1Null()
            Me(Me.tableDtRelacionesPublicas.Por_Comision1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPor_Comision2Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Por_Comision2Column)
        End Function

        Public Sub SetPor_Comision2Null()
            Me(Me.tableDtRelacionesPublicas.Por_Comision2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPor_Comision3Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Por_Comision3Column)
        End Function

        Public Sub SetPor_Comision3Null()
            Me(Me.tableDtRelacionesPublicas.Por_Comision3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPor_Comision4Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Por_Comision4Column)
        End Function

        Public Sub SetPor_Comision4Null()
            Me(Me.tableDtRelacionesPublicas.Por_Comision4Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPor_Comision5Null() As Boolean
            Return Me.IsNull(Me.tableDtRelacionesPublicas.Por_Comision5Column)
        End Function

        Public Sub SetPor_Comision5Null()
            Me(Me.tableDtRelacionesPublicas.Por_Comision5Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtRelacionesPublicasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtRelacionesPublicasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtRelacionesPublicasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtRelacionesPublicasRow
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

    Partial Public Class DtDesgloseLineasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDesgloseLineasRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnTipo_Desglose As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnObsoleto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDesgloseLineas"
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

        Public ReadOnly Property Tipo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose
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

        Public ReadOnly Property ObsoletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsoleto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDesgloseLineasRow
            Get
                Return CType(Me.Rows(index),DtDesgloseLineasRow)
            End Get
        End Property

        Public Event DtDesgloseLineasRowChanging As DtDesgloseLineasRowChangeEventHandler

        Public Event DtDesgloseLineasRowChanged As DtDesgloseLineasRowChangeEventHandler

        Public Event DtDesgloseLineasRowDeleting As DtDesgloseLineasRowChangeEventHandler

        Public Event DtDesgloseLineasRowDeleted As DtDesgloseLineasRowChangeEventHandler

        Public Overloads Sub AddDtDesgloseLineasRow(ByVal row As DtDesgloseLineasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDesgloseLineasRow(ByVal PLU As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Tipo_De_Auxiliar As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Obsoleto As Boolean) As DtDesgloseLineasRow
            Dim rowDtDesgloseLineasRow As DtDesgloseLineasRow = CType(Me.NewRow,DtDesgloseLineasRow)
            Dim columnValuesArray() As Object = New Object() {PLU, PLU_Aux_Combinado, Tipo_Desglose, Descripcion, Unidades, Total_Con_Rec_Dto, Tipo_De_Auxiliar, Descripcion_Base, Descripcion_Auxiliar, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Con_Rec_Dto, Obsoleto}
            rowDtDesgloseLineasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDesgloseLineasRow)
            Return rowDtDesgloseLineasRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDesgloseLineasDataTable = CType(MyBase.Clone,DtDesgloseLineasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDesgloseLineasDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnTipo_De_Auxiliar = MyBase.Columns("Tipo_De_Auxiliar")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnObsoleto = MyBase.Columns("Obsoleto")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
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
            Me.columnObsoleto = New Global.System.Data.DataColumn("Obsoleto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsoleto)
        End Sub

        Public Function NewDtDesgloseLineasRow() As DtDesgloseLineasRow
            Return CType(Me.NewRow,DtDesgloseLineasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDesgloseLineasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDesgloseLineasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDesgloseLineasRowChanged(Me, New DtDesgloseLineasRowChangeEvent(CType(e.Row,DtDesgloseLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDesgloseLineasRowChanging(Me, New DtDesgloseLineasRowChangeEvent(CType(e.Row,DtDesgloseLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDesgloseLineasRowDeleted(Me, New DtDesgloseLineasRowChangeEvent(CType(e.Row,DtDesgloseLineasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDesgloseLineasRowDeleting(Me, New DtDesgloseLineasRowChangeEvent(CType(e.Row,DtDesgloseLineasRow), e.Action))
        End Sub

        Public Sub RemoveDtDesgloseLineasRow(ByVal row As DtDesgloseLineasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDesgloseLineasRow
        Inherits Global.System.Data.DataRow

        Private tableDtDesgloseLineas As DtDesgloseLineasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDesgloseLineas = CType(Me.Table,DtDesgloseLineasDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.PLUColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Tipo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.Tipo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.Tipo_DesgloseColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Tipo_De_Auxiliar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.Tipo_De_AuxiliarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_De_Auxiliar' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.Tipo_De_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Obsoleto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseLineas.ObsoletoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obsoleto' in table 'DtDesgloseLineas' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseLineas.ObsoletoColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtDesgloseLineas.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtDesgloseLineas.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_DesgloseNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.Tipo_DesgloseColumn)
        End Function

        Public Sub SetTipo_DesgloseNull()
            Me(Me.tableDtDesgloseLineas.Tipo_DesgloseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtDesgloseLineas.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtDesgloseLineas.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtDesgloseLineas.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_De_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.Tipo_De_AuxiliarColumn)
        End Function

        Public Sub SetTipo_De_AuxiliarNull()
            Me(Me.tableDtDesgloseLineas.Tipo_De_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtDesgloseLineas.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtDesgloseLineas.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtDesgloseLineas.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtDesgloseLineas.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsObsoletoNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseLineas.ObsoletoColumn)
        End Function

        Public Sub SetObsoletoNull()
            Me(Me.tableDtDesgloseLineas.ObsoletoColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDesgloseLineasRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDesgloseLineasRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDesgloseLineasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDesgloseLineasRow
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

    Partial Public Class DtDesgloseVariosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtDesgloseVariosRow)

        Private columnPLU As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnTipo_Desglose As Global.System.Data.DataColumn

        Private columnObsoleto As Global.System.Data.DataColumn

        Private columnTipo_De_Auxiliar As Global.System.Data.DataColumn

        Private columnDescripcion_Base As Global.System.Data.DataColumn

        Private columnDescripcion_Auxiliar As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtDesgloseVarios"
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

        Public ReadOnly Property Total_Con_Rec_DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Con_Rec_Dto
            End Get
        End Property

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Tipo_DesgloseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Desglose
            End Get
        End Property

        Public ReadOnly Property ObsoletoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsoleto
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtDesgloseVariosRow
            Get
                Return CType(Me.Rows(index),DtDesgloseVariosRow)
            End Get
        End Property

        Public Event DtDesgloseVariosRowChanging As DtDesgloseVariosRowChangeEventHandler

        Public Event DtDesgloseVariosRowChanged As DtDesgloseVariosRowChangeEventHandler

        Public Event DtDesgloseVariosRowDeleting As DtDesgloseVariosRowChangeEventHandler

        Public Event DtDesgloseVariosRowDeleted As DtDesgloseVariosRowChangeEventHandler

        Public Overloads Sub AddDtDesgloseVariosRow(ByVal row As DtDesgloseVariosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtDesgloseVariosRow(ByVal PLU As Decimal, ByVal Descripcion As String, ByVal Unidades As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Tipo_Desglose As Decimal, ByVal Obsoleto As Boolean, ByVal Tipo_De_Auxiliar As Decimal, ByVal Descripcion_Base As String, ByVal Descripcion_Auxiliar As String) As DtDesgloseVariosRow
            Dim rowDtDesgloseVariosRow As DtDesgloseVariosRow = CType(Me.NewRow,DtDesgloseVariosRow)
            Dim columnValuesArray() As Object = New Object() {PLU, Descripcion, Unidades, Total_Con_Rec_Dto, PLU_Aux_Combinado, Tipo_Desglose, Obsoleto, Tipo_De_Auxiliar, Descripcion_Base, Descripcion_Auxiliar}
            rowDtDesgloseVariosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtDesgloseVariosRow)
            Return rowDtDesgloseVariosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtDesgloseVariosDataTable = CType(MyBase.Clone,DtDesgloseVariosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtDesgloseVariosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnPLU = MyBase.Columns("PLU")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnTipo_Desglose = MyBase.Columns("Tipo_Desglose")
            Me.columnObsoleto = MyBase.Columns("Obsoleto")
            Me.columnTipo_De_Auxiliar = MyBase.Columns("Tipo_De_Auxiliar")
            Me.columnDescripcion_Base = MyBase.Columns("Descripcion_Base")
            Me.columnDescripcion_Auxiliar = MyBase.Columns("Descripcion_Auxiliar")
        End Sub

        Private Sub InitClass()
            Me.columnPLU = New Global.System.Data.DataColumn("PLU", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnTipo_Desglose = New Global.System.Data.DataColumn("Tipo_Desglose", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Desglose)
            Me.columnObsoleto = New Global.System.Data.DataColumn("Obsoleto", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsoleto)
            Me.columnTipo_De_Auxiliar = New Global.System.Data.DataColumn("Tipo_De_Auxiliar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_De_Auxiliar)
            Me.columnDescripcion_Base = New Global.System.Data.DataColumn("Descripcion_Base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Base)
            Me.columnDescripcion_Auxiliar = New Global.System.Data.DataColumn("Descripcion_Auxiliar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Auxiliar)
        End Sub

        Public Function NewDtDesgloseVariosRow() As DtDesgloseVariosRow
            Return CType(Me.NewRow,DtDesgloseVariosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtDesgloseVariosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtDesgloseVariosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtDesgloseVariosRowChanged(Me, New DtDesgloseVariosRowChangeEvent(CType(e.Row,DtDesgloseVariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtDesgloseVariosRowChanging(Me, New DtDesgloseVariosRowChangeEvent(CType(e.Row,DtDesgloseVariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtDesgloseVariosRowDeleted(Me, New DtDesgloseVariosRowChangeEvent(CType(e.Row,DtDesgloseVariosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtDesgloseVariosRowDeleting(Me, New DtDesgloseVariosRowChangeEvent(CType(e.Row,DtDesgloseVariosRow), e.Action))
        End Sub

        Public Sub RemoveDtDesgloseVariosRow(ByVal row As DtDesgloseVariosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtDesgloseVariosRow
        Inherits Global.System.Data.DataRow

        Private tableDtDesgloseVarios As DtDesgloseVariosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtDesgloseVarios = CType(Me.Table,DtDesgloseVariosDataTable)
        End Sub

        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.PLUColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.DescripcionColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.UnidadesColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Tipo_Desglose() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.Tipo_DesgloseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Desglose' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.Tipo_DesgloseColumn) = value
            End Set
        End Property

        Public Property Obsoleto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.ObsoletoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obsoleto' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.ObsoletoColumn) = value
            End Set
        End Property

        Public Property Tipo_De_Auxiliar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.Tipo_De_AuxiliarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_De_Auxiliar' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.Tipo_De_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Descripcion_Base() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.Descripcion_BaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Base' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.Descripcion_BaseColumn) = value
            End Set
        End Property

        Public Property Descripcion_Auxiliar() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtDesgloseVarios.Descripcion_AuxiliarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Auxiliar' in table 'DtDesgloseVarios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtDesgloseVarios.Descripcion_AuxiliarColumn) = value
            End Set
        End Property

        Public Function IsPLUNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.PLUColumn)
        End Function

        Public Sub SetPLUNull()
            Me(Me.tableDtDesgloseVarios.PLUColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtDesgloseVarios.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtDesgloseVarios.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtDesgloseVarios.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtDesgloseVarios.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_DesgloseNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.Tipo_DesgloseColumn)
        End Function

        Public Sub SetTipo_DesgloseNull()
            Me(Me.tableDtDesgloseVarios.Tipo_DesgloseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsObsoletoNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.ObsoletoColumn)
        End Function

        Public Sub SetObsoletoNull()
            Me(Me.tableDtDesgloseVarios.ObsoletoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_De_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.Tipo_De_AuxiliarColumn)
        End Function

        Public Sub SetTipo_De_AuxiliarNull()
            Me(Me.tableDtDesgloseVarios.Tipo_De_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_BaseNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.Descripcion_BaseColumn)
        End Function

        Public Sub SetDescripcion_BaseNull()
            Me(Me.tableDtDesgloseVarios.Descripcion_BaseColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxiliarNull() As Boolean
            Return Me.IsNull(Me.tableDtDesgloseVarios.Descripcion_AuxiliarColumn)
        End Function

        Public Sub SetDescripcion_AuxiliarNull()
            Me(Me.tableDtDesgloseVarios.Descripcion_AuxiliarColumn) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtDesgloseVariosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtDesgloseVariosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtDesgloseVariosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtDesgloseVariosRow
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

    Partial Public Class DtAgrupacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtAgrupacionesRow)

        Private columnDepartamento As Global.System.Data.DataColumn

        Private columnPLU_Aux_Combinado As Global.System.Data.DataColumn

        Private columnEs_Plu_Combinado_SinDesComb As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnEs_Plu_Aux_Combinado_SinDesComb As Global.System.Data.DataColumn

        Private columnDescripcion_Aux As Global.System.Data.DataColumn

        Private columnDepartamento_Aux_Combinado As Global.System.Data.DataColumn

        Private columnUnidades As Global.System.Data.DataColumn

        Private columnIVA_Incluido As Global.System.Data.DataColumn

        Private columnTotal_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_General As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Base_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Real_Linea As Global.System.Data.DataColumn

        Private columnTotal_Aux_Comb_Con_Rec_Dto As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion_Aux As Global.System.Data.DataColumn

        Private columnNumericoInt2 As Global.System.Data.DataColumn

        Private columnNumerico1 As Global.System.Data.DataColumn

        Private columnNumerico2 As Global.System.Data.DataColumn

        Private columnCadena2 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtAgrupaciones"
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

        Public ReadOnly Property PLU_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLU_Aux_Combinado
            End Get
        End Property

        Public ReadOnly Property Es_Plu_Combinado_SinDesCombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Plu_Combinado_SinDesComb
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Es_Plu_Aux_Combinado_SinDesCombColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Plu_Aux_Combinado_SinDesComb
            End Get
        End Property

        Public ReadOnly Property Descripcion_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Aux
            End Get
        End Property

        Public ReadOnly Property Departamento_Aux_CombinadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamento_Aux_Combinado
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

        Public ReadOnly Property Tipo_Agrupacion_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_General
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

        Public ReadOnly Property Tipo_Agrupacion_AuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion_Aux
            End Get
        End Property

        Public ReadOnly Property NumericoInt2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumericoInt2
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

        Public ReadOnly Property Cadena2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCadena2
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtAgrupacionesRow
            Get
                Return CType(Me.Rows(index),DtAgrupacionesRow)
            End Get
        End Property

        Public Event DtAgrupacionesRowChanging As DtAgrupacionesRowChangeEventHandler

        Public Event DtAgrupacionesRowChanged As DtAgrupacionesRowChangeEventHandler

        Public Event DtAgrupacionesRowDeleting As DtAgrupacionesRowChangeEventHandler

        Public Event DtAgrupacionesRowDeleted As DtAgrupacionesRowChangeEventHandler

        Public Overloads Sub AddDtAgrupacionesRow(ByVal row As DtAgrupacionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtAgrupacionesRow(ByVal Departamento As Decimal, ByVal PLU_Aux_Combinado As Decimal, ByVal Es_Plu_Combinado_SinDesComb As Boolean, ByVal Descripcion As String, ByVal Es_Plu_Aux_Combinado_SinDesComb As Boolean, ByVal Descripcion_Aux As String, ByVal Departamento_Aux_Combinado As Decimal, ByVal Unidades As Decimal, ByVal IVA_Incluido As Boolean, ByVal Total_Real_Linea As Decimal, ByVal Total_Con_Rec_Dto As Decimal, ByVal Tipo_Agrupacion_General As Decimal, ByVal Total_Base_Comb_Real_Linea As Decimal, ByVal Total_Base_Comb_Con_Rec_Dto As Decimal, ByVal Total_Aux_Comb_Real_Linea As Decimal, ByVal Total_Aux_Comb_Con_Rec_Dto As Decimal, ByVal Tipo_Agrupacion_Aux As Decimal, ByVal NumericoInt2 As Integer, ByVal Numerico1 As Decimal, ByVal Numerico2 As Decimal, ByVal Cadena2 As String) As DtAgrupacionesRow
            Dim rowDtAgrupacionesRow As DtAgrupacionesRow = CType(Me.NewRow,DtAgrupacionesRow)
            Dim columnValuesArray() As Object = New Object() {Departamento, PLU_Aux_Combinado, Es_Plu_Combinado_SinDesComb, Descripcion, Es_Plu_Aux_Combinado_SinDesComb, Descripcion_Aux, Departamento_Aux_Combinado, Unidades, IVA_Incluido, Total_Real_Linea, Total_Con_Rec_Dto, Tipo_Agrupacion_General, Total_Base_Comb_Real_Linea, Total_Base_Comb_Con_Rec_Dto, Total_Aux_Comb_Real_Linea, Total_Aux_Comb_Con_Rec_Dto, Tipo_Agrupacion_Aux, NumericoInt2, Numerico1, Numerico2, Cadena2}
            rowDtAgrupacionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtAgrupacionesRow)
            Return rowDtAgrupacionesRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtAgrupacionesDataTable = CType(MyBase.Clone,DtAgrupacionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtAgrupacionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnDepartamento = MyBase.Columns("Departamento")
            Me.columnPLU_Aux_Combinado = MyBase.Columns("PLU_Aux_Combinado")
            Me.columnEs_Plu_Combinado_SinDesComb = MyBase.Columns("Es_Plu_Combinado_SinDesComb")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnEs_Plu_Aux_Combinado_SinDesComb = MyBase.Columns("Es_Plu_Aux_Combinado_SinDesComb")
            Me.columnDescripcion_Aux = MyBase.Columns("Descripcion_Aux")
            Me.columnDepartamento_Aux_Combinado = MyBase.Columns("Departamento_Aux_Combinado")
            Me.columnUnidades = MyBase.Columns("Unidades")
            Me.columnIVA_Incluido = MyBase.Columns("IVA_Incluido")
            Me.columnTotal_Real_Linea = MyBase.Columns("Total_Real_Linea")
            Me.columnTotal_Con_Rec_Dto = MyBase.Columns("Total_Con_Rec_Dto")
            Me.columnTipo_Agrupacion_General = MyBase.Columns("Tipo_Agrupacion_General")
            Me.columnTotal_Base_Comb_Real_Linea = MyBase.Columns("Total_Base_Comb_Real_Linea")
            Me.columnTotal_Base_Comb_Con_Rec_Dto = MyBase.Columns("Total_Base_Comb_Con_Rec_Dto")
            Me.columnTotal_Aux_Comb_Real_Linea = MyBase.Columns("Total_Aux_Comb_Real_Linea")
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = MyBase.Columns("Total_Aux_Comb_Con_Rec_Dto")
            Me.columnTipo_Agrupacion_Aux = MyBase.Columns("Tipo_Agrupacion_Aux")
            Me.columnNumericoInt2 = MyBase.Columns("NumericoInt2")
            Me.columnNumerico1 = MyBase.Columns("Numerico1")
            Me.columnNumerico2 = MyBase.Columns("Numerico2")
            Me.columnCadena2 = MyBase.Columns("Cadena2")
        End Sub

        Private Sub InitClass()
            Me.columnDepartamento = New Global.System.Data.DataColumn("Departamento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento)
            Me.columnPLU_Aux_Combinado = New Global.System.Data.DataColumn("PLU_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLU_Aux_Combinado)
            Me.columnEs_Plu_Combinado_SinDesComb = New Global.System.Data.DataColumn("Es_Plu_Combinado_SinDesComb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Plu_Combinado_SinDesComb)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnEs_Plu_Aux_Combinado_SinDesComb = New Global.System.Data.DataColumn("Es_Plu_Aux_Combinado_SinDesComb", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEs_Plu_Aux_Combinado_SinDesComb)
            Me.columnDescripcion_Aux = New Global.System.Data.DataColumn("Descripcion_Aux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion_Aux)
            Me.columnDepartamento_Aux_Combinado = New Global.System.Data.DataColumn("Departamento_Aux_Combinado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamento_Aux_Combinado)
            Me.columnUnidades = New Global.System.Data.DataColumn("Unidades", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnidades)
            Me.columnIVA_Incluido = New Global.System.Data.DataColumn("IVA_Incluido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIVA_Incluido)
            Me.columnTotal_Real_Linea = New Global.System.Data.DataColumn("Total_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Real_Linea)
            Me.columnTotal_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Con_Rec_Dto)
            Me.columnTipo_Agrupacion_General = New Global.System.Data.DataColumn("Tipo_Agrupacion_General", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_General)
            Me.columnTotal_Base_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Base_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Real_Linea)
            Me.columnTotal_Base_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Base_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Base_Comb_Con_Rec_Dto)
            Me.columnTotal_Aux_Comb_Real_Linea = New Global.System.Data.DataColumn("Total_Aux_Comb_Real_Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Real_Linea)
            Me.columnTotal_Aux_Comb_Con_Rec_Dto = New Global.System.Data.DataColumn("Total_Aux_Comb_Con_Rec_Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Aux_Comb_Con_Rec_Dto)
            Me.columnTipo_Agrupacion_Aux = New Global.System.Data.DataColumn("Tipo_Agrupacion_Aux", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Agrupacion_Aux)
            Me.columnNumericoInt2 = New Global.System.Data.DataColumn("NumericoInt2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumericoInt2)
            Me.columnNumerico1 = New Global.System.Data.DataColumn("Numerico1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico1)
            Me.columnNumerico2 = New Global.System.Data.DataColumn("Numerico2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumerico2)
            Me.columnCadena2 = New Global.System.Data.DataColumn("Cadena2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCadena2)
        End Sub

        Public Function NewDtAgrupacionesRow() As DtAgrupacionesRow
            Return CType(Me.NewRow,DtAgrupacionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtAgrupacionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtAgrupacionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtAgrupacionesRowChanged(Me, New DtAgrupacionesRowChangeEvent(CType(e.Row,DtAgrupacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtAgrupacionesRowChanging(Me, New DtAgrupacionesRowChangeEvent(CType(e.Row,DtAgrupacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtAgrupacionesRowDeleted(Me, New DtAgrupacionesRowChangeEvent(CType(e.Row,DtAgrupacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtAgrupacionesRowDeleting(Me, New DtAgrupacionesRowChangeEvent(CType(e.Row,DtAgrupacionesRow), e.Action))
        End Sub

        Public Sub RemoveDtAgrupacionesRow(ByVal row As DtAgrupacionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtAgrupacionesRow
        Inherits Global.System.Data.DataRow

        Private tableDtAgrupaciones As DtAgrupacionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtAgrupaciones = CType(Me.Table,DtAgrupacionesDataTable)
        End Sub

        Public Property Departamento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.DepartamentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.DepartamentoColumn) = value
            End Set
        End Property

        Public Property PLU_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.PLU_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU_Aux_Combinado' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.PLU_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Es_Plu_Combinado_SinDesComb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Es_Plu_Combinado_SinDesCombColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Plu_Combinado_SinDesComb' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Es_Plu_Combinado_SinDesCombColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.DescripcionColumn) = value
            End Set
        End Property

        Public Property Es_Plu_Aux_Combinado_SinDesComb() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Es_Plu_Aux_Combinado_SinDesCombColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Es_Plu_Aux_Combinado_SinDesComb' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Es_Plu_Aux_Combinado_SinDesCombColumn) = value
            End Set
        End Property

        Public Property Descripcion_Aux() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Descripcion_AuxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion_Aux' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Descripcion_AuxColumn) = value
            End Set
        End Property

        Public Property Departamento_Aux_Combinado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Departamento_Aux_CombinadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamento_Aux_Combinado' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Departamento_Aux_CombinadoColumn) = value
            End Set
        End Property

        Public Property Unidades() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.UnidadesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Unidades' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.UnidadesColumn) = value
            End Set
        End Property

        Public Property IVA_Incluido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.IVA_IncluidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IVA_Incluido' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.IVA_IncluidoColumn) = value
            End Set
        End Property

        Public Property Total_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Total_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Real_Linea' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Total_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Total_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Con_Rec_Dto' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Total_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Tipo_Agrupacion_General() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Tipo_Agrupacion_GeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_General' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Tipo_Agrupacion_GeneralColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Total_Base_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Real_Linea' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Total_Base_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Base_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Total_Base_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Base_Comb_Con_Rec_Dto' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Total_Base_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Real_Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Total_Aux_Comb_Real_LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Real_Linea' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Total_Aux_Comb_Real_LineaColumn) = value
            End Set
        End Property

        Public Property Total_Aux_Comb_Con_Rec_Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Total_Aux_Comb_Con_Rec_DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Aux_Comb_Con_Rec_Dto' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Total_Aux_Comb_Con_Rec_DtoColumn) = value
            End Set
        End Property

        Public Property Tipo_Agrupacion_Aux() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Tipo_Agrupacion_AuxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion_Aux' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Tipo_Agrupacion_AuxColumn) = value
            End Set
        End Property

        Public Property NumericoInt2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.NumericoInt2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumericoInt2' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.NumericoInt2Column) = value
            End Set
        End Property

        Public Property Numerico1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Numerico1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico1' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Numerico1Column) = value
            End Set
        End Property

        Public Property Numerico2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Numerico2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numerico2' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Numerico2Column) = value
            End Set
        End Property

        Public Property Cadena2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtAgrupaciones.Cadena2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cadena2' in table 'DtAgrupaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtAgrupaciones.Cadena2Column) = value
            End Set
        End Property

        Public Function IsDepartamentoNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.DepartamentoColumn)
        End Function

        Public Sub SetDepartamentoNull()
            Me(Me.tableDtAgrupaciones.DepartamentoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPLU_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.PLU_Aux_CombinadoColumn)
        End Function

        Public Sub SetPLU_Aux_CombinadoNull()
            Me(Me.tableDtAgrupaciones.PLU_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEs_Plu_Combinado_SinDesCombNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Es_Plu_Combinado_SinDesCombColumn)
        End Function

        Public Sub SetEs_Plu_Combinado_SinDesCombNull()
            Me(Me.tableDtAgrupaciones.Es_Plu_Combinado_SinDesCombColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtAgrupaciones.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsEs_Plu_Aux_Combinado_SinDesCombNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Es_Plu_Aux_Combinado_SinDesCombColumn)
        End Function

        Public Sub SetEs_Plu_Aux_Combinado_SinDesCombNull()
            Me(Me.tableDtAgrupaciones.Es_Plu_Aux_Combinado_SinDesCombColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcion_AuxNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Descripcion_AuxColumn)
        End Function

        Public Sub SetDescripcion_AuxNull()
            Me(Me.tableDtAgrupaciones.Descripcion_AuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDepartamento_Aux_CombinadoNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Departamento_Aux_CombinadoColumn)
        End Function

        Public Sub SetDepartamento_Aux_CombinadoNull()
            Me(Me.tableDtAgrupaciones.Departamento_Aux_CombinadoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUnidadesNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.UnidadesColumn)
        End Function

        Public Sub SetUnidadesNull()
            Me(Me.tableDtAgrupaciones.UnidadesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIVA_IncluidoNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.IVA_IncluidoColumn)
        End Function

        Public Sub SetIVA_IncluidoNull()
            Me(Me.tableDtAgrupaciones.IVA_IncluidoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Total_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Real_LineaNull()
            Me(Me.tableDtAgrupaciones.Total_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Total_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Con_Rec_DtoNull()
            Me(Me.tableDtAgrupaciones.Total_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_Agrupacion_GeneralNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Tipo_Agrupacion_GeneralColumn)
        End Function

        Public Sub SetTipo_Agrupacion_GeneralNull()
            Me(Me.tableDtAgrupaciones.Tipo_Agrupacion_GeneralColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Total_Base_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Real_LineaNull()
            Me(Me.tableDtAgrupaciones.Total_Base_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Base_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Total_Base_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Base_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtAgrupaciones.Total_Base_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Real_LineaNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Total_Aux_Comb_Real_LineaColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Real_LineaNull()
            Me(Me.tableDtAgrupaciones.Total_Aux_Comb_Real_LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotal_Aux_Comb_Con_Rec_DtoNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Total_Aux_Comb_Con_Rec_DtoColumn)
        End Function

        Public Sub SetTotal_Aux_Comb_Con_Rec_DtoNull()
            Me(Me.tableDtAgrupaciones.Total_Aux_Comb_Con_Rec_DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_Agrupacion_AuxNull() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Tipo_Agrupacion_AuxColumn)
        End Function

        Public Sub SetTipo_Agrupacion_AuxNull()
            Me(Me.tableDtAgrupaciones.Tipo_Agrupacion_AuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumericoInt2Null() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.NumericoInt2Column)
        End Function

        Public Sub SetNumericoInt2Null()
            Me(Me.tableDtAgrupaciones.NumericoInt2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico1Null() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Numerico1Column)
        End Function

        Public Sub SetNumerico1Null()
            Me(Me.tableDtAgrupaciones.Numerico1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumerico2Null() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Numerico2Column)
        End Function

        Public Sub SetNumerico2Null()
            Me(Me.tableDtAgrupaciones.Numerico2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCadena2Null() As Boolean
            Return Me.IsNull(Me.tableDtAgrupaciones.Cadena2Column)
        End Function

        Public Sub SetCadena2Null()
            Me(Me.tableDtAgrupaciones.Cadena2Column) = Global.System.Convert.DBNull
        End Sub

    End Class

    Public Class DtAgrupacionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As DtAgrupacionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As DtAgrupacionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DtAgrupacionesRow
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
