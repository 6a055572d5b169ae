Option Strict Off
Option Explicit On

' Typed DataSet DsSeries: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsSeries
    Inherits Global.System.Data.DataSet

    Private tableSeries As SeriesDataTable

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
    Public ReadOnly Property Series() As SeriesDataTable
        Get
            Return Me.tableSeries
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
        Dim cln As DsSeries = CType(MyBase.Clone,DsSeries)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSeries = CType(MyBase.Tables("Series"),SeriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSeries) Is Nothing) Then
                Me.tableSeries.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsSeries"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsSeries.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSeries = New SeriesDataTable()
        MyBase.Tables.Add(Me.tableSeries)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub SeriesRowChangeEventHandler(ByVal sender As Object, ByVal e As SeriesRowChangeEvent)

    Partial Public Class SeriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of SeriesRow)

        Private columnSerie As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnContador_Pedidos_Compra As Global.System.Data.DataColumn

        Private columnContador_Albaranes_Compras As Global.System.Data.DataColumn

        Private columnContador_Facturas_Compra As Global.System.Data.DataColumn

        Private columnContadores_Presupuestos_Venta As Global.System.Data.DataColumn

        Private columnContadores_Pedidos_Venta As Global.System.Data.DataColumn

        Private columnContadores_Albaranes_Venta As Global.System.Data.DataColumn

        Private columnContadores_Facturas_Venta As Global.System.Data.DataColumn

        Private columnIva_Incluidor_Venta As Global.System.Data.DataColumn

        Private columnIva_Articulo_o_Iva_Cliente_Ventas As Global.System.Data.DataColumn

        Private columnNum_Copias_Facturas_Ventas As Global.System.Data.DataColumn

        Private columnDisenyos_Presupuestos_Venta As Global.System.Data.DataColumn

        Private columnDisenyos_Pedidos_Venta As Global.System.Data.DataColumn

        Private columnDisenyos_Albaranes_Venta As Global.System.Data.DataColumn

        Private columnDisenyos_Facturas_Venta As Global.System.Data.DataColumn

        Private columnPermitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas As Global.System.Data.DataColumn

        Private columnPermitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Global.System.Data.DataColumn

        Private columnPermitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Global.System.Data.DataColumn

        Private columnPermitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas As Global.System.Data.DataColumn

        Private columnCambiar_Presupuestos_De_Serie_Ventas As Global.System.Data.DataColumn

        Private columnCambiar_Pedidos_De_Serie_Ventas As Global.System.Data.DataColumn

        Private columnCambiar_Albaranes_De_Serie_Ventas As Global.System.Data.DataColumn

        Private columnCambiar_Pedidos_De_Serie_Compras As Global.System.Data.DataColumn

        Private columnCambiar_Albaranes_De_Serie_Compras As Global.System.Data.DataColumn

        Private columnRecibir_Presupuestos_De_Otra_Serie_Ventas As Global.System.Data.DataColumn

        Private columnRecibir_Pedidos_De_Otra_Serie_Ventas As Global.System.Data.DataColumn

        Private columnRecibir_Albaranes_De_Otra_Serie_Ventas As Global.System.Data.DataColumn

        Private columnRecibir_Pedidos_De_Otra_Serie_Compras As Global.System.Data.DataColumn

        Private columnRecibir_Albaranes_De_Otra_Serie_Compras As Global.System.Data.DataColumn

        Private columnNombre_Empresa As Global.System.Data.DataColumn

        Private columnNombre_Comercial As Global.System.Data.DataColumn

        Private columnDireccion As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnNif As Global.System.Data.DataColumn

        Private columnTelefonos As Global.System.Data.DataColumn

        Private columnDisenyo_Albaranes_NOValorados_Venta As Global.System.Data.DataColumn

        Private columnDisenyo_Recibos As Global.System.Data.DataColumn

        Private columnContadores_Pedidos_Programados As Global.System.Data.DataColumn

        Private columnSerie_Para_Fra_Rectificativas As Global.System.Data.DataColumn

        Private columnDisenyos_Pedidos_Compra As Global.System.Data.DataColumn

        Private columnDisenyo_Albaranes_Compra As Global.System.Data.DataColumn

        Private columnSeleccionar_Disenyo_AlImprimir As Global.System.Data.DataColumn

        Private columnAlmacen_Venta As Global.System.Data.DataColumn

        Private columnAlmacen_Compra As Global.System.Data.DataColumn

        Private columnAvisar_Cambio_Precio_Compra As Global.System.Data.DataColumn

        Private columnCodigo_Iva As Global.System.Data.DataColumn

        Private columnSerie_Bloqueada_Para_Presupuestos_Venta As Global.System.Data.DataColumn

        Private columnSerie_Bloqueada_Para_Pedidos_Venta As Global.System.Data.DataColumn

        Private columnSerie_Bloqueada_Para_Albaranes_Venta As Global.System.Data.DataColumn

        Private columnSerie_Bloqueada_Para_Facturas_Venta As Global.System.Data.DataColumn

        Private columnDisenyo_RecibosSEPA As Global.System.Data.DataColumn

        Private columnComentario_Repeticion_FacturasVenta As Global.System.Data.DataColumn

        Private columnCodSignaturaDigital As Global.System.Data.DataColumn

        Private columnSerie_Bloqueada_Para_Pedidos_Compras As Global.System.Data.DataColumn

        Private columnSerie_Bloqueada_Para_Albaranes_Compras As Global.System.Data.DataColumn

        Private columnSerie_Bloqueada_Para_Facturas_Compras As Global.System.Data.DataColumn

        Private columnSerie_Inactiva As Global.System.Data.DataColumn

        Private columnVendedorNIF As Global.System.Data.DataColumn

        Private columnVencimientos_PorFechaFra_FechaOperacion As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Series"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Contador_Pedidos_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_Pedidos_Compra
            End Get
        End Property

        Public ReadOnly Property Contador_Albaranes_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_Albaranes_Compras
            End Get
        End Property

        Public ReadOnly Property Contador_Facturas_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContador_Facturas_Compra
            End Get
        End Property

        Public ReadOnly Property Contadores_Presupuestos_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContadores_Presupuestos_Venta
            End Get
        End Property

        Public ReadOnly Property Contadores_Pedidos_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContadores_Pedidos_Venta
            End Get
        End Property

        Public ReadOnly Property Contadores_Albaranes_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContadores_Albaranes_Venta
            End Get
        End Property

        Public ReadOnly Property Contadores_Facturas_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContadores_Facturas_Venta
            End Get
        End Property

        Public ReadOnly Property Iva_Incluidor_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Incluidor_Venta
            End Get
        End Property

        Public ReadOnly Property Iva_Articulo_o_Iva_Cliente_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva_Articulo_o_Iva_Cliente_Ventas
            End Get
        End Property

        Public ReadOnly Property Num_Copias_Facturas_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Copias_Facturas_Ventas
            End Get
        End Property

        Public ReadOnly Property Disenyos_Presupuestos_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyos_Presupuestos_Venta
            End Get
        End Property

        Public ReadOnly Property Disenyos_Pedidos_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyos_Pedidos_Venta
            End Get
        End Property

        Public ReadOnly Property Disenyos_Albaranes_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyos_Albaranes_Venta
            End Get
        End Property

        Public ReadOnly Property Disenyos_Facturas_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyos_Facturas_Venta
            End Get
        End Property

        Public ReadOnly Property Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas
            End Get
        End Property

        Public ReadOnly Property Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas
            End Get
        End Property

        Public ReadOnly Property Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas
            End Get
        End Property

        Public ReadOnly Property Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas
            End Get
        End Property

        Public ReadOnly Property Cambiar_Presupuestos_De_Serie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambiar_Presupuestos_De_Serie_Ventas
            End Get
        End Property

        Public ReadOnly Property Cambiar_Pedidos_De_Serie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambiar_Pedidos_De_Serie_Ventas
            End Get
        End Property

        Public ReadOnly Property Cambiar_Albaranes_De_Serie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambiar_Albaranes_De_Serie_Ventas
            End Get
        End Property

        Public ReadOnly Property Cambiar_Pedidos_De_Serie_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambiar_Pedidos_De_Serie_Compras
            End Get
        End Property

        Public ReadOnly Property Cambiar_Albaranes_De_Serie_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambiar_Albaranes_De_Serie_Compras
            End Get
        End Property

        Public ReadOnly Property Recibir_Presupuestos_De_Otra_Serie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibir_Presupuestos_De_Otra_Serie_Ventas
            End Get
        End Property

        Public ReadOnly Property Recibir_Pedidos_De_Otra_Serie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibir_Pedidos_De_Otra_Serie_Ventas
            End Get
        End Property

        Public ReadOnly Property Recibir_Albaranes_De_Otra_Serie_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibir_Albaranes_De_Otra_Serie_Ventas
            End Get
        End Property

        Public ReadOnly Property Recibir_Pedidos_De_Otra_Serie_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibir_Pedidos_De_Otra_Serie_Compras
            End Get
        End Property

        Public ReadOnly Property Recibir_Albaranes_De_Otra_Serie_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecibir_Albaranes_De_Otra_Serie_Compras
            End Get
        End Property

        Public ReadOnly Property Nombre_EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Empresa
            End Get
        End Property

        Public ReadOnly Property Nombre_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Comercial
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property TelefonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonos
            End Get
        End Property

        Public ReadOnly Property Disenyo_Albaranes_NOValorados_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_Albaranes_NOValorados_Venta
            End Get
        End Property

        Public ReadOnly Property Disenyo_RecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_Recibos
            End Get
        End Property

        Public ReadOnly Property Contadores_Pedidos_ProgramadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContadores_Pedidos_Programados
            End Get
        End Property

        Public ReadOnly Property Serie_Para_Fra_RectificativasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Para_Fra_Rectificativas
            End Get
        End Property

        Public ReadOnly Property Disenyos_Pedidos_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyos_Pedidos_Compra
            End Get
        End Property

        Public ReadOnly Property Disenyo_Albaranes_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_Albaranes_Compra
            End Get
        End Property

        Public ReadOnly Property Seleccionar_Disenyo_AlImprimirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeleccionar_Disenyo_AlImprimir
            End Get
        End Property

        Public ReadOnly Property Almacen_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen_Venta
            End Get
        End Property

        Public ReadOnly Property Almacen_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen_Compra
            End Get
        End Property

        Public ReadOnly Property Avisar_Cambio_Precio_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisar_Cambio_Precio_Compra
            End Get
        End Property

        Public ReadOnly Property Codigo_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Iva
            End Get
        End Property

        Public ReadOnly Property Serie_Bloqueada_Para_Presupuestos_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Bloqueada_Para_Presupuestos_Venta
            End Get
        End Property

        Public ReadOnly Property Serie_Bloqueada_Para_Pedidos_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Bloqueada_Para_Pedidos_Venta
            End Get
        End Property

        Public ReadOnly Property Serie_Bloqueada_Para_Albaranes_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Bloqueada_Para_Albaranes_Venta
            End Get
        End Property

        Public ReadOnly Property Serie_Bloqueada_Para_Facturas_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Bloqueada_Para_Facturas_Venta
            End Get
        End Property

        Public ReadOnly Property Disenyo_RecibosSEPAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_RecibosSEPA
            End Get
        End Property

        Public ReadOnly Property Comentario_Repeticion_FacturasVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Repeticion_FacturasVenta
            End Get
        End Property

        Public ReadOnly Property CodSignaturaDigitalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSignaturaDigital
            End Get
        End Property

        Public ReadOnly Property Serie_Bloqueada_Para_Pedidos_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Bloqueada_Para_Pedidos_Compras
            End Get
        End Property

        Public ReadOnly Property Serie_Bloqueada_Para_Albaranes_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Bloqueada_Para_Albaranes_Compras
            End Get
        End Property

        Public ReadOnly Property Serie_Bloqueada_Para_Facturas_ComprasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Bloqueada_Para_Facturas_Compras
            End Get
        End Property

        Public ReadOnly Property Serie_InactivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Inactiva
            End Get
        End Property

        Public ReadOnly Property VendedorNIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendedorNIF
            End Get
        End Property

        Public ReadOnly Property Vencimientos_PorFechaFra_FechaOperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVencimientos_PorFechaFra_FechaOperacion
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SeriesRow
            Get
                Return CType(Me.Rows(index),SeriesRow)
            End Get
        End Property

        Public Event SeriesRowChanging As SeriesRowChangeEventHandler

        Public Event SeriesRowChanged As SeriesRowChangeEventHandler

        Public Event SeriesRowDeleting As SeriesRowChangeEventHandler

        Public Event SeriesRowDeleted As SeriesRowChangeEventHandler

        Public Overloads Sub AddSeriesRow(ByVal row As SeriesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSeriesRow(ByVal Serie As String, ByVal Descripcion As String, ByVal Contador_Pedidos_Compra As Decimal, ByVal Contador_Albaranes_Compras As Decimal, ByVal Contador_Facturas_Compra As Decimal, ByVal Contadores_Presupuestos_Venta As Decimal, ByVal Contadores_Pedidos_Venta As Decimal, ByVal Contadores_Albaranes_Venta As Decimal, ByVal Contadores_Facturas_Venta As Decimal, ByVal Iva_Incluidor_Venta As Boolean, ByVal Iva_Articulo_o_Iva_Cliente_Ventas As Decimal, ByVal Num_Copias_Facturas_Ventas As Decimal, ByVal Disenyos_Presupuestos_Venta As String, ByVal Disenyos_Pedidos_Venta As String, ByVal Disenyos_Albaranes_Venta As String, ByVal Disenyos_Facturas_Venta As String, ByVal Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas As Boolean, ByVal Cambiar_Presupuestos_De_Serie_Ventas As Boolean, ByVal Cambiar_Pedidos_De_Serie_Ventas As Boolean, ByVal Cambiar_Albaranes_De_Serie_Ventas As Boolean, ByVal Cambiar_Pedidos_De_Serie_Compras As Boolean, ByVal Cambiar_Albaranes_De_Serie_Compras As Boolean, ByVal Recibir_Presupuestos_De_Otra_Serie_Ventas As Boolean, ByVal Recibir_Pedidos_De_Otra_Serie_Ventas As Boolean, ByVal Recibir_Albaranes_De_Otra_Serie_Ventas As Boolean, ByVal Recibir_Pedidos_De_Otra_Serie_Compras As Boolean, ByVal Recibir_Albaranes_De_Otra_Serie_Compras As Boolean, ByVal Nombre_Empresa As String, ByVal Nombre_Comercial As String, ByVal Direccion As String, ByVal Poblacion As String, ByVal Nif As String, ByVal Telefonos As String, ByVal Disenyo_Albaranes_NOValorados_Venta As String, ByVal Disenyo_Recibos As String, ByVal Contadores_Pedidos_Programados As Decimal, ByVal Serie_Para_Fra_Rectificativas As Boolean, ByVal Disenyos_Pedidos_Compra As String, ByVal Disenyo_Albaranes_Compra As String, ByVal Seleccionar_Disenyo_AlImprimir As Boolean, ByVal Almacen_Venta As Decimal, ByVal Almacen_Compra As Decimal, ByVal Avisar_Cambio_Precio_Compra As Boolean, ByVal Codigo_Iva As Decimal, ByVal Serie_Bloqueada_Para_Presupuestos_Venta As Boolean, ByVal Serie_Bloqueada_Para_Pedidos_Venta As Boolean, ByVal Serie_Bloqueada_Para_Albaranes_Venta As Boolean, ByVal Serie_Bloqueada_Para_Facturas_Venta As Boolean, ByVal Disenyo_RecibosSEPA As String, ByVal Comentario_Repeticion_FacturasVenta As String, ByVal CodSignaturaDigital As Decimal, ByVal Serie_Bloqueada_Para_Pedidos_Compras As Boolean, ByVal Serie_Bloqueada_Para_Albaranes_Compras As Boolean, ByVal Serie_Bloqueada_Para_Facturas_Compras As Boolean, ByVal Serie_Inactiva As Boolean, ByVal VendedorNIF As String, ByVal Vencimientos_PorFechaFra_FechaOperacion As Decimal) As SeriesRow
            Dim rowSeriesRow As SeriesRow = CType(Me.NewRow,SeriesRow)
            Dim columnValuesArray() As Object = New Object() {Serie, Descripcion, Contador_Pedidos_Compra, Contador_Albaranes_Compras, Contador_Facturas_Compra, Contadores_Presupuestos_Venta, Contadores_Pedidos_Venta, Contadores_Albaranes_Venta, Contadores_Facturas_Venta, Iva_Incluidor_Venta, Iva_Articulo_o_Iva_Cliente_Ventas, Num_Copias_Facturas_Ventas, Disenyos_Presupuestos_Venta, Disenyos_Pedidos_Venta, Disenyos_Albaranes_Venta, Disenyos_Facturas_Venta, Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, Cambiar_Presupuestos_De_Serie_Ventas, Cambiar_Pedidos_De_Serie_Ventas, Cambiar_Albaranes_De_Serie_Ventas, Cambiar_Pedidos_De_Serie_Compras, Cambiar_Albaranes_De_Serie_Compras, Recibir_Presupuestos_De_Otra_Serie_Ventas, Recibir_Pedidos_De_Otra_Serie_Ventas, Recibir_Albaranes_De_Otra_Serie_Ventas, Recibir_Pedidos_De_Otra_Serie_Compras, Recibir_Albaranes_De_Otra_Serie_Compras, Nombre_Empresa, Nombre_Comercial, Direccion, Poblacion, Nif, Telefonos, Disenyo_Albaranes_NOValorados_Venta, Disenyo_Recibos, Contadores_Pedidos_Programados, Serie_Para_Fra_Rectificativas, Disenyos_Pedidos_Compra, Disenyo_Albaranes_Compra, Seleccionar_Disenyo_AlImprimir, Almacen_Venta, Almacen_Compra, Avisar_Cambio_Precio_Compra, Codigo_Iva, Serie_Bloqueada_Para_Presupuestos_Venta, Serie_Bloqueada_Para_Pedidos_Venta, Serie_Bloqueada_Para_Albaranes_Venta, Serie_Bloqueada_Para_Facturas_Venta, Disenyo_RecibosSEPA, Comentario_Repeticion_FacturasVenta, CodSignaturaDigital, Serie_Bloqueada_Para_Pedidos_Compras, Serie_Bloqueada_Para_Albaranes_Compras, Serie_Bloqueada_Para_Facturas_Compras, Serie_Inactiva, VendedorNIF, Vencimientos_PorFechaFra_FechaOperacion}
            rowSeriesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSeriesRow)
            Return rowSeriesRow
        End Function

        Public Function FindBySerie(ByVal Serie As String) As SeriesRow
            Return CType(Me.Rows.Find(New Object() {Serie}),SeriesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SeriesDataTable = CType(MyBase.Clone,SeriesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SeriesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnContador_Pedidos_Compra = MyBase.Columns("Contador_Pedidos_Compra")
            Me.columnContador_Albaranes_Compras = MyBase.Columns("Contador_Albaranes_Compras")
            Me.columnContador_Facturas_Compra = MyBase.Columns("Contador_Facturas_Compra")
            Me.columnContadores_Presupuestos_Venta = MyBase.Columns("Contadores_Presupuestos_Venta")
            Me.columnContadores_Pedidos_Venta = MyBase.Columns("Contadores_Pedidos_Venta")
            Me.columnContadores_Albaranes_Venta = MyBase.Columns("Contadores_Albaranes_Venta")
            Me.columnContadores_Facturas_Venta = MyBase.Columns("Contadores_Facturas_Venta")
            Me.columnIva_Incluidor_Venta = MyBase.Columns("Iva_Incluidor_Venta")
            Me.columnIva_Articulo_o_Iva_Cliente_Ventas = MyBase.Columns("Iva_Articulo_o_Iva_Cliente_Ventas")
            Me.columnNum_Copias_Facturas_Ventas = MyBase.Columns("Num_Copias_Facturas_Ventas")
            Me.columnDisenyos_Presupuestos_Venta = MyBase.Columns("Disenyos_Presupuestos_Venta")
            Me.columnDisenyos_Pedidos_Venta = MyBase.Columns("Disenyos_Pedidos_Venta")
            Me.columnDisenyos_Albaranes_Venta = MyBase.Columns("Disenyos_Albaranes_Venta")
            Me.columnDisenyos_Facturas_Venta = MyBase.Columns("Disenyos_Facturas_Venta")
            Me.columnPermitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas = MyBase.Columns("Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas")
            Me.columnPermitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas = MyBase.Columns("Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas")
            Me.columnPermitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas = MyBase.Columns("Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas")
            Me.columnPermitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas = MyBase.Columns("Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas")
            Me.columnCambiar_Presupuestos_De_Serie_Ventas = MyBase.Columns("Cambiar_Presupuestos_De_Serie_Ventas")
            Me.columnCambiar_Pedidos_De_Serie_Ventas = MyBase.Columns("Cambiar_Pedidos_De_Serie_Ventas")
            Me.columnCambiar_Albaranes_De_Serie_Ventas = MyBase.Columns("Cambiar_Albaranes_De_Serie_Ventas")
            Me.columnCambiar_Pedidos_De_Serie_Compras = MyBase.Columns("Cambiar_Pedidos_De_Serie_Compras")
            Me.columnCambiar_Albaranes_De_Serie_Compras = MyBase.Columns("Cambiar_Albaranes_De_Serie_Compras")
            Me.columnRecibir_Presupuestos_De_Otra_Serie_Ventas = MyBase.Columns("Recibir_Presupuestos_De_Otra_Serie_Ventas")
            Me.columnRecibir_Pedidos_De_Otra_Serie_Ventas = MyBase.Columns("Recibir_Pedidos_De_Otra_Serie_Ventas")
            Me.columnRecibir_Albaranes_De_Otra_Serie_Ventas = MyBase.Columns("Recibir_Albaranes_De_Otra_Serie_Ventas")
            Me.columnRecibir_Pedidos_De_Otra_Serie_Compras = MyBase.Columns("Recibir_Pedidos_De_Otra_Serie_Compras")
            Me.columnRecibir_Albaranes_De_Otra_Serie_Compras = MyBase.Columns("Recibir_Albaranes_De_Otra_Serie_Compras")
            Me.columnNombre_Empresa = MyBase.Columns("Nombre_Empresa")
            Me.columnNombre_Comercial = MyBase.Columns("Nombre_Comercial")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnTelefonos = MyBase.Columns("Telefonos")
            Me.columnDisenyo_Albaranes_NOValorados_Venta = MyBase.Columns("Disenyo_Albaranes_NOValorados_Venta")
            Me.columnDisenyo_Recibos = MyBase.Columns("Disenyo_Recibos")
            Me.columnContadores_Pedidos_Programados = MyBase.Columns("Contadores_Pedidos_Programados")
            Me.columnSerie_Para_Fra_Rectificativas = MyBase.Columns("Serie_Para_Fra_Rectificativas")
            Me.columnDisenyos_Pedidos_Compra = MyBase.Columns("Disenyos_Pedidos_Compra")
            Me.columnDisenyo_Albaranes_Compra = MyBase.Columns("Disenyo_Albaranes_Compra")
            Me.columnSeleccionar_Disenyo_AlImprimir = MyBase.Columns("Seleccionar_Disenyo_AlImprimir")
            Me.columnAlmacen_Venta = MyBase.Columns("Almacen_Venta")
            Me.columnAlmacen_Compra = MyBase.Columns("Almacen_Compra")
            Me.columnAvisar_Cambio_Precio_Compra = MyBase.Columns("Avisar_Cambio_Precio_Compra")
            Me.columnCodigo_Iva = MyBase.Columns("Codigo_Iva")
            Me.columnSerie_Bloqueada_Para_Presupuestos_Venta = MyBase.Columns("Serie_Bloqueada_Para_Presupuestos_Venta")
            Me.columnSerie_Bloqueada_Para_Pedidos_Venta = MyBase.Columns("Serie_Bloqueada_Para_Pedidos_Venta")
            Me.columnSerie_Bloqueada_Para_Albaranes_Venta = MyBase.Columns("Serie_Bloqueada_Para_Albaranes_Venta")
            Me.columnSerie_Bloqueada_Para_Facturas_Venta = MyBase.Columns("Serie_Bloqueada_Para_Facturas_Venta")
            Me.columnDisenyo_RecibosSEPA = MyBase.Columns("Disenyo_RecibosSEPA")
            Me.columnComentario_Repeticion_FacturasVenta = MyBase.Columns("Comentario_Repeticion_FacturasVenta")
            Me.columnCodSignaturaDigital = MyBase.Columns("CodSignaturaDigital")
            Me.columnSerie_Bloqueada_Para_Pedidos_Compras = MyBase.Columns("Serie_Bloqueada_Para_Pedidos_Compras")
            Me.columnSerie_Bloqueada_Para_Albaranes_Compras = MyBase.Columns("Serie_Bloqueada_Para_Albaranes_Compras")
            Me.columnSerie_Bloqueada_Para_Facturas_Compras = MyBase.Columns("Serie_Bloqueada_Para_Facturas_Compras")
            Me.columnSerie_Inactiva = MyBase.Columns("Serie_Inactiva")
            Me.columnVendedorNIF = MyBase.Columns("VendedorNIF")
            Me.columnVencimientos_PorFechaFra_FechaOperacion = MyBase.Columns("Vencimientos_PorFechaFra_FechaOperacion")
        End Sub

        Private Sub InitClass()
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnContador_Pedidos_Compra = New Global.System.Data.DataColumn("Contador_Pedidos_Compra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_Pedidos_Compra)
            Me.columnContador_Albaranes_Compras = New Global.System.Data.DataColumn("Contador_Albaranes_Compras", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_Albaranes_Compras)
            Me.columnContador_Facturas_Compra = New Global.System.Data.DataColumn("Contador_Facturas_Compra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContador_Facturas_Compra)
            Me.columnContadores_Presupuestos_Venta = New Global.System.Data.DataColumn("Contadores_Presupuestos_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContadores_Presupuestos_Venta)
            Me.columnContadores_Pedidos_Venta = New Global.System.Data.DataColumn("Contadores_Pedidos_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContadores_Pedidos_Venta)
            Me.columnContadores_Albaranes_Venta = New Global.System.Data.DataColumn("Contadores_Albaranes_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContadores_Albaranes_Venta)
            Me.columnContadores_Facturas_Venta = New Global.System.Data.DataColumn("Contadores_Facturas_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContadores_Facturas_Venta)
            Me.columnIva_Incluidor_Venta = New Global.System.Data.DataColumn("Iva_Incluidor_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Incluidor_Venta)
            Me.columnIva_Articulo_o_Iva_Cliente_Ventas = New Global.System.Data.DataColumn("Iva_Articulo_o_Iva_Cliente_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva_Articulo_o_Iva_Cliente_Ventas)
            Me.columnNum_Copias_Facturas_Ventas = New Global.System.Data.DataColumn("Num_Copias_Facturas_Ventas", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNum_Copias_Facturas_Ventas)
            Me.columnDisenyos_Presupuestos_Venta = New Global.System.Data.DataColumn("Disenyos_Presupuestos_Venta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyos_Presupuestos_Venta)
            Me.columnDisenyos_Pedidos_Venta = New Global.System.Data.DataColumn("Disenyos_Pedidos_Venta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyos_Pedidos_Venta)
            Me.columnDisenyos_Albaranes_Venta = New Global.System.Data.DataColumn("Disenyos_Albaranes_Venta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyos_Albaranes_Venta)
            Me.columnDisenyos_Facturas_Venta = New Global.System.Data.DataColumn("Disenyos_Facturas_Venta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyos_Facturas_Venta)
            Me.columnPermitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas = New Global.System.Data.DataColumn("Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas)
            Me.columnPermitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas = New Global.System.Data.DataColumn("Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas)
            Me.columnPermitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas = New Global.System.Data.DataColumn("Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas)
            Me.columnPermitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas = New Global.System.Data.DataColumn("Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas)
            Me.columnCambiar_Presupuestos_De_Serie_Ventas = New Global.System.Data.DataColumn("Cambiar_Presupuestos_De_Serie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambiar_Presupuestos_De_Serie_Ventas)
            Me.columnCambiar_Pedidos_De_Serie_Ventas = New Global.System.Data.DataColumn("Cambiar_Pedidos_De_Serie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambiar_Pedidos_De_Serie_Ventas)
            Me.columnCambiar_Albaranes_De_Serie_Ventas = New Global.System.Data.DataColumn("Cambiar_Albaranes_De_Serie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambiar_Albaranes_De_Serie_Ventas)
            Me.columnCambiar_Pedidos_De_Serie_Compras = New Global.System.Data.DataColumn("Cambiar_Pedidos_De_Serie_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambiar_Pedidos_De_Serie_Compras)
            Me.columnCambiar_Albaranes_De_Serie_Compras = New Global.System.Data.DataColumn("Cambiar_Albaranes_De_Serie_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambiar_Albaranes_De_Serie_Compras)
            Me.columnRecibir_Presupuestos_De_Otra_Serie_Ventas = New Global.System.Data.DataColumn("Recibir_Presupuestos_De_Otra_Serie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibir_Presupuestos_De_Otra_Serie_Ventas)
            Me.columnRecibir_Pedidos_De_Otra_Serie_Ventas = New Global.System.Data.DataColumn("Recibir_Pedidos_De_Otra_Serie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibir_Pedidos_De_Otra_Serie_Ventas)
            Me.columnRecibir_Albaranes_De_Otra_Serie_Ventas = New Global.System.Data.DataColumn("Recibir_Albaranes_De_Otra_Serie_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibir_Albaranes_De_Otra_Serie_Ventas)
            Me.columnRecibir_Pedidos_De_Otra_Serie_Compras = New Global.System.Data.DataColumn("Recibir_Pedidos_De_Otra_Serie_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibir_Pedidos_De_Otra_Serie_Compras)
            Me.columnRecibir_Albaranes_De_Otra_Serie_Compras = New Global.System.Data.DataColumn("Recibir_Albaranes_De_Otra_Serie_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecibir_Albaranes_De_Otra_Serie_Compras)
            Me.columnNombre_Empresa = New Global.System.Data.DataColumn("Nombre_Empresa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Empresa)
            Me.columnNombre_Comercial = New Global.System.Data.DataColumn("Nombre_Comercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Comercial)
            Me.columnDireccion = New Global.System.Data.DataColumn("Direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnNif = New Global.System.Data.DataColumn("Nif", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNif)
            Me.columnTelefonos = New Global.System.Data.DataColumn("Telefonos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonos)
            Me.columnDisenyo_Albaranes_NOValorados_Venta = New Global.System.Data.DataColumn("Disenyo_Albaranes_NOValorados_Venta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo_Albaranes_NOValorados_Venta)
            Me.columnDisenyo_Recibos = New Global.System.Data.DataColumn("Disenyo_Recibos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo_Recibos)
            Me.columnContadores_Pedidos_Programados = New Global.System.Data.DataColumn("Contadores_Pedidos_Programados", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContadores_Pedidos_Programados)
            Me.columnSerie_Para_Fra_Rectificativas = New Global.System.Data.DataColumn("Serie_Para_Fra_Rectificativas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Para_Fra_Rectificativas)
            Me.columnDisenyos_Pedidos_Compra = New Global.System.Data.DataColumn("Disenyos_Pedidos_Compra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyos_Pedidos_Compra)
            Me.columnDisenyo_Albaranes_Compra = New Global.System.Data.DataColumn("Disenyo_Albaranes_Compra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo_Albaranes_Compra)
            Me.columnSeleccionar_Disenyo_AlImprimir = New Global.System.Data.DataColumn("Seleccionar_Disenyo_AlImprimir", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeleccionar_Disenyo_AlImprimir)
            Me.columnAlmacen_Venta = New Global.System.Data.DataColumn("Almacen_Venta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen_Venta)
            Me.columnAlmacen_Compra = New Global.System.Data.DataColumn("Almacen_Compra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlmacen_Compra)
            Me.columnAvisar_Cambio_Precio_Compra = New Global.System.Data.DataColumn("Avisar_Cambio_Precio_Compra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAvisar_Cambio_Precio_Compra)
            Me.columnCodigo_Iva = New Global.System.Data.DataColumn("Codigo_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Iva)
            Me.columnSerie_Bloqueada_Para_Presupuestos_Venta = New Global.System.Data.DataColumn("Serie_Bloqueada_Para_Presupuestos_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Bloqueada_Para_Presupuestos_Venta)
            Me.columnSerie_Bloqueada_Para_Pedidos_Venta = New Global.System.Data.DataColumn("Serie_Bloqueada_Para_Pedidos_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Bloqueada_Para_Pedidos_Venta)
            Me.columnSerie_Bloqueada_Para_Albaranes_Venta = New Global.System.Data.DataColumn("Serie_Bloqueada_Para_Albaranes_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Bloqueada_Para_Albaranes_Venta)
            Me.columnSerie_Bloqueada_Para_Facturas_Venta = New Global.System.Data.DataColumn("Serie_Bloqueada_Para_Facturas_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Bloqueada_Para_Facturas_Venta)
            Me.columnDisenyo_RecibosSEPA = New Global.System.Data.DataColumn("Disenyo_RecibosSEPA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisenyo_RecibosSEPA)
            Me.columnComentario_Repeticion_FacturasVenta = New Global.System.Data.DataColumn("Comentario_Repeticion_FacturasVenta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComentario_Repeticion_FacturasVenta)
            Me.columnCodSignaturaDigital = New Global.System.Data.DataColumn("CodSignaturaDigital", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSignaturaDigital)
            Me.columnSerie_Bloqueada_Para_Pedidos_Compras = New Global.System.Data.DataColumn("Serie_Bloqueada_Para_Pedidos_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Bloqueada_Para_Pedidos_Compras)
            Me.columnSerie_Bloqueada_Para_Albaranes_Compras = New Global.System.Data.DataColumn("Serie_Bloqueada_Para_Albaranes_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Bloqueada_Para_Albaranes_Compras)
            Me.columnSerie_Bloqueada_Para_Facturas_Compras = New Global.System.Data.DataColumn("Serie_Bloqueada_Para_Facturas_Compras", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Bloqueada_Para_Facturas_Compras)
            Me.columnSerie_Inactiva = New Global.System.Data.DataColumn("Serie_Inactiva", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie_Inactiva)
            Me.columnVendedorNIF = New Global.System.Data.DataColumn("VendedorNIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendedorNIF)
            Me.columnVencimientos_PorFechaFra_FechaOperacion = New Global.System.Data.DataColumn("Vencimientos_PorFechaFra_FechaOperacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVencimientos_PorFechaFra_FechaOperacion)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie}, true))
            Me.columnSerie.AllowDBNull = false
        End Sub

        Public Function NewSeriesRow() As SeriesRow
            Return CType(Me.NewRow,SeriesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SeriesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SeriesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SeriesRowChanged(Me, New SeriesRowChangeEvent(CType(e.Row,SeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SeriesRowChanging(Me, New SeriesRowChangeEvent(CType(e.Row,SeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SeriesRowDeleted(Me, New SeriesRowChangeEvent(CType(e.Row,SeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SeriesRowDeleting(Me, New SeriesRowChangeEvent(CType(e.Row,SeriesRow), e.Action))
        End Sub

        Public Sub RemoveSeriesRow(ByVal row As SeriesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SeriesRow
        Inherits Global.System.Data.DataRow

        Private tableSeries As SeriesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeries = CType(Me.Table,SeriesDataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.SerieColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.DescripcionColumn) = value
            End Set
        End Property

        Public Property Contador_Pedidos_Compra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Contador_Pedidos_CompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_Pedidos_Compra' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Contador_Pedidos_CompraColumn) = value
            End Set
        End Property

        Public Property Contador_Albaranes_Compras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Contador_Albaranes_ComprasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_Albaranes_Compras' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Contador_Albaranes_ComprasColumn) = value
            End Set
        End Property

        Public Property Contador_Facturas_Compra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Contador_Facturas_CompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_Facturas_Compra' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Contador_Facturas_CompraColumn) = value
            End Set
        End Property

        Public Property Contadores_Presupuestos_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Contadores_Presupuestos_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Presupuestos_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Contadores_Presupuestos_VentaColumn) = value
            End Set
        End Property

        Public Property Contadores_Pedidos_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Contadores_Pedidos_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Pedidos_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Contadores_Pedidos_VentaColumn) = value
            End Set
        End Property

        Public Property Contadores_Albaranes_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Contadores_Albaranes_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Albaranes_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Contadores_Albaranes_VentaColumn) = value
            End Set
        End Property

        Public Property Contadores_Facturas_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Contadores_Facturas_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Facturas_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Contadores_Facturas_VentaColumn) = value
            End Set
        End Property

        Public Property Iva_Incluidor_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Iva_Incluidor_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Incluidor_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Iva_Incluidor_VentaColumn) = value
            End Set
        End Property

        Public Property Iva_Articulo_o_Iva_Cliente_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Iva_Articulo_o_Iva_Cliente_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Articulo_o_Iva_Cliente_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Iva_Articulo_o_Iva_Cliente_VentasColumn) = value
            End Set
        End Property

        Public Property Num_Copias_Facturas_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Num_Copias_Facturas_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Copias_Facturas_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Num_Copias_Facturas_VentasColumn) = value
            End Set
        End Property

        Public Property Disenyos_Presupuestos_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyos_Presupuestos_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Presupuestos_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyos_Presupuestos_VentaColumn) = value
            End Set
        End Property

        Public Property Disenyos_Pedidos_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyos_Pedidos_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Pedidos_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyos_Pedidos_VentaColumn) = value
            End Set
        End Property

        Public Property Disenyos_Albaranes_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyos_Albaranes_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Albaranes_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyos_Albaranes_VentaColumn) = value
            End Set
        End Property

        Public Property Disenyos_Facturas_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyos_Facturas_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Facturas_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyos_Facturas_VentaColumn) = value
            End Set
        End Property

        Public Property Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_VentasColumn) = value
            End Set
        End Property

        Public Property Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn) = value
            End Set
        End Property

        Public Property Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn) = value
            End Set
        End Property

        Public Property Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_VentasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Presupuestos_De_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Cambiar_Presupuestos_De_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Presupuestos_De_Serie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Cambiar_Presupuestos_De_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Pedidos_De_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Cambiar_Pedidos_De_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Pedidos_De_Serie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Cambiar_Pedidos_De_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Albaranes_De_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Cambiar_Albaranes_De_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Albaranes_De_Serie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Cambiar_Albaranes_De_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Pedidos_De_Serie_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Cambiar_Pedidos_De_Serie_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Pedidos_De_Serie_Compras' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Cambiar_Pedidos_De_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Albaranes_De_Serie_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Cambiar_Albaranes_De_Serie_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Albaranes_De_Serie_Compras' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Cambiar_Albaranes_De_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Recibir_Presupuestos_De_Otra_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Recibir_Presupuestos_De_Otra_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Presupuestos_De_Otra_Serie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Recibir_Presupuestos_De_Otra_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Recibir_Pedidos_De_Otra_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Recibir_Pedidos_De_Otra_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Pedidos_De_Otra_Serie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Recibir_Pedidos_De_Otra_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Recibir_Albaranes_De_Otra_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Recibir_Albaranes_De_Otra_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Albaranes_De_Otra_Serie_Ventas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Recibir_Albaranes_De_Otra_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Recibir_Pedidos_De_Otra_Serie_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Recibir_Pedidos_De_Otra_Serie_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Pedidos_De_Otra_Serie_Compras' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Recibir_Pedidos_De_Otra_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Recibir_Albaranes_De_Otra_Serie_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Recibir_Albaranes_De_Otra_Serie_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Albaranes_De_Otra_Serie_Compras' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Recibir_Albaranes_De_Otra_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Nombre_Empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Nombre_EmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Empresa' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Nombre_EmpresaColumn) = value
            End Set
        End Property

        Public Property Nombre_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Nombre_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Comercial' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.DireccionColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.PoblacionColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.NifColumn) = value
            End Set
        End Property

        Public Property Telefonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.TelefonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefonos' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.TelefonosColumn) = value
            End Set
        End Property

        Public Property Disenyo_Albaranes_NOValorados_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyo_Albaranes_NOValorados_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_Albaranes_NOValorados_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyo_Albaranes_NOValorados_VentaColumn) = value
            End Set
        End Property

        Public Property Disenyo_Recibos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyo_RecibosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_Recibos' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyo_RecibosColumn) = value
            End Set
        End Property

        Public Property Contadores_Pedidos_Programados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Contadores_Pedidos_ProgramadosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Pedidos_Programados' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Contadores_Pedidos_ProgramadosColumn) = value
            End Set
        End Property

        Public Property Serie_Para_Fra_Rectificativas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_Para_Fra_RectificativasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Para_Fra_Rectificativas' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_Para_Fra_RectificativasColumn) = value
            End Set
        End Property

        Public Property Disenyos_Pedidos_Compra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyos_Pedidos_CompraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Pedidos_Compra' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyos_Pedidos_CompraColumn) = value
            End Set
        End Property

        Public Property Disenyo_Albaranes_Compra() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyo_Albaranes_CompraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_Albaranes_Compra' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyo_Albaranes_CompraColumn) = value
            End Set
        End Property

        Public Property Seleccionar_Disenyo_AlImprimir() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Seleccionar_Disenyo_AlImprimirColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seleccionar_Disenyo_AlImprimir' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Seleccionar_Disenyo_AlImprimirColumn) = value
            End Set
        End Property

        Public Property Almacen_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Almacen_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Almacen_VentaColumn) = value
            End Set
        End Property

        Public Property Almacen_Compra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Almacen_CompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen_Compra' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Almacen_CompraColumn) = value
            End Set
        End Property

        Public Property Avisar_Cambio_Precio_Compra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Avisar_Cambio_Precio_CompraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avisar_Cambio_Precio_Compra' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Avisar_Cambio_Precio_CompraColumn) = value
            End Set
        End Property

        Public Property Codigo_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Codigo_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Iva' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Codigo_IvaColumn) = value
            End Set
        End Property

        Public Property Serie_Bloqueada_Para_Presupuestos_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_Bloqueada_Para_Presupuestos_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Bloqueada_Para_Presupuestos_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_Bloqueada_Para_Presupuestos_VentaColumn) = value
            End Set
        End Property

        Public Property Serie_Bloqueada_Para_Pedidos_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_Bloqueada_Para_Pedidos_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Bloqueada_Para_Pedidos_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_Bloqueada_Para_Pedidos_VentaColumn) = value
            End Set
        End Property

        Public Property Serie_Bloqueada_Para_Albaranes_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_Bloqueada_Para_Albaranes_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Bloqueada_Para_Albaranes_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_Bloqueada_Para_Albaranes_VentaColumn) = value
            End Set
        End Property

        Public Property Serie_Bloqueada_Para_Facturas_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_Bloqueada_Para_Facturas_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Bloqueada_Para_Facturas_Venta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_Bloqueada_Para_Facturas_VentaColumn) = value
            End Set
        End Property

        Public Property Disenyo_RecibosSEPA() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Disenyo_RecibosSEPAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_RecibosSEPA' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Disenyo_RecibosSEPAColumn) = value
            End Set
        End Property

        Public Property Comentario_Repeticion_FacturasVenta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Comentario_Repeticion_FacturasVentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Repeticion_FacturasVenta' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Comentario_Repeticion_FacturasVentaColumn) = value
            End Set
        End Property

        Public Property CodSignaturaDigital() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.CodSignaturaDigitalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodSignaturaDigital' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.CodSignaturaDigitalColumn) = value
            End Set
        End Property

        Public Property Serie_Bloqueada_Para_Pedidos_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_Bloqueada_Para_Pedidos_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Bloqueada_Para_Pedidos_Compras' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_Bloqueada_Para_Pedidos_ComprasColumn) = value
            End Set
        End Property

        Public Property Serie_Bloqueada_Para_Albaranes_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_Bloqueada_Para_Albaranes_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Bloqueada_Para_Albaranes_Compras' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_Bloqueada_Para_Albaranes_ComprasColumn) = value
            End Set
        End Property

        Public Property Serie_Bloqueada_Para_Facturas_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_Bloqueada_Para_Facturas_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Bloqueada_Para_Facturas_Compras' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_Bloqueada_Para_Facturas_ComprasColumn) = value
            End Set
        End Property

        Public Property Serie_Inactiva() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Serie_InactivaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Inactiva' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Serie_InactivaColumn) = value
            End Set
        End Property

        Public Property VendedorNIF() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeries.VendedorNIFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendedorNIF' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.VendedorNIFColumn) = value
            End Set
        End Property

        Public Property Vencimientos_PorFechaFra_FechaOperacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeries.Vencimientos_PorFechaFra_FechaOperacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vencimientos_PorFechaFra_FechaOperacion' in table 'Series' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeries.Vencimientos_PorFechaFra_FechaOperacionColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSeries.DescripcionColumn)
        End Function

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableSeries.PoblacionColumn)
        End Function
    End Class

    Public Class SeriesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SeriesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SeriesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SeriesRow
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

Namespace DsSeriesTableAdapters

    Partial Public Class SeriesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub

        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property

        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
    End Class
End Namespace

