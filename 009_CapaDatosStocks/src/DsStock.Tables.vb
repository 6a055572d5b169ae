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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VistaReposicionTyCDataTable = CType(MyBase.Clone,VistaReposicionTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VistaReposicionTyCDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTStockDataTable = CType(MyBase.Clone,DTStockDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTStockDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTDesgloseDataTable = CType(MyBase.Clone,DTDesgloseDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTDesgloseDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTReposDataTable = CType(MyBase.Clone,DTReposDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTReposDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTCompraVentaDataTable = CType(MyBase.Clone,DTCompraVentaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTCompraVentaDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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
        End Sub

        Private Sub InitClass()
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTBeneficiosDataTable = CType(MyBase.Clone,DTBeneficiosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTBeneficiosDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTRasterDataTable = CType(MyBase.Clone,DTRasterDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTRasterDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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
        End Sub

        Private Sub InitClass()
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DTCVDataTable = CType(MyBase.Clone,DTCVDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DTCVDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DtReposicionTyCDataTable = CType(MyBase.Clone,DtReposicionTyCDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DtReposicionTyCDataTable()
        End Function

        Friend Sub InitVars()
        End Sub

        Private Sub InitClass()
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
