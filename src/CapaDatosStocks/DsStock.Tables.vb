Option Strict Off
Option Explicit On

'Members of the typed DataSet DsStock that its designer files lack: its constructor, tables, rows and
'row events, written from the columns its pieces and table adapters name.
Partial Public Class DsStock
    Inherits Global.System.Data.DataSet

    Private tableVistaReposicionTyC As VistaReposicionTyCDataTable
    Private tableDTStock As DTStockDataTable
    Private tableDTDesglose As DTDesgloseDataTable
    Private tableDTLinAlba As DTLinAlbaDataTable
    Private tableDTTotales As DTTotalesDataTable
    Private tableDTInventario As DTInventarioDataTable
    Private tableDTComprobacion As DTComprobacionDataTable
    Private tableDTFabricar As DTFabricarDataTable
    Private tableDTRepos As DTReposDataTable
    Private tableDTStockIni As DTStockIniDataTable
    Private tableDTCompraVenta As DTCompraVentaDataTable
    Private tableDTLisVal As DTLisValDataTable
    Private tableDTLisValSin As DTLisValSinDataTable
    Private tableDTValReg As DTValRegDataTable
    Private tableDTComprasUds As DTComprasUdsDataTable
    Private tableDTBeneficios As DTBeneficiosDataTable
    Private tableDTMinMax As DTMinMaxDataTable
    Private tableDTModiPrec As DTModiPrecDataTable
    Private tableDTPrePedidos As DTPrePedidosDataTable
    Private tableDTLisPC As DTLisPCDataTable
    Private tableDTRaster As DTRasterDataTable
    Private tableDTComprobacionCabe As DTComprobacionCabeDataTable
    Private tableDTAlter As DTAlterDataTable
    Private tableDTComprobacion_Lineas_TyC As DTComprobacion_Lineas_TyCDataTable
    Private tableDTInventario_TyC As DTInventario_TyCDataTable
    Private tableDTASCIITyC As DTASCIITyCDataTable
    Private tableDTInventarioRaro As DTInventarioRaroDataTable
    Private tableDTInventarioEntSal As DTInventarioEntSalDataTable
    Private tableDTCompraVentaEsp As DTCompraVentaEspDataTable
    Private tableDTCompraVentaInter As DTCompraVentaInterDataTable
    Private tableDTLisVentasDesglosadas As DTLisVentasDesglosadasDataTable
    Private tableDTCV As DTCVDataTable
    Private tableDTMinMaxTycControl As DTMinMaxTycControlDataTable
    Private tableDTMinMaxDesgloseTyC As DTMinMaxDesgloseTyCDataTable
    Private tableDtReposicionTyC As DtReposicionTyCDataTable
    Private tableDTProductos As DTProductosDataTable

    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VistaReposicionTyC() As VistaReposicionTyCDataTable
        Get
            Return Me.tableVistaReposicionTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTStock() As DTStockDataTable
        Get
            Return Me.tableDTStock
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTDesglose() As DTDesgloseDataTable
        Get
            Return Me.tableDTDesglose
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLinAlba() As DTLinAlbaDataTable
        Get
            Return Me.tableDTLinAlba
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTTotales() As DTTotalesDataTable
        Get
            Return Me.tableDTTotales
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTInventario() As DTInventarioDataTable
        Get
            Return Me.tableDTInventario
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTComprobacion() As DTComprobacionDataTable
        Get
            Return Me.tableDTComprobacion
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTFabricar() As DTFabricarDataTable
        Get
            Return Me.tableDTFabricar
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTRepos() As DTReposDataTable
        Get
            Return Me.tableDTRepos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTStockIni() As DTStockIniDataTable
        Get
            Return Me.tableDTStockIni
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTCompraVenta() As DTCompraVentaDataTable
        Get
            Return Me.tableDTCompraVenta
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLisVal() As DTLisValDataTable
        Get
            Return Me.tableDTLisVal
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLisValSin() As DTLisValSinDataTable
        Get
            Return Me.tableDTLisValSin
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTValReg() As DTValRegDataTable
        Get
            Return Me.tableDTValReg
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTComprasUds() As DTComprasUdsDataTable
        Get
            Return Me.tableDTComprasUds
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTBeneficios() As DTBeneficiosDataTable
        Get
            Return Me.tableDTBeneficios
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTMinMax() As DTMinMaxDataTable
        Get
            Return Me.tableDTMinMax
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTModiPrec() As DTModiPrecDataTable
        Get
            Return Me.tableDTModiPrec
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTPrePedidos() As DTPrePedidosDataTable
        Get
            Return Me.tableDTPrePedidos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLisPC() As DTLisPCDataTable
        Get
            Return Me.tableDTLisPC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTRaster() As DTRasterDataTable
        Get
            Return Me.tableDTRaster
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTComprobacionCabe() As DTComprobacionCabeDataTable
        Get
            Return Me.tableDTComprobacionCabe
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTAlter() As DTAlterDataTable
        Get
            Return Me.tableDTAlter
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTComprobacion_Lineas_TyC() As DTComprobacion_Lineas_TyCDataTable
        Get
            Return Me.tableDTComprobacion_Lineas_TyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTInventario_TyC() As DTInventario_TyCDataTable
        Get
            Return Me.tableDTInventario_TyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTASCIITyC() As DTASCIITyCDataTable
        Get
            Return Me.tableDTASCIITyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTInventarioRaro() As DTInventarioRaroDataTable
        Get
            Return Me.tableDTInventarioRaro
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTInventarioEntSal() As DTInventarioEntSalDataTable
        Get
            Return Me.tableDTInventarioEntSal
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTCompraVentaEsp() As DTCompraVentaEspDataTable
        Get
            Return Me.tableDTCompraVentaEsp
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTCompraVentaInter() As DTCompraVentaInterDataTable
        Get
            Return Me.tableDTCompraVentaInter
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTLisVentasDesglosadas() As DTLisVentasDesglosadasDataTable
        Get
            Return Me.tableDTLisVentasDesglosadas
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTCV() As DTCVDataTable
        Get
            Return Me.tableDTCV
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTMinMaxTycControl() As DTMinMaxTycControlDataTable
        Get
            Return Me.tableDTMinMaxTycControl
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTMinMaxDesgloseTyC() As DTMinMaxDesgloseTyCDataTable
        Get
            Return Me.tableDTMinMaxDesgloseTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DtReposicionTyC() As DtReposicionTyCDataTable
        Get
            Return Me.tableDtReposicionTyC
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DTProductos() As DTProductosDataTable
        Get
            Return Me.tableDTProductos
        End Get
    End Property

    Public Delegate Sub VistaReposicionTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As VistaReposicionTyCRowChangeEvent)

    Public Delegate Sub DTStockRowChangeEventHandler(ByVal sender As Object, ByVal e As DTStockRowChangeEvent)

    Public Delegate Sub DTDesgloseRowChangeEventHandler(ByVal sender As Object, ByVal e As DTDesgloseRowChangeEvent)

    Public Delegate Sub DTLinAlbaRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLinAlbaRowChangeEvent)

    Public Delegate Sub DTTotalesRowChangeEventHandler(ByVal sender As Object, ByVal e As DTTotalesRowChangeEvent)

    Public Delegate Sub DTInventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As DTInventarioRowChangeEvent)

    Public Delegate Sub DTComprobacionRowChangeEventHandler(ByVal sender As Object, ByVal e As DTComprobacionRowChangeEvent)

    Public Delegate Sub DTFabricarRowChangeEventHandler(ByVal sender As Object, ByVal e As DTFabricarRowChangeEvent)

    Public Delegate Sub DTReposRowChangeEventHandler(ByVal sender As Object, ByVal e As DTReposRowChangeEvent)

    Public Delegate Sub DTStockIniRowChangeEventHandler(ByVal sender As Object, ByVal e As DTStockIniRowChangeEvent)

    Public Delegate Sub DTCompraVentaRowChangeEventHandler(ByVal sender As Object, ByVal e As DTCompraVentaRowChangeEvent)

    Public Delegate Sub DTLisValRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLisValRowChangeEvent)

    Public Delegate Sub DTLisValSinRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLisValSinRowChangeEvent)

    Public Delegate Sub DTValRegRowChangeEventHandler(ByVal sender As Object, ByVal e As DTValRegRowChangeEvent)

    Public Delegate Sub DTComprasUdsRowChangeEventHandler(ByVal sender As Object, ByVal e As DTComprasUdsRowChangeEvent)

    Public Delegate Sub DTBeneficiosRowChangeEventHandler(ByVal sender As Object, ByVal e As DTBeneficiosRowChangeEvent)

    Public Delegate Sub DTMinMaxRowChangeEventHandler(ByVal sender As Object, ByVal e As DTMinMaxRowChangeEvent)

    Public Delegate Sub DTModiPrecRowChangeEventHandler(ByVal sender As Object, ByVal e As DTModiPrecRowChangeEvent)

    Public Delegate Sub DTPrePedidosRowChangeEventHandler(ByVal sender As Object, ByVal e As DTPrePedidosRowChangeEvent)

    Public Delegate Sub DTLisPCRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLisPCRowChangeEvent)

    Public Delegate Sub DTRasterRowChangeEventHandler(ByVal sender As Object, ByVal e As DTRasterRowChangeEvent)

    Public Delegate Sub DTComprobacionCabeRowChangeEventHandler(ByVal sender As Object, ByVal e As DTComprobacionCabeRowChangeEvent)

    Public Delegate Sub DTAlterRowChangeEventHandler(ByVal sender As Object, ByVal e As DTAlterRowChangeEvent)

    Public Delegate Sub DTComprobacion_Lineas_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DTComprobacion_Lineas_TyCRowChangeEvent)

    Public Delegate Sub DTInventario_TyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DTInventario_TyCRowChangeEvent)

    Public Delegate Sub DTASCIITyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DTASCIITyCRowChangeEvent)

    Public Delegate Sub DTInventarioRaroRowChangeEventHandler(ByVal sender As Object, ByVal e As DTInventarioRaroRowChangeEvent)

    Public Delegate Sub DTInventarioEntSalRowChangeEventHandler(ByVal sender As Object, ByVal e As DTInventarioEntSalRowChangeEvent)

    Public Delegate Sub DTCompraVentaEspRowChangeEventHandler(ByVal sender As Object, ByVal e As DTCompraVentaEspRowChangeEvent)

    Public Delegate Sub DTCompraVentaInterRowChangeEventHandler(ByVal sender As Object, ByVal e As DTCompraVentaInterRowChangeEvent)

    Public Delegate Sub DTLisVentasDesglosadasRowChangeEventHandler(ByVal sender As Object, ByVal e As DTLisVentasDesglosadasRowChangeEvent)

    Public Delegate Sub DTCVRowChangeEventHandler(ByVal sender As Object, ByVal e As DTCVRowChangeEvent)

    Public Delegate Sub DTMinMaxTycControlRowChangeEventHandler(ByVal sender As Object, ByVal e As DTMinMaxTycControlRowChangeEvent)

    Public Delegate Sub DTMinMaxDesgloseTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DTMinMaxDesgloseTyCRowChangeEvent)

    Public Delegate Sub DtReposicionTyCRowChangeEventHandler(ByVal sender As Object, ByVal e As DtReposicionTyCRowChangeEvent)

    Public Delegate Sub DTProductosRowChangeEventHandler(ByVal sender As Object, ByVal e As DTProductosRowChangeEvent)

    Partial Public Class VistaReposicionTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of VistaReposicionTyCRow)

        Private columnAlmacen As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnD1 As Global.System.Data.DataColumn

        Private columnD2 As Global.System.Data.DataColumn

        Private columnD3 As Global.System.Data.DataColumn

        Private columnExpr1 As Global.System.Data.DataColumn

        Private columnExpr2 As Global.System.Data.DataColumn

        Private columnExpr3 As Global.System.Data.DataColumn

        Private columnSA As Global.System.Data.DataColumn

        Private columnStock_Minimo As Global.System.Data.DataColumn

        Private columnStock_Maximo As Global.System.Data.DataColumn

        Private columnProveedor_Por_Defecto As Global.System.Data.DataColumn

        Private columnCodFamilia As Global.System.Data.DataColumn

        Private columnCod_Depto_Venta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "VistaReposicionTyC"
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

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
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

        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public ReadOnly Property Expr1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr1
            End Get
        End Property

        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property

        Public ReadOnly Property Expr3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr3
            End Get
        End Property

        Public ReadOnly Property SAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA
            End Get
        End Property

        Public ReadOnly Property Stock_MinimoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Minimo
            End Get
        End Property

        Public ReadOnly Property Stock_MaximoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStock_Maximo
            End Get
        End Property

        Public ReadOnly Property Proveedor_Por_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Por_Defecto
            End Get
        End Property

        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property Cod_Depto_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Depto_Venta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As VistaReposicionTyCRow
            Get
                Return CType(Me.Rows(index),VistaReposicionTyCRow)
            End Get
        End Property

        Public Event VistaReposicionTyCRowChanging As VistaReposicionTyCRowChangeEventHandler

        Public Event VistaReposicionTyCRowChanged As VistaReposicionTyCRowChangeEventHandler

        Public Event VistaReposicionTyCRowDeleting As VistaReposicionTyCRowChangeEventHandler

        Public Event VistaReposicionTyCRowDeleted As VistaReposicionTyCRowChangeEventHandler

        Public Overloads Sub AddVistaReposicionTyCRow(ByVal row As VistaReposicionTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddVistaReposicionTyCRow(ByVal Almacen As Decimal, ByVal Articulo As Decimal, ByVal Descripcion As String, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal Expr1 As String, ByVal Expr2 As String, ByVal Expr3 As String, ByVal SA As Decimal, ByVal Stock_Minimo As Decimal, ByVal Stock_Maximo As Decimal, ByVal Proveedor_Por_Defecto As Decimal, ByVal CodFamilia As Decimal, ByVal Cod_Depto_Venta As Decimal) As VistaReposicionTyCRow
            Dim rowVistaReposicionTyCRow As VistaReposicionTyCRow = CType(Me.NewRow,VistaReposicionTyCRow)
            Dim columnValuesArray() As Object = New Object() {Almacen, Articulo, Descripcion, D1, D2, D3, Expr1, Expr2, Expr3, SA, Stock_Minimo, Stock_Maximo, Proveedor_Por_Defecto, CodFamilia, Cod_Depto_Venta}
            rowVistaReposicionTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVistaReposicionTyCRow)
            Return rowVistaReposicionTyCRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaReposicionTyCDataTable = CType(MyBase.Clone,VistaReposicionTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaReposicionTyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnExpr1 = MyBase.Columns("Expr1")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnExpr3 = MyBase.Columns("Expr3")
            Me.columnSA = MyBase.Columns("SA")
            Me.columnStock_Minimo = MyBase.Columns("Stock_Minimo")
            Me.columnStock_Maximo = MyBase.Columns("Stock_Maximo")
            Me.columnProveedor_Por_Defecto = MyBase.Columns("Proveedor_Por_Defecto")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnCod_Depto_Venta = MyBase.Columns("Cod_Depto_Venta")
        End Sub

        Private Sub InitClass()
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnExpr1 = New Global.System.Data.DataColumn("Expr1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr1)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnExpr3 = New Global.System.Data.DataColumn("Expr3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr3)
            Me.columnSA = New Global.System.Data.DataColumn("SA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA)
            Me.columnStock_Minimo = New Global.System.Data.DataColumn("Stock_Minimo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Minimo)
            Me.columnStock_Maximo = New Global.System.Data.DataColumn("Stock_Maximo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStock_Maximo)
            Me.columnProveedor_Por_Defecto = New Global.System.Data.DataColumn("Proveedor_Por_Defecto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedor_Por_Defecto)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnCod_Depto_Venta = New Global.System.Data.DataColumn("Cod_Depto_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Depto_Venta)
        End Sub

        Public Function NewVistaReposicionTyCRow() As VistaReposicionTyCRow
            Return CType(Me.NewRow,VistaReposicionTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VistaReposicionTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VistaReposicionTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent VistaReposicionTyCRowChanged(Me, New VistaReposicionTyCRowChangeEvent(CType(e.Row,VistaReposicionTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent VistaReposicionTyCRowChanging(Me, New VistaReposicionTyCRowChangeEvent(CType(e.Row,VistaReposicionTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent VistaReposicionTyCRowDeleted(Me, New VistaReposicionTyCRowChangeEvent(CType(e.Row,VistaReposicionTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent VistaReposicionTyCRowDeleting(Me, New VistaReposicionTyCRowChangeEvent(CType(e.Row,VistaReposicionTyCRow), e.Action))
        End Sub

        Public Sub RemoveVistaReposicionTyCRow(ByVal row As VistaReposicionTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class VistaReposicionTyCRow
        Inherits Global.System.Data.DataRow
        Private tableVistaReposicionTyC As VistaReposicionTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVistaReposicionTyC = CType(Me.Table,VistaReposicionTyCDataTable)
        End Sub
        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.AlmacenColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.DescripcionColumn) = value
            End Set
        End Property

        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.D3Column) = value
            End Set
        End Property

        Public Property Expr1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.Expr1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr1' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.Expr1Column) = value
            End Set
        End Property

        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.Expr2Column) = value
            End Set
        End Property

        Public Property Expr3() As String
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.Expr3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr3' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.Expr3Column) = value
            End Set
        End Property

        Public Property SA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.SAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SA' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.SAColumn) = value
            End Set
        End Property

        Public Property Stock_Minimo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.Stock_MinimoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Minimo' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.Stock_MinimoColumn) = value
            End Set
        End Property

        Public Property Stock_Maximo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.Stock_MaximoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stock_Maximo' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.Stock_MaximoColumn) = value
            End Set
        End Property

        Public Property Proveedor_Por_Defecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.Proveedor_Por_DefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proveedor_Por_Defecto' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.Proveedor_Por_DefectoColumn) = value
            End Set
        End Property

        Public Property CodFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.CodFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.CodFamiliaColumn) = value
            End Set
        End Property

        Public Property Cod_Depto_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVistaReposicionTyC.Cod_Depto_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cod_Depto_Venta' in table 'VistaReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVistaReposicionTyC.Cod_Depto_VentaColumn) = value
            End Set
        End Property

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableVistaReposicionTyC.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableVistaReposicionTyC.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableVistaReposicionTyC.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tableVistaReposicionTyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableVistaReposicionTyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableVistaReposicionTyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr1Null() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.Expr1Column)
        End Function

        Public Sub SetExpr1Null()
            Me(Me.tableVistaReposicionTyC.Expr1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.Expr2Column)
        End Function

        Public Sub SetExpr2Null()
            Me(Me.tableVistaReposicionTyC.Expr2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr3Null() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.Expr3Column)
        End Function

        Public Sub SetExpr3Null()
            Me(Me.tableVistaReposicionTyC.Expr3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSANull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.SAColumn)
        End Function

        Public Sub SetSANull()
            Me(Me.tableVistaReposicionTyC.SAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStock_MinimoNull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.Stock_MinimoColumn)
        End Function

        Public Sub SetStock_MinimoNull()
            Me(Me.tableVistaReposicionTyC.Stock_MinimoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStock_MaximoNull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.Stock_MaximoColumn)
        End Function

        Public Sub SetStock_MaximoNull()
            Me(Me.tableVistaReposicionTyC.Stock_MaximoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsProveedor_Por_DefectoNull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.Proveedor_Por_DefectoColumn)
        End Function

        Public Sub SetProveedor_Por_DefectoNull()
            Me(Me.tableVistaReposicionTyC.Proveedor_Por_DefectoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableVistaReposicionTyC.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCod_Depto_VentaNull() As Boolean
            Return Me.IsNull(Me.tableVistaReposicionTyC.Cod_Depto_VentaColumn)
        End Function

        Public Sub SetCod_Depto_VentaNull()
            Me(Me.tableVistaReposicionTyC.Cod_Depto_VentaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class VistaReposicionTyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VistaReposicionTyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As VistaReposicionTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As VistaReposicionTyCRow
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

    Partial Public Class DTStockDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTStockRow)

        Private columnFecha As Global.System.Data.DataColumn

        Private columnCodArticulo As Global.System.Data.DataColumn

        Private columnAlmacen As Global.System.Data.DataColumn

        Private columnAlmacen2 As Global.System.Data.DataColumn

        Private columnTipoSI As Global.System.Data.DataColumn

        Private columnIndiceCoeficiente As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnDto As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTStock"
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

        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property Almacen2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen2
            End Get
        End Property

        Public ReadOnly Property TipoSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSI
            End Get
        End Property

        Public ReadOnly Property IndiceCoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceCoeficiente
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTStockRow
            Get
                Return CType(Me.Rows(index),DTStockRow)
            End Get
        End Property

        Public Event DTStockRowChanging As DTStockRowChangeEventHandler

        Public Event DTStockRowChanged As DTStockRowChangeEventHandler

        Public Event DTStockRowDeleting As DTStockRowChangeEventHandler

        Public Event DTStockRowDeleted As DTStockRowChangeEventHandler

        Public Overloads Sub AddDTStockRow(ByVal row As DTStockRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTStockRow(ByVal Fecha As Date, ByVal CodArticulo As Decimal, ByVal Almacen As Decimal, ByVal Almacen2 As Decimal, ByVal TipoSI As Decimal, ByVal IndiceCoeficiente As Decimal, ByVal Uds As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal Total As Decimal) As DTStockRow
            Dim rowDTStockRow As DTStockRow = CType(Me.NewRow,DTStockRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, CodArticulo, Almacen, Almacen2, TipoSI, IndiceCoeficiente, Uds, Precio, Dto, Total}
            rowDTStockRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTStockRow)
            Return rowDTStockRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTStockDataTable = CType(MyBase.Clone,DTStockDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTStockDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnAlmacen2 = MyBase.Columns("Almacen2")
            Me.columnTipoSI = MyBase.Columns("TipoSI")
            Me.columnIndiceCoeficiente = MyBase.Columns("IndiceCoeficiente")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArticulo)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnAlmacen2 = New Global.System.Data.DataColumn("Almacen2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen2)
            Me.columnTipoSI = New Global.System.Data.DataColumn("TipoSI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSI)
            Me.columnIndiceCoeficiente = New Global.System.Data.DataColumn("IndiceCoeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceCoeficiente)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Public Function NewDTStockRow() As DTStockRow
            Return CType(Me.NewRow,DTStockRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTStockRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTStockRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTStockRowChanged(Me, New DTStockRowChangeEvent(CType(e.Row,DTStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTStockRowChanging(Me, New DTStockRowChangeEvent(CType(e.Row,DTStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTStockRowDeleted(Me, New DTStockRowChangeEvent(CType(e.Row,DTStockRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTStockRowDeleting(Me, New DTStockRowChangeEvent(CType(e.Row,DTStockRow), e.Action))
        End Sub

        Public Sub RemoveDTStockRow(ByVal row As DTStockRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTStockRow
        Inherits Global.System.Data.DataRow
        Private tableDTStock As DTStockDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTStock = CType(Me.Table,DTStockDataTable)
        End Sub
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.FechaColumn) = value
            End Set
        End Property

        Public Property CodArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.CodArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArticulo' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.CodArticuloColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.AlmacenColumn) = value
            End Set
        End Property

        Public Property Almacen2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.Almacen2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen2' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.Almacen2Column) = value
            End Set
        End Property

        Public Property TipoSI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.TipoSIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoSI' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.TipoSIColumn) = value
            End Set
        End Property

        Public Property IndiceCoeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.IndiceCoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndiceCoeficiente' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.IndiceCoeficienteColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.UdsColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.DtoColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTStock.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DTStock' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTStock.TotalColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDTStock.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDTStock.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTStock.CodArticuloColumn)
        End Function

        Public Sub SetCodArticuloNull()
            Me(Me.tableDTStock.CodArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTStock.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableDTStock.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacen2Null() As Boolean
            Return Me.IsNull(Me.tableDTStock.Almacen2Column)
        End Function

        Public Sub SetAlmacen2Null()
            Me(Me.tableDTStock.Almacen2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoSINull() As Boolean
            Return Me.IsNull(Me.tableDTStock.TipoSIColumn)
        End Function

        Public Sub SetTipoSINull()
            Me(Me.tableDTStock.TipoSIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndiceCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableDTStock.IndiceCoeficienteColumn)
        End Function

        Public Sub SetIndiceCoeficienteNull()
            Me(Me.tableDTStock.IndiceCoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableDTStock.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableDTStock.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableDTStock.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableDTStock.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tableDTStock.DtoColumn)
        End Function

        Public Sub SetDtoNull()
            Me(Me.tableDTStock.DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDTStock.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDTStock.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTStockRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTStockRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTStockRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTStockRow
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

    Partial Public Class DTDesgloseDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTDesgloseRow)

        Private columnFecha As Global.System.Data.DataColumn

        Private columnCodArticulo As Global.System.Data.DataColumn

        Private columnAlmacen As Global.System.Data.DataColumn

        Private columnES As Global.System.Data.DataColumn

        Private columnTipoSI As Global.System.Data.DataColumn

        Private columnNumero As Global.System.Data.DataColumn

        Private columnIndiceCoeficiente As Global.System.Data.DataColumn

        Private columnUdsTotales As Global.System.Data.DataColumn

        Private columnUdsRegalo As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnDto As Global.System.Data.DataColumn

        Private columnTotal As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTDesglose"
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

        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnES
            End Get
        End Property

        Public ReadOnly Property TipoSIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoSI
            End Get
        End Property

        Public ReadOnly Property NumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero
            End Get
        End Property

        Public ReadOnly Property IndiceCoeficienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndiceCoeficiente
            End Get
        End Property

        Public ReadOnly Property UdsTotalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsTotales
            End Get
        End Property

        Public ReadOnly Property UdsRegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsRegalo
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property

        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTDesgloseRow
            Get
                Return CType(Me.Rows(index),DTDesgloseRow)
            End Get
        End Property

        Public Event DTDesgloseRowChanging As DTDesgloseRowChangeEventHandler

        Public Event DTDesgloseRowChanged As DTDesgloseRowChangeEventHandler

        Public Event DTDesgloseRowDeleting As DTDesgloseRowChangeEventHandler

        Public Event DTDesgloseRowDeleted As DTDesgloseRowChangeEventHandler

        Public Overloads Sub AddDTDesgloseRow(ByVal row As DTDesgloseRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTDesgloseRow(ByVal Fecha As Date, ByVal CodArticulo As Decimal, ByVal Almacen As Decimal, ByVal ES As Decimal, ByVal TipoSI As Decimal, ByVal Numero As Decimal, ByVal IndiceCoeficiente As Decimal, ByVal UdsTotales As Decimal, ByVal UdsRegalo As Decimal, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal Total As Decimal) As DTDesgloseRow
            Dim rowDTDesgloseRow As DTDesgloseRow = CType(Me.NewRow,DTDesgloseRow)
            Dim columnValuesArray() As Object = New Object() {Fecha, CodArticulo, Almacen, ES, TipoSI, Numero, IndiceCoeficiente, UdsTotales, UdsRegalo, Precio, Dto, Total}
            rowDTDesgloseRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTDesgloseRow)
            Return rowDTDesgloseRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTDesgloseDataTable = CType(MyBase.Clone,DTDesgloseDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTDesgloseDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnES = MyBase.Columns("ES")
            Me.columnTipoSI = MyBase.Columns("TipoSI")
            Me.columnNumero = MyBase.Columns("Numero")
            Me.columnIndiceCoeficiente = MyBase.Columns("IndiceCoeficiente")
            Me.columnUdsTotales = MyBase.Columns("UdsTotales")
            Me.columnUdsRegalo = MyBase.Columns("UdsRegalo")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnTotal = MyBase.Columns("Total")
        End Sub

        Private Sub InitClass()
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArticulo)
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnES = New Global.System.Data.DataColumn("ES", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnES)
            Me.columnTipoSI = New Global.System.Data.DataColumn("TipoSI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoSI)
            Me.columnNumero = New Global.System.Data.DataColumn("Numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero)
            Me.columnIndiceCoeficiente = New Global.System.Data.DataColumn("IndiceCoeficiente", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndiceCoeficiente)
            Me.columnUdsTotales = New Global.System.Data.DataColumn("UdsTotales", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsTotales)
            Me.columnUdsRegalo = New Global.System.Data.DataColumn("UdsRegalo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsRegalo)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
        End Sub

        Public Function NewDTDesgloseRow() As DTDesgloseRow
            Return CType(Me.NewRow,DTDesgloseRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTDesgloseRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTDesgloseRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTDesgloseRowChanged(Me, New DTDesgloseRowChangeEvent(CType(e.Row,DTDesgloseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTDesgloseRowChanging(Me, New DTDesgloseRowChangeEvent(CType(e.Row,DTDesgloseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTDesgloseRowDeleted(Me, New DTDesgloseRowChangeEvent(CType(e.Row,DTDesgloseRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTDesgloseRowDeleting(Me, New DTDesgloseRowChangeEvent(CType(e.Row,DTDesgloseRow), e.Action))
        End Sub

        Public Sub RemoveDTDesgloseRow(ByVal row As DTDesgloseRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTDesgloseRow
        Inherits Global.System.Data.DataRow
        Private tableDTDesglose As DTDesgloseDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTDesglose = CType(Me.Table,DTDesgloseDataTable)
        End Sub
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.FechaColumn) = value
            End Set
        End Property

        Public Property CodArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.CodArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArticulo' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.CodArticuloColumn) = value
            End Set
        End Property

        Public Property Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.AlmacenColumn) = value
            End Set
        End Property

        Public Property ES() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.ESColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ES' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.ESColumn) = value
            End Set
        End Property

        Public Property TipoSI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.TipoSIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoSI' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.TipoSIColumn) = value
            End Set
        End Property

        Public Property Numero() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.NumeroColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.NumeroColumn) = value
            End Set
        End Property

        Public Property IndiceCoeficiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.IndiceCoeficienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IndiceCoeficiente' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.IndiceCoeficienteColumn) = value
            End Set
        End Property

        Public Property UdsTotales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.UdsTotalesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsTotales' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.UdsTotalesColumn) = value
            End Set
        End Property

        Public Property UdsRegalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.UdsRegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsRegalo' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.UdsRegaloColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.PrecioColumn) = value
            End Set
        End Property

        Public Property Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.DtoColumn) = value
            End Set
        End Property

        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTDesglose.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total' in table 'DTDesglose' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTDesglose.TotalColumn) = value
            End Set
        End Property

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDTDesglose.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.CodArticuloColumn)
        End Function

        Public Sub SetCodArticuloNull()
            Me(Me.tableDTDesglose.CodArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableDTDesglose.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsESNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.ESColumn)
        End Function

        Public Sub SetESNull()
            Me(Me.tableDTDesglose.ESColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoSINull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.TipoSIColumn)
        End Function

        Public Sub SetTipoSINull()
            Me(Me.tableDTDesglose.TipoSIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNumeroNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.NumeroColumn)
        End Function

        Public Sub SetNumeroNull()
            Me(Me.tableDTDesglose.NumeroColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsIndiceCoeficienteNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.IndiceCoeficienteColumn)
        End Function

        Public Sub SetIndiceCoeficienteNull()
            Me(Me.tableDTDesglose.IndiceCoeficienteColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsTotalesNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.UdsTotalesColumn)
        End Function

        Public Sub SetUdsTotalesNull()
            Me(Me.tableDTDesglose.UdsTotalesColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsRegaloNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.UdsRegaloColumn)
        End Function

        Public Sub SetUdsRegaloNull()
            Me(Me.tableDTDesglose.UdsRegaloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableDTDesglose.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.DtoColumn)
        End Function

        Public Sub SetDtoNull()
            Me(Me.tableDTDesglose.DtoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableDTDesglose.TotalColumn)
        End Function

        Public Sub SetTotalNull()
            Me(Me.tableDTDesglose.TotalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTDesgloseRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTDesgloseRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTDesgloseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTDesgloseRow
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

    Partial Public Class DTLinAlbaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLinAlbaRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTLinAlba"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLinAlbaRow
            Get
                Return CType(Me.Rows(index),DTLinAlbaRow)
            End Get
        End Property

        Public Event DTLinAlbaRowChanging As DTLinAlbaRowChangeEventHandler

        Public Event DTLinAlbaRowChanged As DTLinAlbaRowChangeEventHandler

        Public Event DTLinAlbaRowDeleting As DTLinAlbaRowChangeEventHandler

        Public Event DTLinAlbaRowDeleted As DTLinAlbaRowChangeEventHandler

        Public Overloads Sub AddDTLinAlbaRow(ByVal row As DTLinAlbaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLinAlbaDataTable = CType(MyBase.Clone,DTLinAlbaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLinAlbaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTLinAlbaRow() As DTLinAlbaRow
            Return CType(Me.NewRow,DTLinAlbaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLinAlbaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLinAlbaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLinAlbaRowChanged(Me, New DTLinAlbaRowChangeEvent(CType(e.Row,DTLinAlbaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLinAlbaRowChanging(Me, New DTLinAlbaRowChangeEvent(CType(e.Row,DTLinAlbaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLinAlbaRowDeleted(Me, New DTLinAlbaRowChangeEvent(CType(e.Row,DTLinAlbaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLinAlbaRowDeleting(Me, New DTLinAlbaRowChangeEvent(CType(e.Row,DTLinAlbaRow), e.Action))
        End Sub

        Public Sub RemoveDTLinAlbaRow(ByVal row As DTLinAlbaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLinAlbaRow
        Inherits Global.System.Data.DataRow
        Private tableDTLinAlba As DTLinAlbaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLinAlba = CType(Me.Table,DTLinAlbaDataTable)
        End Sub
    End Class

    Public Class DTLinAlbaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTLinAlbaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTLinAlbaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTLinAlbaRow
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

    Partial Public Class DTTotalesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTTotalesRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTTotales"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTTotalesRow
            Get
                Return CType(Me.Rows(index),DTTotalesRow)
            End Get
        End Property

        Public Event DTTotalesRowChanging As DTTotalesRowChangeEventHandler

        Public Event DTTotalesRowChanged As DTTotalesRowChangeEventHandler

        Public Event DTTotalesRowDeleting As DTTotalesRowChangeEventHandler

        Public Event DTTotalesRowDeleted As DTTotalesRowChangeEventHandler

        Public Overloads Sub AddDTTotalesRow(ByVal row As DTTotalesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTTotalesDataTable = CType(MyBase.Clone,DTTotalesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTTotalesDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTTotalesRow() As DTTotalesRow
            Return CType(Me.NewRow,DTTotalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTTotalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTTotalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTTotalesRowChanged(Me, New DTTotalesRowChangeEvent(CType(e.Row,DTTotalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTTotalesRowChanging(Me, New DTTotalesRowChangeEvent(CType(e.Row,DTTotalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTTotalesRowDeleted(Me, New DTTotalesRowChangeEvent(CType(e.Row,DTTotalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTTotalesRowDeleting(Me, New DTTotalesRowChangeEvent(CType(e.Row,DTTotalesRow), e.Action))
        End Sub

        Public Sub RemoveDTTotalesRow(ByVal row As DTTotalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTTotalesRow
        Inherits Global.System.Data.DataRow
        Private tableDTTotales As DTTotalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTTotales = CType(Me.Table,DTTotalesDataTable)
        End Sub
    End Class

    Public Class DTTotalesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTTotalesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTTotalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTTotalesRow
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

    Partial Public Class DTInventarioDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTInventarioRow)

        Private columnCodArticulo As Global.System.Data.DataColumn

        Private columnSA As Global.System.Data.DataColumn

        Private columnUC As Global.System.Data.DataColumn

        Private columnUV As Global.System.Data.DataColumn

        Private columnUI As Global.System.Data.DataColumn

        Private columnUG As Global.System.Data.DataColumn

        Private columnUTI As Global.System.Data.DataColumn

        Private columnUTO As Global.System.Data.DataColumn

        Private columnURI As Global.System.Data.DataColumn

        Private columnURO As Global.System.Data.DataColumn

        Private columnUFI As Global.System.Data.DataColumn

        Private columnUFO As Global.System.Data.DataColumn

        Private columnPrecio As Global.System.Data.DataColumn

        Private columnPMCAux As Global.System.Data.DataColumn

        Private columnImportePMC As Global.System.Data.DataColumn

        Private columnImportePMC2 As Global.System.Data.DataColumn

        Private columnImporteUPC As Global.System.Data.DataColumn

        Private columnValoracion As Global.System.Data.DataColumn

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

        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property

        Public ReadOnly Property SAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA
            End Get
        End Property

        Public ReadOnly Property UCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUC
            End Get
        End Property

        Public ReadOnly Property UVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV
            End Get
        End Property

        Public ReadOnly Property UIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUI
            End Get
        End Property

        Public ReadOnly Property UGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUG
            End Get
        End Property

        Public ReadOnly Property UTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTI
            End Get
        End Property

        Public ReadOnly Property UTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTO
            End Get
        End Property

        Public ReadOnly Property URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURI
            End Get
        End Property

        Public ReadOnly Property UROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURO
            End Get
        End Property

        Public ReadOnly Property UFIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFI
            End Get
        End Property

        Public ReadOnly Property UFOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUFO
            End Get
        End Property

        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property

        Public ReadOnly Property PMCAuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMCAux
            End Get
        End Property

        Public ReadOnly Property ImportePMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportePMC
            End Get
        End Property

        Public ReadOnly Property ImportePMC2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImportePMC2
            End Get
        End Property

        Public ReadOnly Property ImporteUPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporteUPC
            End Get
        End Property

        Public ReadOnly Property ValoracionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValoracion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTInventarioRow
            Get
                Return CType(Me.Rows(index),DTInventarioRow)
            End Get
        End Property

        Public Event DTInventarioRowChanging As DTInventarioRowChangeEventHandler

        Public Event DTInventarioRowChanged As DTInventarioRowChangeEventHandler

        Public Event DTInventarioRowDeleting As DTInventarioRowChangeEventHandler

        Public Event DTInventarioRowDeleted As DTInventarioRowChangeEventHandler

        Public Overloads Sub AddDTInventarioRow(ByVal row As DTInventarioRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTInventarioRow(ByVal CodArticulo As Decimal, ByVal SA As Decimal, ByVal UC As Decimal, ByVal UV As Decimal, ByVal UI As Decimal, ByVal UG As Decimal, ByVal UTI As Decimal, ByVal UTO As Decimal, ByVal URI As Decimal, ByVal URO As Decimal, ByVal UFI As Decimal, ByVal UFO As Decimal, ByVal Precio As Decimal, ByVal PMCAux As Decimal, ByVal ImportePMC As Decimal, ByVal ImportePMC2 As Decimal, ByVal ImporteUPC As Decimal, ByVal Valoracion As Decimal) As DTInventarioRow
            Dim rowDTInventarioRow As DTInventarioRow = CType(Me.NewRow,DTInventarioRow)
            Dim columnValuesArray() As Object = New Object() {CodArticulo, SA, UC, UV, UI, UG, UTI, UTO, URI, URO, UFI, UFO, Precio, PMCAux, ImportePMC, ImportePMC2, ImporteUPC, Valoracion}
            rowDTInventarioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTInventarioRow)
            Return rowDTInventarioRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTInventarioDataTable = CType(MyBase.Clone,DTInventarioDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTInventarioDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnSA = MyBase.Columns("SA")
            Me.columnUC = MyBase.Columns("UC")
            Me.columnUV = MyBase.Columns("UV")
            Me.columnUI = MyBase.Columns("UI")
            Me.columnUG = MyBase.Columns("UG")
            Me.columnUTI = MyBase.Columns("UTI")
            Me.columnUTO = MyBase.Columns("UTO")
            Me.columnURI = MyBase.Columns("URI")
            Me.columnURO = MyBase.Columns("URO")
            Me.columnUFI = MyBase.Columns("UFI")
            Me.columnUFO = MyBase.Columns("UFO")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnPMCAux = MyBase.Columns("PMCAux")
            Me.columnImportePMC = MyBase.Columns("ImportePMC")
            Me.columnImportePMC2 = MyBase.Columns("ImportePMC2")
            Me.columnImporteUPC = MyBase.Columns("ImporteUPC")
            Me.columnValoracion = MyBase.Columns("Valoracion")
        End Sub

        Private Sub InitClass()
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArticulo)
            Me.columnSA = New Global.System.Data.DataColumn("SA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA)
            Me.columnUC = New Global.System.Data.DataColumn("UC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUC)
            Me.columnUV = New Global.System.Data.DataColumn("UV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV)
            Me.columnUI = New Global.System.Data.DataColumn("UI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUI)
            Me.columnUG = New Global.System.Data.DataColumn("UG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUG)
            Me.columnUTI = New Global.System.Data.DataColumn("UTI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTI)
            Me.columnUTO = New Global.System.Data.DataColumn("UTO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTO)
            Me.columnURI = New Global.System.Data.DataColumn("URI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURI)
            Me.columnURO = New Global.System.Data.DataColumn("URO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURO)
            Me.columnUFI = New Global.System.Data.DataColumn("UFI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFI)
            Me.columnUFO = New Global.System.Data.DataColumn("UFO", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFO)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnPMCAux = New Global.System.Data.DataColumn("PMCAux", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMCAux)
            Me.columnImportePMC = New Global.System.Data.DataColumn("ImportePMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportePMC)
            Me.columnImportePMC2 = New Global.System.Data.DataColumn("ImportePMC2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImportePMC2)
            Me.columnImporteUPC = New Global.System.Data.DataColumn("ImporteUPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporteUPC)
            Me.columnValoracion = New Global.System.Data.DataColumn("Valoracion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValoracion)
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
            RaiseEvent DTInventarioRowChanged(Me, New DTInventarioRowChangeEvent(CType(e.Row,DTInventarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTInventarioRowChanging(Me, New DTInventarioRowChangeEvent(CType(e.Row,DTInventarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTInventarioRowDeleted(Me, New DTInventarioRowChangeEvent(CType(e.Row,DTInventarioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTInventarioRowDeleting(Me, New DTInventarioRowChangeEvent(CType(e.Row,DTInventarioRow), e.Action))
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
        Public Property CodArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.CodArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArticulo' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.CodArticuloColumn) = value
            End Set
        End Property

        Public Property SA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.SAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SA' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.SAColumn) = value
            End Set
        End Property

        Public Property UC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UC' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UCColumn) = value
            End Set
        End Property

        Public Property UV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UVColumn) = value
            End Set
        End Property

        Public Property UI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UI' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UIColumn) = value
            End Set
        End Property

        Public Property UG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UG' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UGColumn) = value
            End Set
        End Property

        Public Property UTI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UTIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTI' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UTIColumn) = value
            End Set
        End Property

        Public Property UTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTO' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UTOColumn) = value
            End Set
        End Property

        Public Property URI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.URIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URI' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.URIColumn) = value
            End Set
        End Property

        Public Property URO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URO' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UROColumn) = value
            End Set
        End Property

        Public Property UFI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UFIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UFI' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UFIColumn) = value
            End Set
        End Property

        Public Property UFO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.UFOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UFO' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.UFOColumn) = value
            End Set
        End Property

        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.PrecioColumn) = value
            End Set
        End Property

        Public Property PMCAux() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.PMCAuxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMCAux' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.PMCAuxColumn) = value
            End Set
        End Property

        Public Property ImportePMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.ImportePMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportePMC' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.ImportePMCColumn) = value
            End Set
        End Property

        Public Property ImportePMC2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.ImportePMC2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImportePMC2' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.ImportePMC2Column) = value
            End Set
        End Property

        Public Property ImporteUPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.ImporteUPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImporteUPC' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.ImporteUPCColumn) = value
            End Set
        End Property

        Public Property Valoracion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventario.ValoracionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valoracion' in table 'DTInventario' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventario.ValoracionColumn) = value
            End Set
        End Property

        Public Function IsCodArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.CodArticuloColumn)
        End Function

        Public Sub SetCodArticuloNull()
            Me(Me.tableDTInventario.CodArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSANull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.SAColumn)
        End Function

        Public Sub SetSANull()
            Me(Me.tableDTInventario.SAColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUCNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UCColumn)
        End Function

        Public Sub SetUCNull()
            Me(Me.tableDTInventario.UCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUVNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UVColumn)
        End Function

        Public Sub SetUVNull()
            Me(Me.tableDTInventario.UVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUINull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UIColumn)
        End Function

        Public Sub SetUINull()
            Me(Me.tableDTInventario.UIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUGNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UGColumn)
        End Function

        Public Sub SetUGNull()
            Me(Me.tableDTInventario.UGColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTINull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UTIColumn)
        End Function

        Public Sub SetUTINull()
            Me(Me.tableDTInventario.UTIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTONull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UTOColumn)
        End Function

        Public Sub SetUTONull()
            Me(Me.tableDTInventario.UTOColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURINull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.URIColumn)
        End Function

        Public Sub SetURINull()
            Me(Me.tableDTInventario.URIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURONull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UROColumn)
        End Function

        Public Sub SetURONull()
            Me(Me.tableDTInventario.UROColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUFINull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UFIColumn)
        End Function

        Public Sub SetUFINull()
            Me(Me.tableDTInventario.UFIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUFONull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.UFOColumn)
        End Function

        Public Sub SetUFONull()
            Me(Me.tableDTInventario.UFOColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.PrecioColumn)
        End Function

        Public Sub SetPrecioNull()
            Me(Me.tableDTInventario.PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCAuxNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.PMCAuxColumn)
        End Function

        Public Sub SetPMCAuxNull()
            Me(Me.tableDTInventario.PMCAuxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImportePMCNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.ImportePMCColumn)
        End Function

        Public Sub SetImportePMCNull()
            Me(Me.tableDTInventario.ImportePMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImportePMC2Null() As Boolean
            Return Me.IsNull(Me.tableDTInventario.ImportePMC2Column)
        End Function

        Public Sub SetImportePMC2Null()
            Me(Me.tableDTInventario.ImportePMC2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImporteUPCNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.ImporteUPCColumn)
        End Function

        Public Sub SetImporteUPCNull()
            Me(Me.tableDTInventario.ImporteUPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsValoracionNull() As Boolean
            Return Me.IsNull(Me.tableDTInventario.ValoracionColumn)
        End Function

        Public Sub SetValoracionNull()
            Me(Me.tableDTInventario.ValoracionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTInventarioRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTInventarioRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTInventarioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTInventarioRow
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

    Partial Public Class DTComprobacionDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTComprobacionRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTComprobacion"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTComprobacionRow
            Get
                Return CType(Me.Rows(index),DTComprobacionRow)
            End Get
        End Property

        Public Event DTComprobacionRowChanging As DTComprobacionRowChangeEventHandler

        Public Event DTComprobacionRowChanged As DTComprobacionRowChangeEventHandler

        Public Event DTComprobacionRowDeleting As DTComprobacionRowChangeEventHandler

        Public Event DTComprobacionRowDeleted As DTComprobacionRowChangeEventHandler

        Public Overloads Sub AddDTComprobacionRow(ByVal row As DTComprobacionRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTComprobacionDataTable = CType(MyBase.Clone,DTComprobacionDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTComprobacionDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTComprobacionRow() As DTComprobacionRow
            Return CType(Me.NewRow,DTComprobacionRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTComprobacionRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTComprobacionRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTComprobacionRowChanged(Me, New DTComprobacionRowChangeEvent(CType(e.Row,DTComprobacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTComprobacionRowChanging(Me, New DTComprobacionRowChangeEvent(CType(e.Row,DTComprobacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTComprobacionRowDeleted(Me, New DTComprobacionRowChangeEvent(CType(e.Row,DTComprobacionRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTComprobacionRowDeleting(Me, New DTComprobacionRowChangeEvent(CType(e.Row,DTComprobacionRow), e.Action))
        End Sub

        Public Sub RemoveDTComprobacionRow(ByVal row As DTComprobacionRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTComprobacionRow
        Inherits Global.System.Data.DataRow
        Private tableDTComprobacion As DTComprobacionDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTComprobacion = CType(Me.Table,DTComprobacionDataTable)
        End Sub
    End Class

    Public Class DTComprobacionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTComprobacionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTComprobacionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTComprobacionRow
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

    Partial Public Class DTFabricarDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTFabricarRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTFabricar"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTFabricarRow
            Get
                Return CType(Me.Rows(index),DTFabricarRow)
            End Get
        End Property

        Public Event DTFabricarRowChanging As DTFabricarRowChangeEventHandler

        Public Event DTFabricarRowChanged As DTFabricarRowChangeEventHandler

        Public Event DTFabricarRowDeleting As DTFabricarRowChangeEventHandler

        Public Event DTFabricarRowDeleted As DTFabricarRowChangeEventHandler

        Public Overloads Sub AddDTFabricarRow(ByVal row As DTFabricarRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTFabricarDataTable = CType(MyBase.Clone,DTFabricarDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTFabricarDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTFabricarRow() As DTFabricarRow
            Return CType(Me.NewRow,DTFabricarRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTFabricarRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTFabricarRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTFabricarRowChanged(Me, New DTFabricarRowChangeEvent(CType(e.Row,DTFabricarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTFabricarRowChanging(Me, New DTFabricarRowChangeEvent(CType(e.Row,DTFabricarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTFabricarRowDeleted(Me, New DTFabricarRowChangeEvent(CType(e.Row,DTFabricarRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTFabricarRowDeleting(Me, New DTFabricarRowChangeEvent(CType(e.Row,DTFabricarRow), e.Action))
        End Sub

        Public Sub RemoveDTFabricarRow(ByVal row As DTFabricarRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTFabricarRow
        Inherits Global.System.Data.DataRow
        Private tableDTFabricar As DTFabricarDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTFabricar = CType(Me.Table,DTFabricarDataTable)
        End Sub
    End Class

    Public Class DTFabricarRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTFabricarRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTFabricarRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTFabricarRow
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

    Partial Public Class DTReposDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTReposRow)

        Private columnCodAlmacen As Global.System.Data.DataColumn

        Private columnNomAlmacen As Global.System.Data.DataColumn

        Private columnCodArticulo As Global.System.Data.DataColumn

        Private columnNomArticulo As Global.System.Data.DataColumn

        Private columnStockMinMax As Global.System.Data.DataColumn

        Private columnStockActual As Global.System.Data.DataColumn

        Private columnStockDiferencia As Global.System.Data.DataColumn

        Private columnCodProveedor As Global.System.Data.DataColumn

        Private columnCodFamDepto As Global.System.Data.DataColumn

        Private columnNomFamDepto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTRepos"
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

        Public ReadOnly Property CodAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodAlmacen
            End Get
        End Property

        Public ReadOnly Property NomAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomAlmacen
            End Get
        End Property

        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property

        Public ReadOnly Property NomArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomArticulo
            End Get
        End Property

        Public ReadOnly Property StockMinMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockMinMax
            End Get
        End Property

        Public ReadOnly Property StockActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockActual
            End Get
        End Property

        Public ReadOnly Property StockDiferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDiferencia
            End Get
        End Property

        Public ReadOnly Property CodProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProveedor
            End Get
        End Property

        Public ReadOnly Property CodFamDeptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamDepto
            End Get
        End Property

        Public ReadOnly Property NomFamDeptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomFamDepto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTReposRow
            Get
                Return CType(Me.Rows(index),DTReposRow)
            End Get
        End Property

        Public Event DTReposRowChanging As DTReposRowChangeEventHandler

        Public Event DTReposRowChanged As DTReposRowChangeEventHandler

        Public Event DTReposRowDeleting As DTReposRowChangeEventHandler

        Public Event DTReposRowDeleted As DTReposRowChangeEventHandler

        Public Overloads Sub AddDTReposRow(ByVal row As DTReposRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTReposRow(ByVal CodAlmacen As Decimal, ByVal NomAlmacen As String, ByVal CodArticulo As Decimal, ByVal NomArticulo As String, ByVal StockMinMax As Decimal, ByVal StockActual As Decimal, ByVal StockDiferencia As Decimal, ByVal CodProveedor As Decimal, ByVal CodFamDepto As Decimal, ByVal NomFamDepto As String) As DTReposRow
            Dim rowDTReposRow As DTReposRow = CType(Me.NewRow,DTReposRow)
            Dim columnValuesArray() As Object = New Object() {CodAlmacen, NomAlmacen, CodArticulo, NomArticulo, StockMinMax, StockActual, StockDiferencia, CodProveedor, CodFamDepto, NomFamDepto}
            rowDTReposRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTReposRow)
            Return rowDTReposRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTReposDataTable = CType(MyBase.Clone,DTReposDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTReposDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodAlmacen = MyBase.Columns("CodAlmacen")
            Me.columnNomAlmacen = MyBase.Columns("NomAlmacen")
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnNomArticulo = MyBase.Columns("NomArticulo")
            Me.columnStockMinMax = MyBase.Columns("StockMinMax")
            Me.columnStockActual = MyBase.Columns("StockActual")
            Me.columnStockDiferencia = MyBase.Columns("StockDiferencia")
            Me.columnCodProveedor = MyBase.Columns("CodProveedor")
            Me.columnCodFamDepto = MyBase.Columns("CodFamDepto")
            Me.columnNomFamDepto = MyBase.Columns("NomFamDepto")
        End Sub

        Private Sub InitClass()
            Me.columnCodAlmacen = New Global.System.Data.DataColumn("CodAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAlmacen)
            Me.columnNomAlmacen = New Global.System.Data.DataColumn("NomAlmacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomAlmacen)
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArticulo)
            Me.columnNomArticulo = New Global.System.Data.DataColumn("NomArticulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomArticulo)
            Me.columnStockMinMax = New Global.System.Data.DataColumn("StockMinMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockMinMax)
            Me.columnStockActual = New Global.System.Data.DataColumn("StockActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockActual)
            Me.columnStockDiferencia = New Global.System.Data.DataColumn("StockDiferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDiferencia)
            Me.columnCodProveedor = New Global.System.Data.DataColumn("CodProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProveedor)
            Me.columnCodFamDepto = New Global.System.Data.DataColumn("CodFamDepto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamDepto)
            Me.columnNomFamDepto = New Global.System.Data.DataColumn("NomFamDepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFamDepto)
        End Sub

        Public Function NewDTReposRow() As DTReposRow
            Return CType(Me.NewRow,DTReposRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTReposRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTReposRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTReposRowChanged(Me, New DTReposRowChangeEvent(CType(e.Row,DTReposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTReposRowChanging(Me, New DTReposRowChangeEvent(CType(e.Row,DTReposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTReposRowDeleted(Me, New DTReposRowChangeEvent(CType(e.Row,DTReposRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTReposRowDeleting(Me, New DTReposRowChangeEvent(CType(e.Row,DTReposRow), e.Action))
        End Sub

        Public Sub RemoveDTReposRow(ByVal row As DTReposRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTReposRow
        Inherits Global.System.Data.DataRow
        Private tableDTRepos As DTReposDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTRepos = CType(Me.Table,DTReposDataTable)
        End Sub
        Public Property CodAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.CodAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAlmacen' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.CodAlmacenColumn) = value
            End Set
        End Property

        Public Property NomAlmacen() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.NomAlmacenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomAlmacen' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.NomAlmacenColumn) = value
            End Set
        End Property

        Public Property CodArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.CodArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArticulo' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.CodArticuloColumn) = value
            End Set
        End Property

        Public Property NomArticulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.NomArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomArticulo' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.NomArticuloColumn) = value
            End Set
        End Property

        Public Property StockMinMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.StockMinMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockMinMax' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.StockMinMaxColumn) = value
            End Set
        End Property

        Public Property StockActual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.StockActualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockActual' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.StockActualColumn) = value
            End Set
        End Property

        Public Property StockDiferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.StockDiferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDiferencia' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.StockDiferenciaColumn) = value
            End Set
        End Property

        Public Property CodProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.CodProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProveedor' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.CodProveedorColumn) = value
            End Set
        End Property

        Public Property CodFamDepto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.CodFamDeptoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamDepto' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.CodFamDeptoColumn) = value
            End Set
        End Property

        Public Property NomFamDepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRepos.NomFamDeptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomFamDepto' in table 'DTRepos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRepos.NomFamDeptoColumn) = value
            End Set
        End Property

        Public Function IsCodAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.CodAlmacenColumn)
        End Function

        Public Sub SetCodAlmacenNull()
            Me(Me.tableDTRepos.CodAlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.NomAlmacenColumn)
        End Function

        Public Sub SetNomAlmacenNull()
            Me(Me.tableDTRepos.NomAlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.CodArticuloColumn)
        End Function

        Public Sub SetCodArticuloNull()
            Me(Me.tableDTRepos.CodArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.NomArticuloColumn)
        End Function

        Public Sub SetNomArticuloNull()
            Me(Me.tableDTRepos.NomArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockMinMaxNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.StockMinMaxColumn)
        End Function

        Public Sub SetStockMinMaxNull()
            Me(Me.tableDTRepos.StockMinMaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockActualNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.StockActualColumn)
        End Function

        Public Sub SetStockActualNull()
            Me(Me.tableDTRepos.StockActualColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockDiferenciaNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.StockDiferenciaColumn)
        End Function

        Public Sub SetStockDiferenciaNull()
            Me(Me.tableDTRepos.StockDiferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodProveedorNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.CodProveedorColumn)
        End Function

        Public Sub SetCodProveedorNull()
            Me(Me.tableDTRepos.CodProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamDeptoNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.CodFamDeptoColumn)
        End Function

        Public Sub SetCodFamDeptoNull()
            Me(Me.tableDTRepos.CodFamDeptoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomFamDeptoNull() As Boolean
            Return Me.IsNull(Me.tableDTRepos.NomFamDeptoColumn)
        End Function

        Public Sub SetNomFamDeptoNull()
            Me(Me.tableDTRepos.NomFamDeptoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTReposRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTReposRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTReposRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTReposRow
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

    Partial Public Class DTStockIniDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTStockIniRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTStockIni"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTStockIniRow
            Get
                Return CType(Me.Rows(index),DTStockIniRow)
            End Get
        End Property

        Public Event DTStockIniRowChanging As DTStockIniRowChangeEventHandler

        Public Event DTStockIniRowChanged As DTStockIniRowChangeEventHandler

        Public Event DTStockIniRowDeleting As DTStockIniRowChangeEventHandler

        Public Event DTStockIniRowDeleted As DTStockIniRowChangeEventHandler

        Public Overloads Sub AddDTStockIniRow(ByVal row As DTStockIniRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTStockIniDataTable = CType(MyBase.Clone,DTStockIniDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTStockIniDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTStockIniRow() As DTStockIniRow
            Return CType(Me.NewRow,DTStockIniRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTStockIniRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTStockIniRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTStockIniRowChanged(Me, New DTStockIniRowChangeEvent(CType(e.Row,DTStockIniRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTStockIniRowChanging(Me, New DTStockIniRowChangeEvent(CType(e.Row,DTStockIniRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTStockIniRowDeleted(Me, New DTStockIniRowChangeEvent(CType(e.Row,DTStockIniRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTStockIniRowDeleting(Me, New DTStockIniRowChangeEvent(CType(e.Row,DTStockIniRow), e.Action))
        End Sub

        Public Sub RemoveDTStockIniRow(ByVal row As DTStockIniRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTStockIniRow
        Inherits Global.System.Data.DataRow
        Private tableDTStockIni As DTStockIniDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTStockIni = CType(Me.Table,DTStockIniDataTable)
        End Sub
    End Class

    Public Class DTStockIniRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTStockIniRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTStockIniRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTStockIniRow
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

    Partial Public Class DTCompraVentaDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTCompraVentaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnCodFamilia As Global.System.Data.DataColumn

        Private columnNomFamilia As Global.System.Data.DataColumn

        Private columnCodSubfamilia As Global.System.Data.DataColumn

        Private columnNomSubfamilia As Global.System.Data.DataColumn

        Private columnUdsCompra As Global.System.Data.DataColumn

        Private columnImpCompra As Global.System.Data.DataColumn

        Private columnUdsVenta As Global.System.Data.DataColumn

        Private columnImpVenta As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTCompraVenta"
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

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property NomFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomFamilia
            End Get
        End Property

        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property

        Public ReadOnly Property NomSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomSubfamilia
            End Get
        End Property

        Public ReadOnly Property UdsCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsCompra
            End Get
        End Property

        Public ReadOnly Property ImpCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpCompra
            End Get
        End Property

        Public ReadOnly Property UdsVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsVenta
            End Get
        End Property

        Public ReadOnly Property ImpVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVenta
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTCompraVentaRow
            Get
                Return CType(Me.Rows(index),DTCompraVentaRow)
            End Get
        End Property

        Public Event DTCompraVentaRowChanging As DTCompraVentaRowChangeEventHandler

        Public Event DTCompraVentaRowChanged As DTCompraVentaRowChangeEventHandler

        Public Event DTCompraVentaRowDeleting As DTCompraVentaRowChangeEventHandler

        Public Event DTCompraVentaRowDeleted As DTCompraVentaRowChangeEventHandler

        Public Overloads Sub AddDTCompraVentaRow(ByVal row As DTCompraVentaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTCompraVentaRow(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal CodFamilia As Decimal, ByVal NomFamilia As String, ByVal CodSubfamilia As Decimal, ByVal NomSubfamilia As String, ByVal UdsCompra As Decimal, ByVal ImpCompra As Decimal, ByVal UdsVenta As Decimal, ByVal ImpVenta As Decimal) As DTCompraVentaRow
            Dim rowDTCompraVentaRow As DTCompraVentaRow = CType(Me.NewRow,DTCompraVentaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, CodFamilia, NomFamilia, CodSubfamilia, NomSubfamilia, UdsCompra, ImpCompra, UdsVenta, ImpVenta}
            rowDTCompraVentaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTCompraVentaRow)
            Return rowDTCompraVentaRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DTCompraVentaRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DTCompraVentaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTCompraVentaDataTable = CType(MyBase.Clone,DTCompraVentaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTCompraVentaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnNomFamilia = MyBase.Columns("NomFamilia")
            Me.columnCodSubfamilia = MyBase.Columns("CodSubfamilia")
            Me.columnNomSubfamilia = MyBase.Columns("NomSubfamilia")
            Me.columnUdsCompra = MyBase.Columns("UdsCompra")
            Me.columnImpCompra = MyBase.Columns("ImpCompra")
            Me.columnUdsVenta = MyBase.Columns("UdsVenta")
            Me.columnImpVenta = MyBase.Columns("ImpVenta")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnNomFamilia = New Global.System.Data.DataColumn("NomFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFamilia)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnNomSubfamilia = New Global.System.Data.DataColumn("NomSubfamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomSubfamilia)
            Me.columnUdsCompra = New Global.System.Data.DataColumn("UdsCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsCompra)
            Me.columnImpCompra = New Global.System.Data.DataColumn("ImpCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpCompra)
            Me.columnUdsVenta = New Global.System.Data.DataColumn("UdsVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsVenta)
            Me.columnImpVenta = New Global.System.Data.DataColumn("ImpVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVenta)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DTCompraVentaKey1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDTCompraVentaRow() As DTCompraVentaRow
            Return CType(Me.NewRow,DTCompraVentaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTCompraVentaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTCompraVentaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTCompraVentaRowChanged(Me, New DTCompraVentaRowChangeEvent(CType(e.Row,DTCompraVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTCompraVentaRowChanging(Me, New DTCompraVentaRowChangeEvent(CType(e.Row,DTCompraVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTCompraVentaRowDeleted(Me, New DTCompraVentaRowChangeEvent(CType(e.Row,DTCompraVentaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTCompraVentaRowDeleting(Me, New DTCompraVentaRowChangeEvent(CType(e.Row,DTCompraVentaRow), e.Action))
        End Sub

        Public Sub RemoveDTCompraVentaRow(ByVal row As DTCompraVentaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTCompraVentaRow
        Inherits Global.System.Data.DataRow
        Private tableDTCompraVenta As DTCompraVentaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTCompraVenta = CType(Me.Table,DTCompraVentaDataTable)
        End Sub
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.NombreColumn) = value
            End Set
        End Property

        Public Property CodFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.CodFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.CodFamiliaColumn) = value
            End Set
        End Property

        Public Property NomFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.NomFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomFamilia' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.NomFamiliaColumn) = value
            End Set
        End Property

        Public Property CodSubfamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.CodSubfamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSubfamilia' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.CodSubfamiliaColumn) = value
            End Set
        End Property

        Public Property NomSubfamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.NomSubfamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomSubfamilia' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.NomSubfamiliaColumn) = value
            End Set
        End Property

        Public Property UdsCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.UdsCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCompra' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.UdsCompraColumn) = value
            End Set
        End Property

        Public Property ImpCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.ImpCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpCompra' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.ImpCompraColumn) = value
            End Set
        End Property

        Public Property UdsVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.UdsVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsVenta' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.UdsVentaColumn) = value
            End Set
        End Property

        Public Property ImpVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCompraVenta.ImpVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVenta' in table 'DTCompraVenta' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCompraVenta.ImpVentaColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDTCompraVenta.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableDTCompraVenta.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableDTCompraVenta.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.NomFamiliaColumn)
        End Function

        Public Sub SetNomFamiliaNull()
            Me(Me.tableDTCompraVenta.NomFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.CodSubfamiliaColumn)
        End Function

        Public Sub SetCodSubfamiliaNull()
            Me(Me.tableDTCompraVenta.CodSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.NomSubfamiliaColumn)
        End Function

        Public Sub SetNomSubfamiliaNull()
            Me(Me.tableDTCompraVenta.NomSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCompraNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.UdsCompraColumn)
        End Function

        Public Sub SetUdsCompraNull()
            Me(Me.tableDTCompraVenta.UdsCompraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpCompraNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.ImpCompraColumn)
        End Function

        Public Sub SetImpCompraNull()
            Me(Me.tableDTCompraVenta.ImpCompraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsVentaNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.UdsVentaColumn)
        End Function

        Public Sub SetUdsVentaNull()
            Me(Me.tableDTCompraVenta.UdsVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVentaNull() As Boolean
            Return Me.IsNull(Me.tableDTCompraVenta.ImpVentaColumn)
        End Function

        Public Sub SetImpVentaNull()
            Me(Me.tableDTCompraVenta.ImpVentaColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTCompraVentaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTCompraVentaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTCompraVentaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTCompraVentaRow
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

    Partial Public Class DTLisValDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLisValRow)

        Private columnTipo As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnValor As Global.System.Data.DataColumn

        Private columnValor2 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTLisVal"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLisValRow
            Get
                Return CType(Me.Rows(index),DTLisValRow)
            End Get
        End Property

        Public Event DTLisValRowChanging As DTLisValRowChangeEventHandler

        Public Event DTLisValRowChanged As DTLisValRowChangeEventHandler

        Public Event DTLisValRowDeleting As DTLisValRowChangeEventHandler

        Public Event DTLisValRowDeleted As DTLisValRowChangeEventHandler

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property ValorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor
            End Get
        End Property

        Public ReadOnly Property Valor2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnValor2
            End Get
        End Property

        Public Overloads Function AddDTLisValRow(ByVal Tipo As Integer, ByVal Codigo As Decimal, ByVal Valor As Decimal, ByVal Valor2 As Decimal) As DTLisValRow
            Dim rowDTLisValRow As DTLisValRow = CType(Me.NewRow,DTLisValRow)
            Dim columnValuesArray() As Object = New Object() {Tipo, Codigo, Valor, Valor2}
            rowDTLisValRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTLisValRow)
            Return rowDTLisValRow
        End Function

        Public Overloads Sub AddDTLisValRow(ByVal row As DTLisValRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLisValDataTable = CType(MyBase.Clone,DTLisValDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLisValDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnValor = MyBase.Columns("Valor")
            Me.columnValor2 = MyBase.Columns("Valor2")
        End Sub

        Private Sub InitClass()
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnValor = New Global.System.Data.DataColumn("Valor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor)
            Me.columnValor2 = New Global.System.Data.DataColumn("Valor2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValor2)
        End Sub

        Public Function NewDTLisValRow() As DTLisValRow
            Return CType(Me.NewRow,DTLisValRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLisValRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLisValRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLisValRowChanged(Me, New DTLisValRowChangeEvent(CType(e.Row,DTLisValRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLisValRowChanging(Me, New DTLisValRowChangeEvent(CType(e.Row,DTLisValRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLisValRowDeleted(Me, New DTLisValRowChangeEvent(CType(e.Row,DTLisValRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLisValRowDeleting(Me, New DTLisValRowChangeEvent(CType(e.Row,DTLisValRow), e.Action))
        End Sub

        Public Sub RemoveDTLisValRow(ByVal row As DTLisValRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLisValRow
        Inherits Global.System.Data.DataRow
        Private tableDTLisVal As DTLisValDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLisVal = CType(Me.Table,DTLisValDataTable)
        End Sub
        Public Property Tipo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDTLisVal.TipoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DTLisVal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLisVal.TipoColumn) = value
            End Set
        End Property

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLisVal.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTLisVal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLisVal.CodigoColumn) = value
            End Set
        End Property

        Public Property Valor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLisVal.ValorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor' in table 'DTLisVal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLisVal.ValorColumn) = value
            End Set
        End Property

        Public Property Valor2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTLisVal.Valor2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Valor2' in table 'DTLisVal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTLisVal.Valor2Column) = value
            End Set
        End Property

    End Class

    Public Class DTLisValRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTLisValRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTLisValRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTLisValRow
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

    Partial Public Class DTLisValSinDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLisValSinRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTLisValSin"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLisValSinRow
            Get
                Return CType(Me.Rows(index),DTLisValSinRow)
            End Get
        End Property

        Public Event DTLisValSinRowChanging As DTLisValSinRowChangeEventHandler

        Public Event DTLisValSinRowChanged As DTLisValSinRowChangeEventHandler

        Public Event DTLisValSinRowDeleting As DTLisValSinRowChangeEventHandler

        Public Event DTLisValSinRowDeleted As DTLisValSinRowChangeEventHandler

        Public Overloads Sub AddDTLisValSinRow(ByVal row As DTLisValSinRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLisValSinDataTable = CType(MyBase.Clone,DTLisValSinDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLisValSinDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTLisValSinRow() As DTLisValSinRow
            Return CType(Me.NewRow,DTLisValSinRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLisValSinRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLisValSinRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLisValSinRowChanged(Me, New DTLisValSinRowChangeEvent(CType(e.Row,DTLisValSinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLisValSinRowChanging(Me, New DTLisValSinRowChangeEvent(CType(e.Row,DTLisValSinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLisValSinRowDeleted(Me, New DTLisValSinRowChangeEvent(CType(e.Row,DTLisValSinRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLisValSinRowDeleting(Me, New DTLisValSinRowChangeEvent(CType(e.Row,DTLisValSinRow), e.Action))
        End Sub

        Public Sub RemoveDTLisValSinRow(ByVal row As DTLisValSinRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLisValSinRow
        Inherits Global.System.Data.DataRow
        Private tableDTLisValSin As DTLisValSinDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLisValSin = CType(Me.Table,DTLisValSinDataTable)
        End Sub
    End Class

    Public Class DTLisValSinRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTLisValSinRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTLisValSinRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTLisValSinRow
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

    Partial Public Class DTValRegDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTValRegRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTValReg"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTValRegRow
            Get
                Return CType(Me.Rows(index),DTValRegRow)
            End Get
        End Property

        Public Event DTValRegRowChanging As DTValRegRowChangeEventHandler

        Public Event DTValRegRowChanged As DTValRegRowChangeEventHandler

        Public Event DTValRegRowDeleting As DTValRegRowChangeEventHandler

        Public Event DTValRegRowDeleted As DTValRegRowChangeEventHandler

        Public Overloads Sub AddDTValRegRow(ByVal row As DTValRegRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTValRegDataTable = CType(MyBase.Clone,DTValRegDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTValRegDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTValRegRow() As DTValRegRow
            Return CType(Me.NewRow,DTValRegRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTValRegRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTValRegRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTValRegRowChanged(Me, New DTValRegRowChangeEvent(CType(e.Row,DTValRegRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTValRegRowChanging(Me, New DTValRegRowChangeEvent(CType(e.Row,DTValRegRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTValRegRowDeleted(Me, New DTValRegRowChangeEvent(CType(e.Row,DTValRegRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTValRegRowDeleting(Me, New DTValRegRowChangeEvent(CType(e.Row,DTValRegRow), e.Action))
        End Sub

        Public Sub RemoveDTValRegRow(ByVal row As DTValRegRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTValRegRow
        Inherits Global.System.Data.DataRow
        Private tableDTValReg As DTValRegDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTValReg = CType(Me.Table,DTValRegDataTable)
        End Sub
    End Class

    Public Class DTValRegRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTValRegRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTValRegRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTValRegRow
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

    Partial Public Class DTComprasUdsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTComprasUdsRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTComprasUds"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTComprasUdsRow
            Get
                Return CType(Me.Rows(index),DTComprasUdsRow)
            End Get
        End Property

        Public Event DTComprasUdsRowChanging As DTComprasUdsRowChangeEventHandler

        Public Event DTComprasUdsRowChanged As DTComprasUdsRowChangeEventHandler

        Public Event DTComprasUdsRowDeleting As DTComprasUdsRowChangeEventHandler

        Public Event DTComprasUdsRowDeleted As DTComprasUdsRowChangeEventHandler

        Public Overloads Sub AddDTComprasUdsRow(ByVal row As DTComprasUdsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTComprasUdsDataTable = CType(MyBase.Clone,DTComprasUdsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTComprasUdsDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTComprasUdsRow() As DTComprasUdsRow
            Return CType(Me.NewRow,DTComprasUdsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTComprasUdsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTComprasUdsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTComprasUdsRowChanged(Me, New DTComprasUdsRowChangeEvent(CType(e.Row,DTComprasUdsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTComprasUdsRowChanging(Me, New DTComprasUdsRowChangeEvent(CType(e.Row,DTComprasUdsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTComprasUdsRowDeleted(Me, New DTComprasUdsRowChangeEvent(CType(e.Row,DTComprasUdsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTComprasUdsRowDeleting(Me, New DTComprasUdsRowChangeEvent(CType(e.Row,DTComprasUdsRow), e.Action))
        End Sub

        Public Sub RemoveDTComprasUdsRow(ByVal row As DTComprasUdsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTComprasUdsRow
        Inherits Global.System.Data.DataRow
        Private tableDTComprasUds As DTComprasUdsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTComprasUds = CType(Me.Table,DTComprasUdsDataTable)
        End Sub
    End Class

    Public Class DTComprasUdsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTComprasUdsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTComprasUdsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTComprasUdsRow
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

    Partial Public Class DTBeneficiosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTBeneficiosRow)

        Private columnCodArt As Global.System.Data.DataColumn

        Private columnTipoNum As Global.System.Data.DataColumn

        Private columnTipoAlfa As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnSelector As Global.System.Data.DataColumn

        Private columnNombreSelector As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        Private columnImpVenta As Global.System.Data.DataColumn

        Private columnCosteUPC As Global.System.Data.DataColumn

        Private columnCostePMC As Global.System.Data.DataColumn

        Private columnBeneficioUPC As Global.System.Data.DataColumn

        Private columnBeneficioPMC As Global.System.Data.DataColumn

        Private columnPorBeneUPC As Global.System.Data.DataColumn

        Private columnPorBenePMC As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTBeneficios"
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

        Public ReadOnly Property CodArtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArt
            End Get
        End Property

        Public ReadOnly Property TipoNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoNum
            End Get
        End Property

        Public ReadOnly Property TipoAlfaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoAlfa
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property SelectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelector
            End Get
        End Property

        Public ReadOnly Property NombreSelectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombreSelector
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        Public ReadOnly Property ImpVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVenta
            End Get
        End Property

        Public ReadOnly Property CosteUPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosteUPC
            End Get
        End Property

        Public ReadOnly Property CostePMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCostePMC
            End Get
        End Property

        Public ReadOnly Property BeneficioUPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficioUPC
            End Get
        End Property

        Public ReadOnly Property BeneficioPMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBeneficioPMC
            End Get
        End Property

        Public ReadOnly Property PorBeneUPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorBeneUPC
            End Get
        End Property

        Public ReadOnly Property PorBenePMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorBenePMC
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTBeneficiosRow
            Get
                Return CType(Me.Rows(index),DTBeneficiosRow)
            End Get
        End Property

        Public Event DTBeneficiosRowChanging As DTBeneficiosRowChangeEventHandler

        Public Event DTBeneficiosRowChanged As DTBeneficiosRowChangeEventHandler

        Public Event DTBeneficiosRowDeleting As DTBeneficiosRowChangeEventHandler

        Public Event DTBeneficiosRowDeleted As DTBeneficiosRowChangeEventHandler

        Public Overloads Sub AddDTBeneficiosRow(ByVal row As DTBeneficiosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTBeneficiosRow(ByVal CodArt As Decimal, ByVal TipoNum As Decimal, ByVal TipoAlfa As String, ByVal Descripcion As String, ByVal Selector As Decimal, ByVal NombreSelector As String, ByVal Uds As Decimal, ByVal ImpVenta As Decimal, ByVal CosteUPC As Decimal, ByVal CostePMC As Decimal, ByVal BeneficioUPC As Decimal, ByVal BeneficioPMC As Decimal, ByVal PorBeneUPC As Decimal, ByVal PorBenePMC As Decimal) As DTBeneficiosRow
            Dim rowDTBeneficiosRow As DTBeneficiosRow = CType(Me.NewRow,DTBeneficiosRow)
            Dim columnValuesArray() As Object = New Object() {CodArt, TipoNum, TipoAlfa, Descripcion, Selector, NombreSelector, Uds, ImpVenta, CosteUPC, CostePMC, BeneficioUPC, BeneficioPMC, PorBeneUPC, PorBenePMC}
            rowDTBeneficiosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTBeneficiosRow)
            Return rowDTBeneficiosRow
        End Function

        Public Function FindByCodArtTipoNum(ByVal CodArt As Decimal, ByVal TipoNum As Decimal) As DTBeneficiosRow
            Return CType(Me.Rows.Find(New Object() {CodArt, TipoNum}),DTBeneficiosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTBeneficiosDataTable = CType(MyBase.Clone,DTBeneficiosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTBeneficiosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodArt = MyBase.Columns("CodArt")
            Me.columnTipoNum = MyBase.Columns("TipoNum")
            Me.columnTipoAlfa = MyBase.Columns("TipoAlfa")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnSelector = MyBase.Columns("Selector")
            Me.columnNombreSelector = MyBase.Columns("NombreSelector")
            Me.columnUds = MyBase.Columns("Uds")
            Me.columnImpVenta = MyBase.Columns("ImpVenta")
            Me.columnCosteUPC = MyBase.Columns("CosteUPC")
            Me.columnCostePMC = MyBase.Columns("CostePMC")
            Me.columnBeneficioUPC = MyBase.Columns("BeneficioUPC")
            Me.columnBeneficioPMC = MyBase.Columns("BeneficioPMC")
            Me.columnPorBeneUPC = MyBase.Columns("PorBeneUPC")
            Me.columnPorBenePMC = MyBase.Columns("PorBenePMC")
        End Sub

        Private Sub InitClass()
            Me.columnCodArt = New Global.System.Data.DataColumn("CodArt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArt)
            Me.columnTipoNum = New Global.System.Data.DataColumn("TipoNum", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoNum)
            Me.columnTipoAlfa = New Global.System.Data.DataColumn("TipoAlfa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoAlfa)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnSelector = New Global.System.Data.DataColumn("Selector", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelector)
            Me.columnNombreSelector = New Global.System.Data.DataColumn("NombreSelector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombreSelector)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
            Me.columnImpVenta = New Global.System.Data.DataColumn("ImpVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVenta)
            Me.columnCosteUPC = New Global.System.Data.DataColumn("CosteUPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosteUPC)
            Me.columnCostePMC = New Global.System.Data.DataColumn("CostePMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostePMC)
            Me.columnBeneficioUPC = New Global.System.Data.DataColumn("BeneficioUPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficioUPC)
            Me.columnBeneficioPMC = New Global.System.Data.DataColumn("BeneficioPMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficioPMC)
            Me.columnPorBeneUPC = New Global.System.Data.DataColumn("PorBeneUPC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorBeneUPC)
            Me.columnPorBenePMC = New Global.System.Data.DataColumn("PorBenePMC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorBenePMC)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DTBeneficiosKey1", New Global.System.Data.DataColumn() {Me.columnCodArt, Me.columnTipoNum}, true))
            Me.columnCodArt.AllowDBNull = false
            Me.columnTipoNum.AllowDBNull = false
        End Sub

        Public Function NewDTBeneficiosRow() As DTBeneficiosRow
            Return CType(Me.NewRow,DTBeneficiosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTBeneficiosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTBeneficiosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTBeneficiosRowChanged(Me, New DTBeneficiosRowChangeEvent(CType(e.Row,DTBeneficiosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTBeneficiosRowChanging(Me, New DTBeneficiosRowChangeEvent(CType(e.Row,DTBeneficiosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTBeneficiosRowDeleted(Me, New DTBeneficiosRowChangeEvent(CType(e.Row,DTBeneficiosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTBeneficiosRowDeleting(Me, New DTBeneficiosRowChangeEvent(CType(e.Row,DTBeneficiosRow), e.Action))
        End Sub

        Public Sub RemoveDTBeneficiosRow(ByVal row As DTBeneficiosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTBeneficiosRow
        Inherits Global.System.Data.DataRow
        Private tableDTBeneficios As DTBeneficiosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTBeneficios = CType(Me.Table,DTBeneficiosDataTable)
        End Sub
        Public Property CodArt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.CodArtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArt' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.CodArtColumn) = value
            End Set
        End Property

        Public Property TipoNum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.TipoNumColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoNum' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.TipoNumColumn) = value
            End Set
        End Property

        Public Property TipoAlfa() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.TipoAlfaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoAlfa' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.TipoAlfaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.DescripcionColumn) = value
            End Set
        End Property

        Public Property Selector() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.SelectorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Selector' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.SelectorColumn) = value
            End Set
        End Property

        Public Property NombreSelector() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.NombreSelectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NombreSelector' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.NombreSelectorColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.UdsColumn) = value
            End Set
        End Property

        Public Property ImpVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.ImpVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVenta' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.ImpVentaColumn) = value
            End Set
        End Property

        Public Property CosteUPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.CosteUPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CosteUPC' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.CosteUPCColumn) = value
            End Set
        End Property

        Public Property CostePMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.CostePMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostePMC' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.CostePMCColumn) = value
            End Set
        End Property

        Public Property BeneficioUPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.BeneficioUPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeneficioUPC' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.BeneficioUPCColumn) = value
            End Set
        End Property

        Public Property BeneficioPMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.BeneficioPMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BeneficioPMC' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.BeneficioPMCColumn) = value
            End Set
        End Property

        Public Property PorBeneUPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.PorBeneUPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorBeneUPC' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.PorBeneUPCColumn) = value
            End Set
        End Property

        Public Property PorBenePMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTBeneficios.PorBenePMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PorBenePMC' in table 'DTBeneficios' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTBeneficios.PorBenePMCColumn) = value
            End Set
        End Property

        Public Function IsCodArtNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.CodArtColumn)
        End Function

        Public Sub SetCodArtNull()
            Me(Me.tableDTBeneficios.CodArtColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNumNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.TipoNumColumn)
        End Function

        Public Sub SetTipoNumNull()
            Me(Me.tableDTBeneficios.TipoNumColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoAlfaNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.TipoAlfaColumn)
        End Function

        Public Sub SetTipoAlfaNull()
            Me(Me.tableDTBeneficios.TipoAlfaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTBeneficios.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSelectorNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.SelectorColumn)
        End Function

        Public Sub SetSelectorNull()
            Me(Me.tableDTBeneficios.SelectorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreSelectorNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.NombreSelectorColumn)
        End Function

        Public Sub SetNombreSelectorNull()
            Me(Me.tableDTBeneficios.NombreSelectorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableDTBeneficios.UdsColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVentaNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.ImpVentaColumn)
        End Function

        Public Sub SetImpVentaNull()
            Me(Me.tableDTBeneficios.ImpVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCosteUPCNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.CosteUPCColumn)
        End Function

        Public Sub SetCosteUPCNull()
            Me(Me.tableDTBeneficios.CosteUPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCostePMCNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.CostePMCColumn)
        End Function

        Public Sub SetCostePMCNull()
            Me(Me.tableDTBeneficios.CostePMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBeneficioUPCNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.BeneficioUPCColumn)
        End Function

        Public Sub SetBeneficioUPCNull()
            Me(Me.tableDTBeneficios.BeneficioUPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsBeneficioPMCNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.BeneficioPMCColumn)
        End Function

        Public Sub SetBeneficioPMCNull()
            Me(Me.tableDTBeneficios.BeneficioPMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorBeneUPCNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.PorBeneUPCColumn)
        End Function

        Public Sub SetPorBeneUPCNull()
            Me(Me.tableDTBeneficios.PorBeneUPCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPorBenePMCNull() As Boolean
            Return Me.IsNull(Me.tableDTBeneficios.PorBenePMCColumn)
        End Function

        Public Sub SetPorBenePMCNull()
            Me(Me.tableDTBeneficios.PorBenePMCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTBeneficiosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTBeneficiosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTBeneficiosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTBeneficiosRow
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

    Partial Public Class DTMinMaxDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTMinMaxRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTMinMax"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTMinMaxRow
            Get
                Return CType(Me.Rows(index),DTMinMaxRow)
            End Get
        End Property

        Public Event DTMinMaxRowChanging As DTMinMaxRowChangeEventHandler

        Public Event DTMinMaxRowChanged As DTMinMaxRowChangeEventHandler

        Public Event DTMinMaxRowDeleting As DTMinMaxRowChangeEventHandler

        Public Event DTMinMaxRowDeleted As DTMinMaxRowChangeEventHandler

        Public Overloads Sub AddDTMinMaxRow(ByVal row As DTMinMaxRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTMinMaxDataTable = CType(MyBase.Clone,DTMinMaxDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTMinMaxDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTMinMaxRow() As DTMinMaxRow
            Return CType(Me.NewRow,DTMinMaxRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTMinMaxRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTMinMaxRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTMinMaxRowChanged(Me, New DTMinMaxRowChangeEvent(CType(e.Row,DTMinMaxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTMinMaxRowChanging(Me, New DTMinMaxRowChangeEvent(CType(e.Row,DTMinMaxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTMinMaxRowDeleted(Me, New DTMinMaxRowChangeEvent(CType(e.Row,DTMinMaxRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTMinMaxRowDeleting(Me, New DTMinMaxRowChangeEvent(CType(e.Row,DTMinMaxRow), e.Action))
        End Sub

        Public Sub RemoveDTMinMaxRow(ByVal row As DTMinMaxRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTMinMaxRow
        Inherits Global.System.Data.DataRow
        Private tableDTMinMax As DTMinMaxDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTMinMax = CType(Me.Table,DTMinMaxDataTable)
        End Sub
    End Class

    Public Class DTMinMaxRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTMinMaxRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTMinMaxRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTMinMaxRow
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

    Partial Public Class DTModiPrecDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTModiPrecRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTModiPrec"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTModiPrecRow
            Get
                Return CType(Me.Rows(index),DTModiPrecRow)
            End Get
        End Property

        Public Event DTModiPrecRowChanging As DTModiPrecRowChangeEventHandler

        Public Event DTModiPrecRowChanged As DTModiPrecRowChangeEventHandler

        Public Event DTModiPrecRowDeleting As DTModiPrecRowChangeEventHandler

        Public Event DTModiPrecRowDeleted As DTModiPrecRowChangeEventHandler

        Public Overloads Sub AddDTModiPrecRow(ByVal row As DTModiPrecRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTModiPrecDataTable = CType(MyBase.Clone,DTModiPrecDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTModiPrecDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTModiPrecRow() As DTModiPrecRow
            Return CType(Me.NewRow,DTModiPrecRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTModiPrecRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTModiPrecRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTModiPrecRowChanged(Me, New DTModiPrecRowChangeEvent(CType(e.Row,DTModiPrecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTModiPrecRowChanging(Me, New DTModiPrecRowChangeEvent(CType(e.Row,DTModiPrecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTModiPrecRowDeleted(Me, New DTModiPrecRowChangeEvent(CType(e.Row,DTModiPrecRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTModiPrecRowDeleting(Me, New DTModiPrecRowChangeEvent(CType(e.Row,DTModiPrecRow), e.Action))
        End Sub

        Public Sub RemoveDTModiPrecRow(ByVal row As DTModiPrecRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTModiPrecRow
        Inherits Global.System.Data.DataRow
        Private tableDTModiPrec As DTModiPrecDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTModiPrec = CType(Me.Table,DTModiPrecDataTable)
        End Sub
    End Class

    Public Class DTModiPrecRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTModiPrecRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTModiPrecRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTModiPrecRow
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

    Partial Public Class DTPrePedidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTPrePedidosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTPrePedidos"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTPrePedidosRow
            Get
                Return CType(Me.Rows(index),DTPrePedidosRow)
            End Get
        End Property

        Public Event DTPrePedidosRowChanging As DTPrePedidosRowChangeEventHandler

        Public Event DTPrePedidosRowChanged As DTPrePedidosRowChangeEventHandler

        Public Event DTPrePedidosRowDeleting As DTPrePedidosRowChangeEventHandler

        Public Event DTPrePedidosRowDeleted As DTPrePedidosRowChangeEventHandler

        Public Overloads Sub AddDTPrePedidosRow(ByVal row As DTPrePedidosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTPrePedidosDataTable = CType(MyBase.Clone,DTPrePedidosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTPrePedidosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTPrePedidosRow() As DTPrePedidosRow
            Return CType(Me.NewRow,DTPrePedidosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTPrePedidosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTPrePedidosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTPrePedidosRowChanged(Me, New DTPrePedidosRowChangeEvent(CType(e.Row,DTPrePedidosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTPrePedidosRowChanging(Me, New DTPrePedidosRowChangeEvent(CType(e.Row,DTPrePedidosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTPrePedidosRowDeleted(Me, New DTPrePedidosRowChangeEvent(CType(e.Row,DTPrePedidosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTPrePedidosRowDeleting(Me, New DTPrePedidosRowChangeEvent(CType(e.Row,DTPrePedidosRow), e.Action))
        End Sub

        Public Sub RemoveDTPrePedidosRow(ByVal row As DTPrePedidosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTPrePedidosRow
        Inherits Global.System.Data.DataRow
        Private tableDTPrePedidos As DTPrePedidosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTPrePedidos = CType(Me.Table,DTPrePedidosDataTable)
        End Sub
    End Class

    Public Class DTPrePedidosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTPrePedidosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTPrePedidosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTPrePedidosRow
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

    Partial Public Class DTLisPCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLisPCRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTLisPC"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLisPCRow
            Get
                Return CType(Me.Rows(index),DTLisPCRow)
            End Get
        End Property

        Public Event DTLisPCRowChanging As DTLisPCRowChangeEventHandler

        Public Event DTLisPCRowChanged As DTLisPCRowChangeEventHandler

        Public Event DTLisPCRowDeleting As DTLisPCRowChangeEventHandler

        Public Event DTLisPCRowDeleted As DTLisPCRowChangeEventHandler

        Public Overloads Sub AddDTLisPCRow(ByVal row As DTLisPCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLisPCDataTable = CType(MyBase.Clone,DTLisPCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLisPCDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTLisPCRow() As DTLisPCRow
            Return CType(Me.NewRow,DTLisPCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLisPCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLisPCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLisPCRowChanged(Me, New DTLisPCRowChangeEvent(CType(e.Row,DTLisPCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLisPCRowChanging(Me, New DTLisPCRowChangeEvent(CType(e.Row,DTLisPCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLisPCRowDeleted(Me, New DTLisPCRowChangeEvent(CType(e.Row,DTLisPCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLisPCRowDeleting(Me, New DTLisPCRowChangeEvent(CType(e.Row,DTLisPCRow), e.Action))
        End Sub

        Public Sub RemoveDTLisPCRow(ByVal row As DTLisPCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLisPCRow
        Inherits Global.System.Data.DataRow
        Private tableDTLisPC As DTLisPCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLisPC = CType(Me.Table,DTLisPCDataTable)
        End Sub
    End Class

    Public Class DTLisPCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTLisPCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTLisPCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTLisPCRow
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

    Partial Public Class DTRasterDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTRasterRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnCodArticulo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnAlmaE As Global.System.Data.DataColumn

        Private columnAlmaS As Global.System.Data.DataColumn

        Private columnUds As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTRaster"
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

        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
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

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property AlmaEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmaE
            End Get
        End Property

        Public ReadOnly Property AlmaSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmaS
            End Get
        End Property

        Public ReadOnly Property UdsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTRasterRow
            Get
                Return CType(Me.Rows(index),DTRasterRow)
            End Get
        End Property

        Public Event DTRasterRowChanging As DTRasterRowChangeEventHandler

        Public Event DTRasterRowChanged As DTRasterRowChangeEventHandler

        Public Event DTRasterRowDeleting As DTRasterRowChangeEventHandler

        Public Event DTRasterRowDeleted As DTRasterRowChangeEventHandler

        Public Overloads Sub AddDTRasterRow(ByVal row As DTRasterRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTRasterRow(ByVal Codigo As Decimal, ByVal CodArticulo As Decimal, ByVal Descripcion As String, ByVal Fecha As Date, ByVal Tipo As Decimal, ByVal Serie As String, ByVal Linea As Decimal, ByVal AlmaE As Decimal, ByVal AlmaS As Decimal, ByVal Uds As Decimal) As DTRasterRow
            Dim rowDTRasterRow As DTRasterRow = CType(Me.NewRow,DTRasterRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, CodArticulo, Descripcion, Fecha, Tipo, Serie, Linea, AlmaE, AlmaS, Uds}
            rowDTRasterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTRasterRow)
            Return rowDTRasterRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTRasterDataTable = CType(MyBase.Clone,DTRasterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTRasterDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnAlmaE = MyBase.Columns("AlmaE")
            Me.columnAlmaS = MyBase.Columns("AlmaS")
            Me.columnUds = MyBase.Columns("Uds")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnAlmaE = New Global.System.Data.DataColumn("AlmaE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmaE)
            Me.columnAlmaS = New Global.System.Data.DataColumn("AlmaS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmaS)
            Me.columnUds = New Global.System.Data.DataColumn("Uds", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUds)
        End Sub

        Public Function NewDTRasterRow() As DTRasterRow
            Return CType(Me.NewRow,DTRasterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTRasterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTRasterRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTRasterRowChanged(Me, New DTRasterRowChangeEvent(CType(e.Row,DTRasterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTRasterRowChanging(Me, New DTRasterRowChangeEvent(CType(e.Row,DTRasterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTRasterRowDeleted(Me, New DTRasterRowChangeEvent(CType(e.Row,DTRasterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTRasterRowDeleting(Me, New DTRasterRowChangeEvent(CType(e.Row,DTRasterRow), e.Action))
        End Sub

        Public Sub RemoveDTRasterRow(ByVal row As DTRasterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTRasterRow
        Inherits Global.System.Data.DataRow
        Private tableDTRaster As DTRasterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTRaster = CType(Me.Table,DTRasterDataTable)
        End Sub
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.CodigoColumn) = value
            End Set
        End Property

        Public Property CodArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.CodArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArticulo' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.CodArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.DescripcionColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.FechaColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.TipoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.SerieColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.LineaColumn) = value
            End Set
        End Property

        Public Property AlmaE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.AlmaEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmaE' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.AlmaEColumn) = value
            End Set
        End Property

        Public Property AlmaS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.AlmaSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlmaS' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.AlmaSColumn) = value
            End Set
        End Property

        Public Property Uds() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTRaster.UdsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uds' in table 'DTRaster' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTRaster.UdsColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDTRaster.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.CodArticuloColumn)
        End Function

        Public Sub SetCodArticuloNull()
            Me(Me.tableDTRaster.CodArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTRaster.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.FechaColumn)
        End Function

        Public Sub SetFechaNull()
            Me(Me.tableDTRaster.FechaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.TipoColumn)
        End Function

        Public Sub SetTipoNull()
            Me(Me.tableDTRaster.TipoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSerieNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.SerieColumn)
        End Function

        Public Sub SetSerieNull()
            Me(Me.tableDTRaster.SerieColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsLineaNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.LineaColumn)
        End Function

        Public Sub SetLineaNull()
            Me(Me.tableDTRaster.LineaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmaENull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.AlmaEColumn)
        End Function

        Public Sub SetAlmaENull()
            Me(Me.tableDTRaster.AlmaEColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAlmaSNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.AlmaSColumn)
        End Function

        Public Sub SetAlmaSNull()
            Me(Me.tableDTRaster.AlmaSColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsNull() As Boolean
            Return Me.IsNull(Me.tableDTRaster.UdsColumn)
        End Function

        Public Sub SetUdsNull()
            Me(Me.tableDTRaster.UdsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTRasterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTRasterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTRasterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTRasterRow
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

    Partial Public Class DTComprobacionCabeDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTComprobacionCabeRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTComprobacionCabe"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTComprobacionCabeRow
            Get
                Return CType(Me.Rows(index),DTComprobacionCabeRow)
            End Get
        End Property

        Public Event DTComprobacionCabeRowChanging As DTComprobacionCabeRowChangeEventHandler

        Public Event DTComprobacionCabeRowChanged As DTComprobacionCabeRowChangeEventHandler

        Public Event DTComprobacionCabeRowDeleting As DTComprobacionCabeRowChangeEventHandler

        Public Event DTComprobacionCabeRowDeleted As DTComprobacionCabeRowChangeEventHandler

        Public Overloads Sub AddDTComprobacionCabeRow(ByVal row As DTComprobacionCabeRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTComprobacionCabeDataTable = CType(MyBase.Clone,DTComprobacionCabeDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTComprobacionCabeDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTComprobacionCabeRow() As DTComprobacionCabeRow
            Return CType(Me.NewRow,DTComprobacionCabeRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTComprobacionCabeRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTComprobacionCabeRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTComprobacionCabeRowChanged(Me, New DTComprobacionCabeRowChangeEvent(CType(e.Row,DTComprobacionCabeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTComprobacionCabeRowChanging(Me, New DTComprobacionCabeRowChangeEvent(CType(e.Row,DTComprobacionCabeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTComprobacionCabeRowDeleted(Me, New DTComprobacionCabeRowChangeEvent(CType(e.Row,DTComprobacionCabeRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTComprobacionCabeRowDeleting(Me, New DTComprobacionCabeRowChangeEvent(CType(e.Row,DTComprobacionCabeRow), e.Action))
        End Sub

        Public Sub RemoveDTComprobacionCabeRow(ByVal row As DTComprobacionCabeRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTComprobacionCabeRow
        Inherits Global.System.Data.DataRow
        Private tableDTComprobacionCabe As DTComprobacionCabeDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTComprobacionCabe = CType(Me.Table,DTComprobacionCabeDataTable)
        End Sub
    End Class

    Public Class DTComprobacionCabeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTComprobacionCabeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTComprobacionCabeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTComprobacionCabeRow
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

    Partial Public Class DTAlterDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTAlterRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTAlter"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTAlterRow
            Get
                Return CType(Me.Rows(index),DTAlterRow)
            End Get
        End Property

        Public Event DTAlterRowChanging As DTAlterRowChangeEventHandler

        Public Event DTAlterRowChanged As DTAlterRowChangeEventHandler

        Public Event DTAlterRowDeleting As DTAlterRowChangeEventHandler

        Public Event DTAlterRowDeleted As DTAlterRowChangeEventHandler

        Public Overloads Sub AddDTAlterRow(ByVal row As DTAlterRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTAlterDataTable = CType(MyBase.Clone,DTAlterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTAlterDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTAlterRow() As DTAlterRow
            Return CType(Me.NewRow,DTAlterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTAlterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTAlterRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTAlterRowChanged(Me, New DTAlterRowChangeEvent(CType(e.Row,DTAlterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTAlterRowChanging(Me, New DTAlterRowChangeEvent(CType(e.Row,DTAlterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTAlterRowDeleted(Me, New DTAlterRowChangeEvent(CType(e.Row,DTAlterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTAlterRowDeleting(Me, New DTAlterRowChangeEvent(CType(e.Row,DTAlterRow), e.Action))
        End Sub

        Public Sub RemoveDTAlterRow(ByVal row As DTAlterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTAlterRow
        Inherits Global.System.Data.DataRow
        Private tableDTAlter As DTAlterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTAlter = CType(Me.Table,DTAlterDataTable)
        End Sub
    End Class

    Public Class DTAlterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTAlterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTAlterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTAlterRow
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

    Partial Public Class DTComprobacion_Lineas_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTComprobacion_Lineas_TyCRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTComprobacion_Lineas_TyC"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTComprobacion_Lineas_TyCRow
            Get
                Return CType(Me.Rows(index),DTComprobacion_Lineas_TyCRow)
            End Get
        End Property

        Public Event DTComprobacion_Lineas_TyCRowChanging As DTComprobacion_Lineas_TyCRowChangeEventHandler

        Public Event DTComprobacion_Lineas_TyCRowChanged As DTComprobacion_Lineas_TyCRowChangeEventHandler

        Public Event DTComprobacion_Lineas_TyCRowDeleting As DTComprobacion_Lineas_TyCRowChangeEventHandler

        Public Event DTComprobacion_Lineas_TyCRowDeleted As DTComprobacion_Lineas_TyCRowChangeEventHandler

        Public Overloads Sub AddDTComprobacion_Lineas_TyCRow(ByVal row As DTComprobacion_Lineas_TyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTComprobacion_Lineas_TyCDataTable = CType(MyBase.Clone,DTComprobacion_Lineas_TyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTComprobacion_Lineas_TyCDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTComprobacion_Lineas_TyCRow() As DTComprobacion_Lineas_TyCRow
            Return CType(Me.NewRow,DTComprobacion_Lineas_TyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTComprobacion_Lineas_TyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTComprobacion_Lineas_TyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTComprobacion_Lineas_TyCRowChanged(Me, New DTComprobacion_Lineas_TyCRowChangeEvent(CType(e.Row,DTComprobacion_Lineas_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTComprobacion_Lineas_TyCRowChanging(Me, New DTComprobacion_Lineas_TyCRowChangeEvent(CType(e.Row,DTComprobacion_Lineas_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTComprobacion_Lineas_TyCRowDeleted(Me, New DTComprobacion_Lineas_TyCRowChangeEvent(CType(e.Row,DTComprobacion_Lineas_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTComprobacion_Lineas_TyCRowDeleting(Me, New DTComprobacion_Lineas_TyCRowChangeEvent(CType(e.Row,DTComprobacion_Lineas_TyCRow), e.Action))
        End Sub

        Public Sub RemoveDTComprobacion_Lineas_TyCRow(ByVal row As DTComprobacion_Lineas_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTComprobacion_Lineas_TyCRow
        Inherits Global.System.Data.DataRow
        Private tableDTComprobacion_Lineas_TyC As DTComprobacion_Lineas_TyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTComprobacion_Lineas_TyC = CType(Me.Table,DTComprobacion_Lineas_TyCDataTable)
        End Sub
    End Class

    Public Class DTComprobacion_Lineas_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTComprobacion_Lineas_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTComprobacion_Lineas_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTComprobacion_Lineas_TyCRow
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

    Partial Public Class DTInventario_TyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTInventario_TyCRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTInventario_TyC"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTInventario_TyCRow
            Get
                Return CType(Me.Rows(index),DTInventario_TyCRow)
            End Get
        End Property

        Public Event DTInventario_TyCRowChanging As DTInventario_TyCRowChangeEventHandler

        Public Event DTInventario_TyCRowChanged As DTInventario_TyCRowChangeEventHandler

        Public Event DTInventario_TyCRowDeleting As DTInventario_TyCRowChangeEventHandler

        Public Event DTInventario_TyCRowDeleted As DTInventario_TyCRowChangeEventHandler

        Public Overloads Sub AddDTInventario_TyCRow(ByVal row As DTInventario_TyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTInventario_TyCDataTable = CType(MyBase.Clone,DTInventario_TyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTInventario_TyCDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTInventario_TyCRow() As DTInventario_TyCRow
            Return CType(Me.NewRow,DTInventario_TyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTInventario_TyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTInventario_TyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTInventario_TyCRowChanged(Me, New DTInventario_TyCRowChangeEvent(CType(e.Row,DTInventario_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTInventario_TyCRowChanging(Me, New DTInventario_TyCRowChangeEvent(CType(e.Row,DTInventario_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTInventario_TyCRowDeleted(Me, New DTInventario_TyCRowChangeEvent(CType(e.Row,DTInventario_TyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTInventario_TyCRowDeleting(Me, New DTInventario_TyCRowChangeEvent(CType(e.Row,DTInventario_TyCRow), e.Action))
        End Sub

        Public Sub RemoveDTInventario_TyCRow(ByVal row As DTInventario_TyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTInventario_TyCRow
        Inherits Global.System.Data.DataRow
        Private tableDTInventario_TyC As DTInventario_TyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTInventario_TyC = CType(Me.Table,DTInventario_TyCDataTable)
        End Sub
    End Class

    Public Class DTInventario_TyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTInventario_TyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTInventario_TyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTInventario_TyCRow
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

    Partial Public Class DTASCIITyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTASCIITyCRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnCoste As Global.System.Data.DataColumn

        Private columnTyC As Global.System.Data.DataColumn

        Private columnD1 As Global.System.Data.DataColumn

        Private columnD2 As Global.System.Data.DataColumn

        Private columnD3 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTASCIITyC"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTASCIITyCRow
            Get
                Return CType(Me.Rows(index),DTASCIITyCRow)
            End Get
        End Property

        Public Event DTASCIITyCRowChanging As DTASCIITyCRowChangeEventHandler

        Public Event DTASCIITyCRowChanged As DTASCIITyCRowChangeEventHandler

        Public Event DTASCIITyCRowDeleting As DTASCIITyCRowChangeEventHandler

        Public Event DTASCIITyCRowDeleted As DTASCIITyCRowChangeEventHandler

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property CosteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoste
            End Get
        End Property

        Public ReadOnly Property TyCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTyC
            End Get
        End Property

        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public Overloads Function AddDTASCIITyCRow(ByVal Codigo As Decimal, ByVal Coste As Decimal, ByVal TyC As Boolean, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal) As DTASCIITyCRow
            Dim rowDTASCIITyCRow As DTASCIITyCRow = CType(Me.NewRow,DTASCIITyCRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Coste, TyC, D1, D2, D3}
            rowDTASCIITyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTASCIITyCRow)
            Return rowDTASCIITyCRow
        End Function

        Public Overloads Sub AddDTASCIITyCRow(ByVal row As DTASCIITyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTASCIITyCDataTable = CType(MyBase.Clone,DTASCIITyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTASCIITyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCoste = MyBase.Columns("Coste")
            Me.columnTyC = MyBase.Columns("TyC")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCoste = New Global.System.Data.DataColumn("Coste", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoste)
            Me.columnTyC = New Global.System.Data.DataColumn("TyC", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTyC)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
        End Sub

        Public Function NewDTASCIITyCRow() As DTASCIITyCRow
            Return CType(Me.NewRow,DTASCIITyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTASCIITyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTASCIITyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTASCIITyCRowChanged(Me, New DTASCIITyCRowChangeEvent(CType(e.Row,DTASCIITyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTASCIITyCRowChanging(Me, New DTASCIITyCRowChangeEvent(CType(e.Row,DTASCIITyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTASCIITyCRowDeleted(Me, New DTASCIITyCRowChangeEvent(CType(e.Row,DTASCIITyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTASCIITyCRowDeleting(Me, New DTASCIITyCRowChangeEvent(CType(e.Row,DTASCIITyCRow), e.Action))
        End Sub

        Public Sub RemoveDTASCIITyCRow(ByVal row As DTASCIITyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTASCIITyCRow
        Inherits Global.System.Data.DataRow
        Private tableDTASCIITyC As DTASCIITyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTASCIITyC = CType(Me.Table,DTASCIITyCDataTable)
        End Sub
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTASCIITyC.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTASCIITyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTASCIITyC.CodigoColumn) = value
            End Set
        End Property

        Public Property Coste() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTASCIITyC.CosteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coste' in table 'DTASCIITyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTASCIITyC.CosteColumn) = value
            End Set
        End Property

        Public Property TyC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDTASCIITyC.TyCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TyC' in table 'DTASCIITyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTASCIITyC.TyCColumn) = value
            End Set
        End Property

        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTASCIITyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'DTASCIITyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTASCIITyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTASCIITyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'DTASCIITyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTASCIITyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTASCIITyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'DTASCIITyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTASCIITyC.D3Column) = value
            End Set
        End Property

    End Class

    Public Class DTASCIITyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTASCIITyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTASCIITyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTASCIITyCRow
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

    Partial Public Class DTInventarioRaroDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTInventarioRaroRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTInventarioRaro"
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

        Public ReadOnly Property AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen
            End Get
        End Property

        Public ReadOnly Property FamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamilia
            End Get
        End Property

        Public ReadOnly Property SubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubfamilia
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

        Public ReadOnly Property UIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUI
            End Get
        End Property

        Public ReadOnly Property ImpIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpI
            End Get
        End Property

        Public ReadOnly Property UCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUC
            End Get
        End Property

        Public ReadOnly Property ImpCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpC
            End Get
        End Property

        Public ReadOnly Property UVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUVenta
            End Get
        End Property

        Public ReadOnly Property ImpVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVenta
            End Get
        End Property

        Public ReadOnly Property UAlbaVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUAlbaV
            End Get
        End Property

        Public ReadOnly Property ImpAlbaVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAlbaV
            End Get
        End Property

        Public ReadOnly Property UVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUV
            End Get
        End Property

        Public ReadOnly Property ImpVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpV
            End Get
        End Property

        Public ReadOnly Property UTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTI
            End Get
        End Property

        Public ReadOnly Property ImpTIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTI
            End Get
        End Property

        Public ReadOnly Property UTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTO
            End Get
        End Property

        Public ReadOnly Property ImpTOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTO
            End Get
        End Property

        Public ReadOnly Property UTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUT
            End Get
        End Property

        Public ReadOnly Property ImpTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpT
            End Get
        End Property

        Public ReadOnly Property URIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURI
            End Get
        End Property

        Public ReadOnly Property ImpRIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRI
            End Get
        End Property

        Public ReadOnly Property UROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURO
            End Get
        End Property

        Public ReadOnly Property ImpROColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpRO
            End Get
        End Property

        Public ReadOnly Property URColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUR
            End Get
        End Property

        Public ReadOnly Property ImpRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpR
            End Get
        End Property

        Public ReadOnly Property UTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUTotal
            End Get
        End Property

        Public ReadOnly Property ImpTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpTotal
            End Get
        End Property

        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property

        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTInventarioRaroRow
            Get
                Return CType(Me.Rows(index),DTInventarioRaroRow)
            End Get
        End Property

        Public Event DTInventarioRaroRowChanging As DTInventarioRaroRowChangeEventHandler

        Public Event DTInventarioRaroRowChanged As DTInventarioRaroRowChangeEventHandler

        Public Event DTInventarioRaroRowDeleting As DTInventarioRaroRowChangeEventHandler
    End Class

    Partial Public Class DTInventarioRaroRow
        Inherits Global.System.Data.DataRow
        Private tableDTInventarioRaro As DTInventarioRaroDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTInventarioRaro = CType(Me.Table,DTInventarioRaroDataTable)
        End Sub

        Public Property Almacen() As Decimal
            Get
                Return CType(Me(Me.tableDTInventarioRaro.AlmacenColumn),Decimal)
            End Get
            Set
                Me(Me.tableDTInventarioRaro.AlmacenColumn) = value
            End Set
        End Property

        Public Property Familia() As Decimal
            Get
                Return CType(Me(Me.tableDTInventarioRaro.FamiliaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDTInventarioRaro.FamiliaColumn) = value
            End Set
        End Property

        Public Property Subfamilia() As Decimal
            Get
                Return CType(Me(Me.tableDTInventarioRaro.SubfamiliaColumn),Decimal)
            End Get
            Set
                Me(Me.tableDTInventarioRaro.SubfamiliaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Return CType(Me(Me.tableDTInventarioRaro.ArticuloColumn),Decimal)
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.DescripcionColumn) = value
            End Set
        End Property

        Public Property UI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UI' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UIColumn) = value
            End Set
        End Property

        Public Property ImpI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpI' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpIColumn) = value
            End Set
        End Property

        Public Property UC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UC' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UCColumn) = value
            End Set
        End Property

        Public Property ImpC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpC' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpCColumn) = value
            End Set
        End Property

        Public Property UVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UVenta' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UVentaColumn) = value
            End Set
        End Property

        Public Property ImpVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVenta' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpVentaColumn) = value
            End Set
        End Property

        Public Property UAlbaV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UAlbaVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAlbaV' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UAlbaVColumn) = value
            End Set
        End Property

        Public Property ImpAlbaV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpAlbaVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAlbaV' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpAlbaVColumn) = value
            End Set
        End Property

        Public Property UV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UVColumn) = value
            End Set
        End Property

        Public Property ImpV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpV' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpVColumn) = value
            End Set
        End Property

        Public Property UTI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UTIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTI' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UTIColumn) = value
            End Set
        End Property

        Public Property ImpTI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpTIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpTI' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpTIColumn) = value
            End Set
        End Property

        Public Property UTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTO' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UTOColumn) = value
            End Set
        End Property

        Public Property ImpTO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpTOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpTO' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpTOColumn) = value
            End Set
        End Property

        Public Property UT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UT' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UTColumn) = value
            End Set
        End Property

        Public Property ImpT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpT' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpTColumn) = value
            End Set
        End Property

        Public Property URI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.URIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URI' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.URIColumn) = value
            End Set
        End Property

        Public Property ImpRI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpRIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpRI' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpRIColumn) = value
            End Set
        End Property

        Public Property URO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URO' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UROColumn) = value
            End Set
        End Property

        Public Property ImpRO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpROColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpRO' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpROColumn) = value
            End Set
        End Property

        Public Property UR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.URColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UR' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.URColumn) = value
            End Set
        End Property

        Public Property ImpR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpR' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpRColumn) = value
            End Set
        End Property

        Public Property UTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTotal' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UTotalColumn) = value
            End Set
        End Property

        Public Property ImpTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.ImpTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpTotal' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.ImpTotalColumn) = value
            End Set
        End Property

        Public Property PMC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.PMCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMC' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.PMCColumn) = value
            End Set
        End Property

        Public Property UPC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioRaro.UPCColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPC' in table 'DTInventarioRaro' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioRaro.UPCColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTInventarioRaro.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UIColumn)
        End Function

        Public Sub SetUINull()
            Me(Me.tableDTInventarioRaro.UIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpIColumn)
        End Function

        Public Sub SetImpINull()
            Me(Me.tableDTInventarioRaro.ImpIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUCNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UCColumn)
        End Function

        Public Sub SetUCNull()
            Me(Me.tableDTInventarioRaro.UCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpCNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpCColumn)
        End Function

        Public Sub SetImpCNull()
            Me(Me.tableDTInventarioRaro.ImpCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUVentaNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UVentaColumn)
        End Function

        Public Sub SetUVentaNull()
            Me(Me.tableDTInventarioRaro.UVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVentaNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpVentaColumn)
        End Function

        Public Sub SetImpVentaNull()
            Me(Me.tableDTInventarioRaro.ImpVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUAlbaVNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UAlbaVColumn)
        End Function

        Public Sub SetUAlbaVNull()
            Me(Me.tableDTInventarioRaro.UAlbaVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpAlbaVNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpAlbaVColumn)
        End Function

        Public Sub SetImpAlbaVNull()
            Me(Me.tableDTInventarioRaro.ImpAlbaVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUVNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UVColumn)
        End Function

        Public Sub SetUVNull()
            Me(Me.tableDTInventarioRaro.UVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpVColumn)
        End Function

        Public Sub SetImpVNull()
            Me(Me.tableDTInventarioRaro.ImpVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UTIColumn)
        End Function

        Public Sub SetUTINull()
            Me(Me.tableDTInventarioRaro.UTIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpTINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpTIColumn)
        End Function

        Public Sub SetImpTINull()
            Me(Me.tableDTInventarioRaro.ImpTIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTONull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UTOColumn)
        End Function

        Public Sub SetUTONull()
            Me(Me.tableDTInventarioRaro.UTOColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpTONull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpTOColumn)
        End Function

        Public Sub SetImpTONull()
            Me(Me.tableDTInventarioRaro.ImpTOColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UTColumn)
        End Function

        Public Sub SetUTNull()
            Me(Me.tableDTInventarioRaro.UTColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpTNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpTColumn)
        End Function

        Public Sub SetImpTNull()
            Me(Me.tableDTInventarioRaro.ImpTColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.URIColumn)
        End Function

        Public Sub SetURINull()
            Me(Me.tableDTInventarioRaro.URIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpRINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpRIColumn)
        End Function

        Public Sub SetImpRINull()
            Me(Me.tableDTInventarioRaro.ImpRIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURONull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UROColumn)
        End Function

        Public Sub SetURONull()
            Me(Me.tableDTInventarioRaro.UROColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpRONull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpROColumn)
        End Function

        Public Sub SetImpRONull()
            Me(Me.tableDTInventarioRaro.ImpROColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.URColumn)
        End Function

        Public Sub SetURNull()
            Me(Me.tableDTInventarioRaro.URColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpRNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpRColumn)
        End Function

        Public Sub SetImpRNull()
            Me(Me.tableDTInventarioRaro.ImpRColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTotalNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UTotalColumn)
        End Function

        Public Sub SetUTotalNull()
            Me(Me.tableDTInventarioRaro.UTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpTotalNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.ImpTotalColumn)
        End Function

        Public Sub SetImpTotalNull()
            Me(Me.tableDTInventarioRaro.ImpTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsPMCNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.PMCColumn)
        End Function

        Public Sub SetPMCNull()
            Me(Me.tableDTInventarioRaro.PMCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUPCNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioRaro.UPCColumn)
        End Function

        Public Sub SetUPCNull()
            Me(Me.tableDTInventarioRaro.UPCColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTInventarioRaroRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTInventarioRaroRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTInventarioRaroRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTInventarioRaroRow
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

    Partial Public Class DTInventarioEntSalDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTInventarioEntSalRow)

        Public Event DTInventarioEntSalRowChanging As DTInventarioEntSalRowChangeEventHandler

        Public Event DTInventarioEntSalRowChanged As DTInventarioEntSalRowChangeEventHandler

        Public Event DTInventarioEntSalRowDeleting As DTInventarioEntSalRowChangeEventHandler

        Public Event DTInventarioEntSalRowDeleted As DTInventarioEntSalRowChangeEventHandler

        Public Overloads Sub AddDTInventarioEntSalRow(ByVal row As DTInventarioEntSalRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTInventarioEntSalRow( _
                    ByVal Almacen As Object,  _
                    ByVal NomAlmacen As Object,  _
                    ByVal Articulo As Object,  _
                    ByVal Descripcion As Object,  _
                    ByVal UI As Object,  _
                    ByVal UC As Object,  _
                    ByVal UVenta As Object,  _
                    ByVal UAlbaV As Object,  _
                    ByVal UV As Object,  _
                    ByVal UTI As Object,  _
                    ByVal UTO As Object,  _
                    ByVal UT As Object,  _
                    ByVal URI As Object,  _
                    ByVal URO As Object,  _
                    ByVal UR As Object,  _
                    ByVal UTotal As Object,  _
                    ByVal UFI As Object,  _
                    ByVal UFO As Object,  _
                    ByVal UF As Object) As DTInventarioEntSalRow
            Dim rowDTInventarioEntSalRow As DTInventarioEntSalRow = CType(Me.NewRow,DTInventarioEntSalRow)
            Dim columnValuesArray() As Object = New Object() {Almacen, NomAlmacen, Articulo, Descripcion, UI, UC, UVenta, UAlbaV, UV, UTI, UTO, UT, URI, URO, UR, UTotal, UFI, UFO, UF}
            rowDTInventarioEntSalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTInventarioEntSalRow)
            Return rowDTInventarioEntSalRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTInventarioEntSalDataTable = CType(MyBase.Clone,DTInventarioEntSalDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTInventarioEntSalDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnAlmacen = MyBase.Columns("Almacen")
            Me.columnNomAlmacen = MyBase.Columns("NomAlmacen")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnUI = MyBase.Columns("UI")
            Me.columnUC = MyBase.Columns("UC")
            Me.columnUVenta = MyBase.Columns("UVenta")
            Me.columnUAlbaV = MyBase.Columns("UAlbaV")
            Me.columnUV = MyBase.Columns("UV")
            Me.columnUTI = MyBase.Columns("UTI")
            Me.columnUTO = MyBase.Columns("UTO")
            Me.columnUT = MyBase.Columns("UT")
            Me.columnURI = MyBase.Columns("URI")
            Me.columnURO = MyBase.Columns("URO")
            Me.columnUR = MyBase.Columns("UR")
            Me.columnUTotal = MyBase.Columns("UTotal")
            Me.columnUFI = MyBase.Columns("UFI")
            Me.columnUFO = MyBase.Columns("UFO")
            Me.columnUF = MyBase.Columns("UF")
        End Sub

        Private Sub InitClass()
            Me.columnAlmacen = New Global.System.Data.DataColumn("Almacen", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen)
            Me.columnNomAlmacen = New Global.System.Data.DataColumn("NomAlmacen", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomAlmacen)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnUI = New Global.System.Data.DataColumn("UI", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUI)
            Me.columnUC = New Global.System.Data.DataColumn("UC", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUC)
            Me.columnUVenta = New Global.System.Data.DataColumn("UVenta", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUVenta)
            Me.columnUAlbaV = New Global.System.Data.DataColumn("UAlbaV", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUAlbaV)
            Me.columnUV = New Global.System.Data.DataColumn("UV", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUV)
            Me.columnUTI = New Global.System.Data.DataColumn("UTI", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTI)
            Me.columnUTO = New Global.System.Data.DataColumn("UTO", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTO)
            Me.columnUT = New Global.System.Data.DataColumn("UT", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUT)
            Me.columnURI = New Global.System.Data.DataColumn("URI", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURI)
            Me.columnURO = New Global.System.Data.DataColumn("URO", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURO)
            Me.columnUR = New Global.System.Data.DataColumn("UR", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUR)
            Me.columnUTotal = New Global.System.Data.DataColumn("UTotal", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUTotal)
            Me.columnUFI = New Global.System.Data.DataColumn("UFI", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFI)
            Me.columnUFO = New Global.System.Data.DataColumn("UFO", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUFO)
            Me.columnUF = New Global.System.Data.DataColumn("UF", GetType(Object), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUF)
        End Sub

        Public Function NewDTInventarioEntSalRow() As DTInventarioEntSalRow
            Return CType(Me.NewRow,DTInventarioEntSalRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTInventarioEntSalRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTInventarioEntSalRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTInventarioEntSalRowChanged(Me, New DTInventarioEntSalRowChangeEvent(CType(e.Row,DTInventarioEntSalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTInventarioEntSalRowChanging(Me, New DTInventarioEntSalRowChangeEvent(CType(e.Row,DTInventarioEntSalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTInventarioEntSalRowDeleted(Me, New DTInventarioEntSalRowChangeEvent(CType(e.Row,DTInventarioEntSalRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTInventarioEntSalRowDeleting(Me, New DTInventarioEntSalRowChangeEvent(CType(e.Row,DTInventarioEntSalRow), e.Action))
        End Sub

        Public Sub RemoveDTInventarioEntSalRow(ByVal row As DTInventarioEntSalRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTInventarioEntSalRow
        Inherits Global.System.Data.DataRow
        Private tableDTInventarioEntSal As DTInventarioEntSalDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTInventarioEntSal = CType(Me.Table,DTInventarioEntSalDataTable)
        End Sub

        Public Property Almacen() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.AlmacenColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.AlmacenColumn) = value
            End Set
        End Property

        Public Property NomAlmacen() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.NomAlmacenColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomAlmacen' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.NomAlmacenColumn) = value
            End Set
        End Property

        Public Property Articulo() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.ArticuloColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.ArticuloColumn) = value
            End Set
        End Property

        Public Property Descripcion() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.DescripcionColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.DescripcionColumn) = value
            End Set
        End Property

        Public Property UI() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UIColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UI' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UIColumn) = value
            End Set
        End Property

        Public Property UC() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UCColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UC' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UCColumn) = value
            End Set
        End Property

        Public Property UVenta() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UVentaColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UVenta' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UVentaColumn) = value
            End Set
        End Property

        Public Property UAlbaV() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UAlbaVColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UAlbaV' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UAlbaVColumn) = value
            End Set
        End Property

        Public Property UV() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UVColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UV' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UVColumn) = value
            End Set
        End Property

        Public Property UTI() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UTIColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTI' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UTIColumn) = value
            End Set
        End Property

        Public Property UTO() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UTOColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTO' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UTOColumn) = value
            End Set
        End Property

        Public Property UT() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UTColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UT' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UTColumn) = value
            End Set
        End Property

        Public Property URI() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.URIColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URI' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.URIColumn) = value
            End Set
        End Property

        Public Property URO() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UROColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'URO' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UROColumn) = value
            End Set
        End Property

        Public Property UR() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.URColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UR' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.URColumn) = value
            End Set
        End Property

        Public Property UTotal() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UTotalColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UTotal' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UTotalColumn) = value
            End Set
        End Property

        Public Property UFI() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UFIColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UFI' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UFIColumn) = value
            End Set
        End Property

        Public Property UFO() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UFOColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UFO' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UFOColumn) = value
            End Set
        End Property

        Public Property UF() As Object
            Get
                Try 
                    Return CType(Me(Me.tableDTInventarioEntSal.UFColumn),Object)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UF' in table 'DTInventarioEntSal' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTInventarioEntSal.UFColumn) = value
            End Set
        End Property

        Public Function IsAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.AlmacenColumn)
        End Function

        Public Sub SetAlmacenNull()
            Me(Me.tableDTInventarioEntSal.AlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.NomAlmacenColumn)
        End Function

        Public Sub SetNomAlmacenNull()
            Me(Me.tableDTInventarioEntSal.NomAlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.ArticuloColumn)
        End Function

        Public Sub SetArticuloNull()
            Me(Me.tableDTInventarioEntSal.ArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDTInventarioEntSal.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UIColumn)
        End Function

        Public Sub SetUINull()
            Me(Me.tableDTInventarioEntSal.UIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUCNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UCColumn)
        End Function

        Public Sub SetUCNull()
            Me(Me.tableDTInventarioEntSal.UCColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUVentaNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UVentaColumn)
        End Function

        Public Sub SetUVentaNull()
            Me(Me.tableDTInventarioEntSal.UVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUAlbaVNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UAlbaVColumn)
        End Function

        Public Sub SetUAlbaVNull()
            Me(Me.tableDTInventarioEntSal.UAlbaVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUVNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UVColumn)
        End Function

        Public Sub SetUVNull()
            Me(Me.tableDTInventarioEntSal.UVColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UTIColumn)
        End Function

        Public Sub SetUTINull()
            Me(Me.tableDTInventarioEntSal.UTIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTONull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UTOColumn)
        End Function

        Public Sub SetUTONull()
            Me(Me.tableDTInventarioEntSal.UTOColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UTColumn)
        End Function

        Public Sub SetUTNull()
            Me(Me.tableDTInventarioEntSal.UTColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.URIColumn)
        End Function

        Public Sub SetURINull()
            Me(Me.tableDTInventarioEntSal.URIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURONull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UROColumn)
        End Function

        Public Sub SetURONull()
            Me(Me.tableDTInventarioEntSal.UROColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsURNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.URColumn)
        End Function

        Public Sub SetURNull()
            Me(Me.tableDTInventarioEntSal.URColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUTotalNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UTotalColumn)
        End Function

        Public Sub SetUTotalNull()
            Me(Me.tableDTInventarioEntSal.UTotalColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUFINull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UFIColumn)
        End Function

        Public Sub SetUFINull()
            Me(Me.tableDTInventarioEntSal.UFIColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUFONull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UFOColumn)
        End Function

        Public Sub SetUFONull()
            Me(Me.tableDTInventarioEntSal.UFOColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUFNull() As Boolean
            Return Me.IsNull(Me.tableDTInventarioEntSal.UFColumn)
        End Function

        Public Sub SetUFNull()
            Me(Me.tableDTInventarioEntSal.UFColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTInventarioEntSalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTInventarioEntSalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTInventarioEntSalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTInventarioEntSalRow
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

    Partial Public Class DTCompraVentaEspDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTCompraVentaEspRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTCompraVentaEsp"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTCompraVentaEspRow
            Get
                Return CType(Me.Rows(index),DTCompraVentaEspRow)
            End Get
        End Property

        Public Event DTCompraVentaEspRowChanging As DTCompraVentaEspRowChangeEventHandler

        Public Event DTCompraVentaEspRowChanged As DTCompraVentaEspRowChangeEventHandler

        Public Event DTCompraVentaEspRowDeleting As DTCompraVentaEspRowChangeEventHandler

        Public Event DTCompraVentaEspRowDeleted As DTCompraVentaEspRowChangeEventHandler

        Public Overloads Sub AddDTCompraVentaEspRow(ByVal row As DTCompraVentaEspRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTCompraVentaEspDataTable = CType(MyBase.Clone,DTCompraVentaEspDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTCompraVentaEspDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTCompraVentaEspRow() As DTCompraVentaEspRow
            Return CType(Me.NewRow,DTCompraVentaEspRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTCompraVentaEspRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTCompraVentaEspRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTCompraVentaEspRowChanged(Me, New DTCompraVentaEspRowChangeEvent(CType(e.Row,DTCompraVentaEspRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTCompraVentaEspRowChanging(Me, New DTCompraVentaEspRowChangeEvent(CType(e.Row,DTCompraVentaEspRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTCompraVentaEspRowDeleted(Me, New DTCompraVentaEspRowChangeEvent(CType(e.Row,DTCompraVentaEspRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTCompraVentaEspRowDeleting(Me, New DTCompraVentaEspRowChangeEvent(CType(e.Row,DTCompraVentaEspRow), e.Action))
        End Sub

        Public Sub RemoveDTCompraVentaEspRow(ByVal row As DTCompraVentaEspRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTCompraVentaEspRow
        Inherits Global.System.Data.DataRow
        Private tableDTCompraVentaEsp As DTCompraVentaEspDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTCompraVentaEsp = CType(Me.Table,DTCompraVentaEspDataTable)
        End Sub
    End Class

    Public Class DTCompraVentaEspRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTCompraVentaEspRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTCompraVentaEspRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTCompraVentaEspRow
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

    Partial Public Class DTCompraVentaInterDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTCompraVentaInterRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTCompraVentaInter"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTCompraVentaInterRow
            Get
                Return CType(Me.Rows(index),DTCompraVentaInterRow)
            End Get
        End Property

        Public Event DTCompraVentaInterRowChanging As DTCompraVentaInterRowChangeEventHandler

        Public Event DTCompraVentaInterRowChanged As DTCompraVentaInterRowChangeEventHandler

        Public Event DTCompraVentaInterRowDeleting As DTCompraVentaInterRowChangeEventHandler

        Public Event DTCompraVentaInterRowDeleted As DTCompraVentaInterRowChangeEventHandler

        Public Overloads Sub AddDTCompraVentaInterRow(ByVal row As DTCompraVentaInterRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTCompraVentaInterDataTable = CType(MyBase.Clone,DTCompraVentaInterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTCompraVentaInterDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTCompraVentaInterRow() As DTCompraVentaInterRow
            Return CType(Me.NewRow,DTCompraVentaInterRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTCompraVentaInterRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTCompraVentaInterRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTCompraVentaInterRowChanged(Me, New DTCompraVentaInterRowChangeEvent(CType(e.Row,DTCompraVentaInterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTCompraVentaInterRowChanging(Me, New DTCompraVentaInterRowChangeEvent(CType(e.Row,DTCompraVentaInterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTCompraVentaInterRowDeleted(Me, New DTCompraVentaInterRowChangeEvent(CType(e.Row,DTCompraVentaInterRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTCompraVentaInterRowDeleting(Me, New DTCompraVentaInterRowChangeEvent(CType(e.Row,DTCompraVentaInterRow), e.Action))
        End Sub

        Public Sub RemoveDTCompraVentaInterRow(ByVal row As DTCompraVentaInterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTCompraVentaInterRow
        Inherits Global.System.Data.DataRow
        Private tableDTCompraVentaInter As DTCompraVentaInterDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTCompraVentaInter = CType(Me.Table,DTCompraVentaInterDataTable)
        End Sub
    End Class

    Public Class DTCompraVentaInterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTCompraVentaInterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTCompraVentaInterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTCompraVentaInterRow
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

    Partial Public Class DTLisVentasDesglosadasDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTLisVentasDesglosadasRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTLisVentasDesglosadas"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTLisVentasDesglosadasRow
            Get
                Return CType(Me.Rows(index),DTLisVentasDesglosadasRow)
            End Get
        End Property

        Public Event DTLisVentasDesglosadasRowChanging As DTLisVentasDesglosadasRowChangeEventHandler

        Public Event DTLisVentasDesglosadasRowChanged As DTLisVentasDesglosadasRowChangeEventHandler

        Public Event DTLisVentasDesglosadasRowDeleting As DTLisVentasDesglosadasRowChangeEventHandler

        Public Event DTLisVentasDesglosadasRowDeleted As DTLisVentasDesglosadasRowChangeEventHandler

        Public Overloads Sub AddDTLisVentasDesglosadasRow(ByVal row As DTLisVentasDesglosadasRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTLisVentasDesglosadasDataTable = CType(MyBase.Clone,DTLisVentasDesglosadasDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTLisVentasDesglosadasDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTLisVentasDesglosadasRow() As DTLisVentasDesglosadasRow
            Return CType(Me.NewRow,DTLisVentasDesglosadasRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTLisVentasDesglosadasRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTLisVentasDesglosadasRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTLisVentasDesglosadasRowChanged(Me, New DTLisVentasDesglosadasRowChangeEvent(CType(e.Row,DTLisVentasDesglosadasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTLisVentasDesglosadasRowChanging(Me, New DTLisVentasDesglosadasRowChangeEvent(CType(e.Row,DTLisVentasDesglosadasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTLisVentasDesglosadasRowDeleted(Me, New DTLisVentasDesglosadasRowChangeEvent(CType(e.Row,DTLisVentasDesglosadasRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTLisVentasDesglosadasRowDeleting(Me, New DTLisVentasDesglosadasRowChangeEvent(CType(e.Row,DTLisVentasDesglosadasRow), e.Action))
        End Sub

        Public Sub RemoveDTLisVentasDesglosadasRow(ByVal row As DTLisVentasDesglosadasRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTLisVentasDesglosadasRow
        Inherits Global.System.Data.DataRow
        Private tableDTLisVentasDesglosadas As DTLisVentasDesglosadasDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTLisVentasDesglosadas = CType(Me.Table,DTLisVentasDesglosadasDataTable)
        End Sub
    End Class

    Public Class DTLisVentasDesglosadasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTLisVentasDesglosadasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTLisVentasDesglosadasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTLisVentasDesglosadasRow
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

    Partial Public Class DTCVDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTCVRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnCodFamilia As Global.System.Data.DataColumn

        Private columnNomFamilia As Global.System.Data.DataColumn

        Private columnCodSubfamilia As Global.System.Data.DataColumn

        Private columnNomSubfamilia As Global.System.Data.DataColumn

        Private columnUdsCompra As Global.System.Data.DataColumn

        Private columnImpCompra As Global.System.Data.DataColumn

        Private columnUdsVenta As Global.System.Data.DataColumn

        Private columnImpVenta As Global.System.Data.DataColumn

        Private columnSA As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DTCV"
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

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property

        Public ReadOnly Property NomFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomFamilia
            End Get
        End Property

        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property

        Public ReadOnly Property NomSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomSubfamilia
            End Get
        End Property

        Public ReadOnly Property UdsCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsCompra
            End Get
        End Property

        Public ReadOnly Property ImpCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpCompra
            End Get
        End Property

        Public ReadOnly Property UdsVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUdsVenta
            End Get
        End Property

        Public ReadOnly Property ImpVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpVenta
            End Get
        End Property

        Public ReadOnly Property SAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSA
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTCVRow
            Get
                Return CType(Me.Rows(index),DTCVRow)
            End Get
        End Property

        Public Event DTCVRowChanging As DTCVRowChangeEventHandler

        Public Event DTCVRowChanged As DTCVRowChangeEventHandler

        Public Event DTCVRowDeleting As DTCVRowChangeEventHandler

        Public Event DTCVRowDeleted As DTCVRowChangeEventHandler

        Public Overloads Sub AddDTCVRow(ByVal row As DTCVRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDTCVRow(ByVal Codigo As Decimal, ByVal Nombre As String, ByVal CodFamilia As Decimal, ByVal NomFamilia As String, ByVal CodSubfamilia As Decimal, ByVal NomSubfamilia As String, ByVal UdsCompra As Decimal, ByVal ImpCompra As Decimal, ByVal UdsVenta As Decimal, ByVal ImpVenta As Decimal, ByVal SA As Decimal) As DTCVRow
            Dim rowDTCVRow As DTCVRow = CType(Me.NewRow,DTCVRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre, CodFamilia, NomFamilia, CodSubfamilia, NomSubfamilia, UdsCompra, ImpCompra, UdsVenta, ImpVenta, SA}
            rowDTCVRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDTCVRow)
            Return rowDTCVRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As DTCVRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),DTCVRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTCVDataTable = CType(MyBase.Clone,DTCVDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTCVDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnCodFamilia = MyBase.Columns("CodFamilia")
            Me.columnNomFamilia = MyBase.Columns("NomFamilia")
            Me.columnCodSubfamilia = MyBase.Columns("CodSubfamilia")
            Me.columnNomSubfamilia = MyBase.Columns("NomSubfamilia")
            Me.columnUdsCompra = MyBase.Columns("UdsCompra")
            Me.columnImpCompra = MyBase.Columns("ImpCompra")
            Me.columnUdsVenta = MyBase.Columns("UdsVenta")
            Me.columnImpVenta = MyBase.Columns("ImpVenta")
            Me.columnSA = MyBase.Columns("SA")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnCodFamilia = New Global.System.Data.DataColumn("CodFamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamilia)
            Me.columnNomFamilia = New Global.System.Data.DataColumn("NomFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFamilia)
            Me.columnCodSubfamilia = New Global.System.Data.DataColumn("CodSubfamilia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSubfamilia)
            Me.columnNomSubfamilia = New Global.System.Data.DataColumn("NomSubfamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomSubfamilia)
            Me.columnUdsCompra = New Global.System.Data.DataColumn("UdsCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsCompra)
            Me.columnImpCompra = New Global.System.Data.DataColumn("ImpCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpCompra)
            Me.columnUdsVenta = New Global.System.Data.DataColumn("UdsVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUdsVenta)
            Me.columnImpVenta = New Global.System.Data.DataColumn("ImpVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpVenta)
            Me.columnSA = New Global.System.Data.DataColumn("SA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSA)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("DTCVKey1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewDTCVRow() As DTCVRow
            Return CType(Me.NewRow,DTCVRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTCVRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTCVRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTCVRowChanged(Me, New DTCVRowChangeEvent(CType(e.Row,DTCVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTCVRowChanging(Me, New DTCVRowChangeEvent(CType(e.Row,DTCVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTCVRowDeleted(Me, New DTCVRowChangeEvent(CType(e.Row,DTCVRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTCVRowDeleting(Me, New DTCVRowChangeEvent(CType(e.Row,DTCVRow), e.Action))
        End Sub

        Public Sub RemoveDTCVRow(ByVal row As DTCVRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTCVRow
        Inherits Global.System.Data.DataRow
        Private tableDTCV As DTCVDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTCV = CType(Me.Table,DTCVDataTable)
        End Sub
        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.NombreColumn) = value
            End Set
        End Property

        Public Property CodFamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.CodFamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamilia' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.CodFamiliaColumn) = value
            End Set
        End Property

        Public Property NomFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.NomFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomFamilia' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.NomFamiliaColumn) = value
            End Set
        End Property

        Public Property CodSubfamilia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.CodSubfamiliaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSubfamilia' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.CodSubfamiliaColumn) = value
            End Set
        End Property

        Public Property NomSubfamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.NomSubfamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomSubfamilia' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.NomSubfamiliaColumn) = value
            End Set
        End Property

        Public Property UdsCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.UdsCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsCompra' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.UdsCompraColumn) = value
            End Set
        End Property

        Public Property ImpCompra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.ImpCompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpCompra' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.ImpCompraColumn) = value
            End Set
        End Property

        Public Property UdsVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.UdsVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UdsVenta' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.UdsVentaColumn) = value
            End Set
        End Property

        Public Property ImpVenta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.ImpVentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpVenta' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.ImpVentaColumn) = value
            End Set
        End Property

        Public Property SA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDTCV.SAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SA' in table 'DTCV' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDTCV.SAColumn) = value
            End Set
        End Property

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDTCV.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.NombreColumn)
        End Function

        Public Sub SetNombreNull()
            Me(Me.tableDTCV.NombreColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.CodFamiliaColumn)
        End Function

        Public Sub SetCodFamiliaNull()
            Me(Me.tableDTCV.CodFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.NomFamiliaColumn)
        End Function

        Public Sub SetNomFamiliaNull()
            Me(Me.tableDTCV.NomFamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.CodSubfamiliaColumn)
        End Function

        Public Sub SetCodSubfamiliaNull()
            Me(Me.tableDTCV.CodSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomSubfamiliaNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.NomSubfamiliaColumn)
        End Function

        Public Sub SetNomSubfamiliaNull()
            Me(Me.tableDTCV.NomSubfamiliaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsCompraNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.UdsCompraColumn)
        End Function

        Public Sub SetUdsCompraNull()
            Me(Me.tableDTCV.UdsCompraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpCompraNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.ImpCompraColumn)
        End Function

        Public Sub SetImpCompraNull()
            Me(Me.tableDTCV.ImpCompraColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsUdsVentaNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.UdsVentaColumn)
        End Function

        Public Sub SetUdsVentaNull()
            Me(Me.tableDTCV.UdsVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsImpVentaNull() As Boolean
            Return Me.IsNull(Me.tableDTCV.ImpVentaColumn)
        End Function

        Public Sub SetImpVentaNull()
            Me(Me.tableDTCV.ImpVentaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsSANull() As Boolean
            Return Me.IsNull(Me.tableDTCV.SAColumn)
        End Function

        Public Sub SetSANull()
            Me(Me.tableDTCV.SAColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DTCVRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTCVRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTCVRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTCVRow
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

    Partial Public Class DTMinMaxTycControlDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTMinMaxTycControlRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTMinMaxTycControl"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTMinMaxTycControlRow
            Get
                Return CType(Me.Rows(index),DTMinMaxTycControlRow)
            End Get
        End Property

        Public Event DTMinMaxTycControlRowChanging As DTMinMaxTycControlRowChangeEventHandler

        Public Event DTMinMaxTycControlRowChanged As DTMinMaxTycControlRowChangeEventHandler

        Public Event DTMinMaxTycControlRowDeleting As DTMinMaxTycControlRowChangeEventHandler

        Public Event DTMinMaxTycControlRowDeleted As DTMinMaxTycControlRowChangeEventHandler

        Public Overloads Sub AddDTMinMaxTycControlRow(ByVal row As DTMinMaxTycControlRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTMinMaxTycControlDataTable = CType(MyBase.Clone,DTMinMaxTycControlDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTMinMaxTycControlDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTMinMaxTycControlRow() As DTMinMaxTycControlRow
            Return CType(Me.NewRow,DTMinMaxTycControlRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTMinMaxTycControlRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTMinMaxTycControlRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTMinMaxTycControlRowChanged(Me, New DTMinMaxTycControlRowChangeEvent(CType(e.Row,DTMinMaxTycControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTMinMaxTycControlRowChanging(Me, New DTMinMaxTycControlRowChangeEvent(CType(e.Row,DTMinMaxTycControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTMinMaxTycControlRowDeleted(Me, New DTMinMaxTycControlRowChangeEvent(CType(e.Row,DTMinMaxTycControlRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTMinMaxTycControlRowDeleting(Me, New DTMinMaxTycControlRowChangeEvent(CType(e.Row,DTMinMaxTycControlRow), e.Action))
        End Sub

        Public Sub RemoveDTMinMaxTycControlRow(ByVal row As DTMinMaxTycControlRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTMinMaxTycControlRow
        Inherits Global.System.Data.DataRow
        Private tableDTMinMaxTycControl As DTMinMaxTycControlDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTMinMaxTycControl = CType(Me.Table,DTMinMaxTycControlDataTable)
        End Sub
    End Class

    Public Class DTMinMaxTycControlRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTMinMaxTycControlRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTMinMaxTycControlRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTMinMaxTycControlRow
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

    Partial Public Class DTMinMaxDesgloseTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTMinMaxDesgloseTyCRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTMinMaxDesgloseTyC"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTMinMaxDesgloseTyCRow
            Get
                Return CType(Me.Rows(index),DTMinMaxDesgloseTyCRow)
            End Get
        End Property

        Public Event DTMinMaxDesgloseTyCRowChanging As DTMinMaxDesgloseTyCRowChangeEventHandler

        Public Event DTMinMaxDesgloseTyCRowChanged As DTMinMaxDesgloseTyCRowChangeEventHandler

        Public Event DTMinMaxDesgloseTyCRowDeleting As DTMinMaxDesgloseTyCRowChangeEventHandler

        Public Event DTMinMaxDesgloseTyCRowDeleted As DTMinMaxDesgloseTyCRowChangeEventHandler

        Public Overloads Sub AddDTMinMaxDesgloseTyCRow(ByVal row As DTMinMaxDesgloseTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTMinMaxDesgloseTyCDataTable = CType(MyBase.Clone,DTMinMaxDesgloseTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTMinMaxDesgloseTyCDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTMinMaxDesgloseTyCRow() As DTMinMaxDesgloseTyCRow
            Return CType(Me.NewRow,DTMinMaxDesgloseTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTMinMaxDesgloseTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTMinMaxDesgloseTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTMinMaxDesgloseTyCRowChanged(Me, New DTMinMaxDesgloseTyCRowChangeEvent(CType(e.Row,DTMinMaxDesgloseTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTMinMaxDesgloseTyCRowChanging(Me, New DTMinMaxDesgloseTyCRowChangeEvent(CType(e.Row,DTMinMaxDesgloseTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTMinMaxDesgloseTyCRowDeleted(Me, New DTMinMaxDesgloseTyCRowChangeEvent(CType(e.Row,DTMinMaxDesgloseTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTMinMaxDesgloseTyCRowDeleting(Me, New DTMinMaxDesgloseTyCRowChangeEvent(CType(e.Row,DTMinMaxDesgloseTyCRow), e.Action))
        End Sub

        Public Sub RemoveDTMinMaxDesgloseTyCRow(ByVal row As DTMinMaxDesgloseTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTMinMaxDesgloseTyCRow
        Inherits Global.System.Data.DataRow
        Private tableDTMinMaxDesgloseTyC As DTMinMaxDesgloseTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTMinMaxDesgloseTyC = CType(Me.Table,DTMinMaxDesgloseTyCDataTable)
        End Sub
    End Class

    Public Class DTMinMaxDesgloseTyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTMinMaxDesgloseTyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTMinMaxDesgloseTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTMinMaxDesgloseTyCRow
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

    Partial Public Class DtReposicionTyCDataTable
        Inherits Global.System.Data.TypedTableBase(Of DtReposicionTyCRow)

        Private columnCodAlmacen As Global.System.Data.DataColumn

        Private columnNomAlmacen As Global.System.Data.DataColumn

        Private columnCodArticulo As Global.System.Data.DataColumn

        Private columnNomArticulo As Global.System.Data.DataColumn

        Private columnD1 As Global.System.Data.DataColumn

        Private columnD2 As Global.System.Data.DataColumn

        Private columnD3 As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodBarras As Global.System.Data.DataColumn

        Private columnExpr2 As Global.System.Data.DataColumn

        Private columnStockMinMax As Global.System.Data.DataColumn

        Private columnStockActual As Global.System.Data.DataColumn

        Private columnStockDiferencia As Global.System.Data.DataColumn

        Private columnCodProveedor As Global.System.Data.DataColumn

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnCodFamDepto As Global.System.Data.DataColumn

        Private columnNomFamDepto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "DtReposicionTyC"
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

        Public ReadOnly Property CodAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodAlmacen
            End Get
        End Property

        Public ReadOnly Property NomAlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomAlmacen
            End Get
        End Property

        Public ReadOnly Property CodArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodArticulo
            End Get
        End Property

        Public ReadOnly Property NomArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomArticulo
            End Get
        End Property

        Public ReadOnly Property D1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD1
            End Get
        End Property

        Public ReadOnly Property D2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD2
            End Get
        End Property

        Public ReadOnly Property D3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnD3
            End Get
        End Property

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property CodBarrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodBarras
            End Get
        End Property

        Public ReadOnly Property Expr2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpr2
            End Get
        End Property

        Public ReadOnly Property StockMinMaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockMinMax
            End Get
        End Property

        Public ReadOnly Property StockActualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockActual
            End Get
        End Property

        Public ReadOnly Property StockDiferenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStockDiferencia
            End Get
        End Property

        Public ReadOnly Property CodProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodProveedor
            End Get
        End Property

        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property

        Public ReadOnly Property CodFamDeptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamDepto
            End Get
        End Property

        Public ReadOnly Property NomFamDeptoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNomFamDepto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As DtReposicionTyCRow
            Get
                Return CType(Me.Rows(index),DtReposicionTyCRow)
            End Get
        End Property

        Public Event DtReposicionTyCRowChanging As DtReposicionTyCRowChangeEventHandler

        Public Event DtReposicionTyCRowChanged As DtReposicionTyCRowChangeEventHandler

        Public Event DtReposicionTyCRowDeleting As DtReposicionTyCRowChangeEventHandler

        Public Event DtReposicionTyCRowDeleted As DtReposicionTyCRowChangeEventHandler

        Public Overloads Sub AddDtReposicionTyCRow(ByVal row As DtReposicionTyCRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddDtReposicionTyCRow(ByVal CodAlmacen As Decimal, ByVal NomAlmacen As String, ByVal CodArticulo As Decimal, ByVal NomArticulo As String, ByVal D1 As Decimal, ByVal D2 As Decimal, ByVal D3 As Decimal, ByVal Descripcion As String, ByVal CodBarras As String, ByVal Expr2 As String, ByVal StockMinMax As Decimal, ByVal StockActual As Decimal, ByVal StockDiferencia As Decimal, ByVal CodProveedor As Decimal, ByVal Codigo As String, ByVal CodFamDepto As Decimal, ByVal NomFamDepto As String) As DtReposicionTyCRow
            Dim rowDtReposicionTyCRow As DtReposicionTyCRow = CType(Me.NewRow,DtReposicionTyCRow)
            Dim columnValuesArray() As Object = New Object() {CodAlmacen, NomAlmacen, CodArticulo, NomArticulo, D1, D2, D3, Descripcion, CodBarras, Expr2, StockMinMax, StockActual, StockDiferencia, CodProveedor, Codigo, CodFamDepto, NomFamDepto}
            rowDtReposicionTyCRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDtReposicionTyCRow)
            Return rowDtReposicionTyCRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtReposicionTyCDataTable = CType(MyBase.Clone,DtReposicionTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtReposicionTyCDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodAlmacen = MyBase.Columns("CodAlmacen")
            Me.columnNomAlmacen = MyBase.Columns("NomAlmacen")
            Me.columnCodArticulo = MyBase.Columns("CodArticulo")
            Me.columnNomArticulo = MyBase.Columns("NomArticulo")
            Me.columnD1 = MyBase.Columns("D1")
            Me.columnD2 = MyBase.Columns("D2")
            Me.columnD3 = MyBase.Columns("D3")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodBarras = MyBase.Columns("CodBarras")
            Me.columnExpr2 = MyBase.Columns("Expr2")
            Me.columnStockMinMax = MyBase.Columns("StockMinMax")
            Me.columnStockActual = MyBase.Columns("StockActual")
            Me.columnStockDiferencia = MyBase.Columns("StockDiferencia")
            Me.columnCodProveedor = MyBase.Columns("CodProveedor")
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnCodFamDepto = MyBase.Columns("CodFamDepto")
            Me.columnNomFamDepto = MyBase.Columns("NomFamDepto")
        End Sub

        Private Sub InitClass()
            Me.columnCodAlmacen = New Global.System.Data.DataColumn("CodAlmacen", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAlmacen)
            Me.columnNomAlmacen = New Global.System.Data.DataColumn("NomAlmacen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomAlmacen)
            Me.columnCodArticulo = New Global.System.Data.DataColumn("CodArticulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodArticulo)
            Me.columnNomArticulo = New Global.System.Data.DataColumn("NomArticulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomArticulo)
            Me.columnD1 = New Global.System.Data.DataColumn("D1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD1)
            Me.columnD2 = New Global.System.Data.DataColumn("D2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD2)
            Me.columnD3 = New Global.System.Data.DataColumn("D3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD3)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodBarras = New Global.System.Data.DataColumn("CodBarras", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodBarras)
            Me.columnExpr2 = New Global.System.Data.DataColumn("Expr2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpr2)
            Me.columnStockMinMax = New Global.System.Data.DataColumn("StockMinMax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockMinMax)
            Me.columnStockActual = New Global.System.Data.DataColumn("StockActual", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockActual)
            Me.columnStockDiferencia = New Global.System.Data.DataColumn("StockDiferencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockDiferencia)
            Me.columnCodProveedor = New Global.System.Data.DataColumn("CodProveedor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodProveedor)
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnCodFamDepto = New Global.System.Data.DataColumn("CodFamDepto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFamDepto)
            Me.columnNomFamDepto = New Global.System.Data.DataColumn("NomFamDepto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNomFamDepto)
        End Sub

        Public Function NewDtReposicionTyCRow() As DtReposicionTyCRow
            Return CType(Me.NewRow,DtReposicionTyCRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DtReposicionTyCRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DtReposicionTyCRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DtReposicionTyCRowChanged(Me, New DtReposicionTyCRowChangeEvent(CType(e.Row,DtReposicionTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DtReposicionTyCRowChanging(Me, New DtReposicionTyCRowChangeEvent(CType(e.Row,DtReposicionTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DtReposicionTyCRowDeleted(Me, New DtReposicionTyCRowChangeEvent(CType(e.Row,DtReposicionTyCRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DtReposicionTyCRowDeleting(Me, New DtReposicionTyCRowChangeEvent(CType(e.Row,DtReposicionTyCRow), e.Action))
        End Sub

        Public Sub RemoveDtReposicionTyCRow(ByVal row As DtReposicionTyCRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DtReposicionTyCRow
        Inherits Global.System.Data.DataRow
        Private tableDtReposicionTyC As DtReposicionTyCDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDtReposicionTyC = CType(Me.Table,DtReposicionTyCDataTable)
        End Sub
        Public Property CodAlmacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.CodAlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodAlmacen' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.CodAlmacenColumn) = value
            End Set
        End Property

        Public Property NomAlmacen() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.NomAlmacenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomAlmacen' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.NomAlmacenColumn) = value
            End Set
        End Property

        Public Property CodArticulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.CodArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodArticulo' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.CodArticuloColumn) = value
            End Set
        End Property

        Public Property NomArticulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.NomArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomArticulo' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.NomArticuloColumn) = value
            End Set
        End Property

        Public Property D1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.D1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D1' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.D1Column) = value
            End Set
        End Property

        Public Property D2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.D2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D2' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.D2Column) = value
            End Set
        End Property

        Public Property D3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.D3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D3' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.D3Column) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.DescripcionColumn) = value
            End Set
        End Property

        Public Property CodBarras() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.CodBarrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodBarras' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.CodBarrasColumn) = value
            End Set
        End Property

        Public Property Expr2() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.Expr2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Expr2' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.Expr2Column) = value
            End Set
        End Property

        Public Property StockMinMax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.StockMinMaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockMinMax' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.StockMinMaxColumn) = value
            End Set
        End Property

        Public Property StockActual() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.StockActualColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockActual' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.StockActualColumn) = value
            End Set
        End Property

        Public Property StockDiferencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.StockDiferenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StockDiferencia' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.StockDiferenciaColumn) = value
            End Set
        End Property

        Public Property CodProveedor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.CodProveedorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodProveedor' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.CodProveedorColumn) = value
            End Set
        End Property

        Public Property Codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.CodigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.CodigoColumn) = value
            End Set
        End Property

        Public Property CodFamDepto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.CodFamDeptoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodFamDepto' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.CodFamDeptoColumn) = value
            End Set
        End Property

        Public Property NomFamDepto() As String
            Get
                Try 
                    Return CType(Me(Me.tableDtReposicionTyC.NomFamDeptoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NomFamDepto' in table 'DtReposicionTyC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDtReposicionTyC.NomFamDeptoColumn) = value
            End Set
        End Property

        Public Function IsCodAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.CodAlmacenColumn)
        End Function

        Public Sub SetCodAlmacenNull()
            Me(Me.tableDtReposicionTyC.CodAlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomAlmacenNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.NomAlmacenColumn)
        End Function

        Public Sub SetNomAlmacenNull()
            Me(Me.tableDtReposicionTyC.NomAlmacenColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.CodArticuloColumn)
        End Function

        Public Sub SetCodArticuloNull()
            Me(Me.tableDtReposicionTyC.CodArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomArticuloNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.NomArticuloColumn)
        End Function

        Public Sub SetNomArticuloNull()
            Me(Me.tableDtReposicionTyC.NomArticuloColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD1Null() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.D1Column)
        End Function

        Public Sub SetD1Null()
            Me(Me.tableDtReposicionTyC.D1Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD2Null() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.D2Column)
        End Function

        Public Sub SetD2Null()
            Me(Me.tableDtReposicionTyC.D2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsD3Null() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.D3Column)
        End Function

        Public Sub SetD3Null()
            Me(Me.tableDtReposicionTyC.D3Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.DescripcionColumn)
        End Function

        Public Sub SetDescripcionNull()
            Me(Me.tableDtReposicionTyC.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodBarrasNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.CodBarrasColumn)
        End Function

        Public Sub SetCodBarrasNull()
            Me(Me.tableDtReposicionTyC.CodBarrasColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsExpr2Null() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.Expr2Column)
        End Function

        Public Sub SetExpr2Null()
            Me(Me.tableDtReposicionTyC.Expr2Column) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockMinMaxNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.StockMinMaxColumn)
        End Function

        Public Sub SetStockMinMaxNull()
            Me(Me.tableDtReposicionTyC.StockMinMaxColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockActualNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.StockActualColumn)
        End Function

        Public Sub SetStockActualNull()
            Me(Me.tableDtReposicionTyC.StockActualColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsStockDiferenciaNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.StockDiferenciaColumn)
        End Function

        Public Sub SetStockDiferenciaNull()
            Me(Me.tableDtReposicionTyC.StockDiferenciaColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodProveedorNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.CodProveedorColumn)
        End Function

        Public Sub SetCodProveedorNull()
            Me(Me.tableDtReposicionTyC.CodProveedorColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodigoNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.CodigoColumn)
        End Function

        Public Sub SetCodigoNull()
            Me(Me.tableDtReposicionTyC.CodigoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsCodFamDeptoNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.CodFamDeptoColumn)
        End Function

        Public Sub SetCodFamDeptoNull()
            Me(Me.tableDtReposicionTyC.CodFamDeptoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsNomFamDeptoNull() As Boolean
            Return Me.IsNull(Me.tableDtReposicionTyC.NomFamDeptoColumn)
        End Function

        Public Sub SetNomFamDeptoNull()
            Me(Me.tableDtReposicionTyC.NomFamDeptoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class DtReposicionTyCRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DtReposicionTyCRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DtReposicionTyCRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DtReposicionTyCRow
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

    Partial Public Class DTProductosDataTable
        Inherits Global.System.Data.TypedTableBase(Of DTProductosRow)

        Public Sub New()
            MyBase.New
            Me.TableName = "DTProductos"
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

        Public Default ReadOnly Property Item(ByVal index As Integer) As DTProductosRow
            Get
                Return CType(Me.Rows(index),DTProductosRow)
            End Get
        End Property

        Public Event DTProductosRowChanging As DTProductosRowChangeEventHandler

        Public Event DTProductosRowChanged As DTProductosRowChangeEventHandler

        Public Event DTProductosRowDeleting As DTProductosRowChangeEventHandler

        Public Event DTProductosRowDeleted As DTProductosRowChangeEventHandler

        Public Overloads Sub AddDTProductosRow(ByVal row As DTProductosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTProductosDataTable = CType(MyBase.Clone,DTProductosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTProductosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
        End Sub

        Public Function NewDTProductosRow() As DTProductosRow
            Return CType(Me.NewRow,DTProductosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DTProductosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DTProductosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DTProductosRowChanged(Me, New DTProductosRowChangeEvent(CType(e.Row,DTProductosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DTProductosRowChanging(Me, New DTProductosRowChangeEvent(CType(e.Row,DTProductosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DTProductosRowDeleted(Me, New DTProductosRowChangeEvent(CType(e.Row,DTProductosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DTProductosRowDeleting(Me, New DTProductosRowChangeEvent(CType(e.Row,DTProductosRow), e.Action))
        End Sub

        Public Sub RemoveDTProductosRow(ByVal row As DTProductosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class DTProductosRow
        Inherits Global.System.Data.DataRow
        Private tableDTProductos As DTProductosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDTProductos = CType(Me.Table,DTProductosDataTable)
        End Sub
    End Class

    Public Class DTProductosRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DTProductosRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As DTProductosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As DTProductosRow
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
