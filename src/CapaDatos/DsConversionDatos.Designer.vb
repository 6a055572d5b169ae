Option Strict Off
Option Explicit On

' Typed DataSet DsConversionDatos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsConversionDatos
    Inherits Global.System.Data.DataSet

    Private tableSeriesV2 As SeriesV2DataTable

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
    Public ReadOnly Property SeriesV2() As SeriesV2DataTable
        Get
            Return Me.tableSeriesV2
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
        Dim cln As DsConversionDatos = CType(MyBase.Clone,DsConversionDatos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSeriesV2 = CType(MyBase.Tables("SeriesV2"),SeriesV2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSeriesV2) Is Nothing) Then
                Me.tableSeriesV2.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsConversionDatos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsConversionDatos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSeriesV2 = New SeriesV2DataTable()
        MyBase.Tables.Add(Me.tableSeriesV2)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub SeriesV2RowChangeEventHandler(ByVal sender As Object, ByVal e As SeriesV2RowChangeEvent)

    Partial Public Class SeriesV2DataTable
        Inherits Global.System.Data.TypedTableBase(Of SeriesV2Row)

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

        Private columnPermitir_Retroceder_Facturas_Venta As Global.System.Data.DataColumn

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

        Public Sub New()
            MyBase.New
            Me.TableName = "SeriesV2"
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

        Public ReadOnly Property Permitir_Retroceder_Facturas_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermitir_Retroceder_Facturas_Venta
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As SeriesV2Row
            Get
                Return CType(Me.Rows(index),SeriesV2Row)
            End Get
        End Property

        Public Event SeriesV2RowChanging As SeriesV2RowChangeEventHandler

        Public Event SeriesV2RowChanged As SeriesV2RowChangeEventHandler

        Public Event SeriesV2RowDeleting As SeriesV2RowChangeEventHandler

        Public Event SeriesV2RowDeleted As SeriesV2RowChangeEventHandler

        Public Overloads Sub AddSeriesV2Row(ByVal row As SeriesV2Row)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddSeriesV2Row(ByVal Serie As String, ByVal Descripcion As String, ByVal Contador_Pedidos_Compra As Decimal, ByVal Contador_Albaranes_Compras As Decimal, ByVal Contador_Facturas_Compra As Decimal, ByVal Contadores_Presupuestos_Venta As Decimal, ByVal Contadores_Pedidos_Venta As Decimal, ByVal Contadores_Albaranes_Venta As Decimal, ByVal Contadores_Facturas_Venta As Decimal, ByVal Iva_Incluidor_Venta As Boolean, ByVal Iva_Articulo_o_Iva_Cliente_Ventas As Decimal, ByVal Num_Copias_Facturas_Ventas As Decimal, ByVal Disenyos_Presupuestos_Venta As String, ByVal Disenyos_Pedidos_Venta As String, ByVal Disenyos_Albaranes_Venta As String, ByVal Disenyos_Facturas_Venta As String, ByVal Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas As Boolean, ByVal Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas As Boolean, ByVal Permitir_Retroceder_Facturas_Venta As Boolean, ByVal Cambiar_Presupuestos_De_Serie_Ventas As Boolean, ByVal Cambiar_Pedidos_De_Serie_Ventas As Boolean, ByVal Cambiar_Albaranes_De_Serie_Ventas As Boolean, ByVal Cambiar_Pedidos_De_Serie_Compras As Boolean, ByVal Cambiar_Albaranes_De_Serie_Compras As Boolean, ByVal Recibir_Presupuestos_De_Otra_Serie_Ventas As Boolean, ByVal Recibir_Pedidos_De_Otra_Serie_Ventas As Boolean, ByVal Recibir_Albaranes_De_Otra_Serie_Ventas As Boolean, ByVal Recibir_Pedidos_De_Otra_Serie_Compras As Boolean, ByVal Recibir_Albaranes_De_Otra_Serie_Compras As Boolean, ByVal Nombre_Empresa As String, ByVal Nombre_Comercial As String, ByVal Direccion As String, ByVal Poblacion As String, ByVal Nif As String, ByVal Telefonos As String) As SeriesV2Row
            Dim rowSeriesV2Row As SeriesV2Row = CType(Me.NewRow,SeriesV2Row)
            Dim columnValuesArray() As Object = New Object() {Serie, Descripcion, Contador_Pedidos_Compra, Contador_Albaranes_Compras, Contador_Facturas_Compra, Contadores_Presupuestos_Venta, Contadores_Pedidos_Venta, Contadores_Albaranes_Venta, Contadores_Facturas_Venta, Iva_Incluidor_Venta, Iva_Articulo_o_Iva_Cliente_Ventas, Num_Copias_Facturas_Ventas, Disenyos_Presupuestos_Venta, Disenyos_Pedidos_Venta, Disenyos_Albaranes_Venta, Disenyos_Facturas_Venta, Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas, Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas, Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas, Permitir_Retroceder_Facturas_Venta, Cambiar_Presupuestos_De_Serie_Ventas, Cambiar_Pedidos_De_Serie_Ventas, Cambiar_Albaranes_De_Serie_Ventas, Cambiar_Pedidos_De_Serie_Compras, Cambiar_Albaranes_De_Serie_Compras, Recibir_Presupuestos_De_Otra_Serie_Ventas, Recibir_Pedidos_De_Otra_Serie_Ventas, Recibir_Albaranes_De_Otra_Serie_Ventas, Recibir_Pedidos_De_Otra_Serie_Compras, Recibir_Albaranes_De_Otra_Serie_Compras, Nombre_Empresa, Nombre_Comercial, Direccion, Poblacion, Nif, Telefonos}
            rowSeriesV2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowSeriesV2Row)
            Return rowSeriesV2Row
        End Function

        Public Function FindBySerie(ByVal Serie As String) As SeriesV2Row
            Return CType(Me.Rows.Find(New Object() {Serie}),SeriesV2Row)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SeriesV2DataTable = CType(MyBase.Clone,SeriesV2DataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SeriesV2DataTable()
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
            Me.columnPermitir_Retroceder_Facturas_Venta = MyBase.Columns("Permitir_Retroceder_Facturas_Venta")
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
            Me.columnPermitir_Retroceder_Facturas_Venta = New Global.System.Data.DataColumn("Permitir_Retroceder_Facturas_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermitir_Retroceder_Facturas_Venta)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSerie}, true))
            Me.columnSerie.AllowDBNull = false
        End Sub

        Public Function NewSeriesV2Row() As SeriesV2Row
            Return CType(Me.NewRow,SeriesV2Row)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SeriesV2Row(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SeriesV2Row)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SeriesV2RowChanged(Me, New SeriesV2RowChangeEvent(CType(e.Row,SeriesV2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SeriesV2RowChanging(Me, New SeriesV2RowChangeEvent(CType(e.Row,SeriesV2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SeriesV2RowDeleted(Me, New SeriesV2RowChangeEvent(CType(e.Row,SeriesV2Row), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SeriesV2RowDeleting(Me, New SeriesV2RowChangeEvent(CType(e.Row,SeriesV2Row), e.Action))
        End Sub

        Public Sub RemoveSeriesV2Row(ByVal row As SeriesV2Row)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class SeriesV2Row
        Inherits Global.System.Data.DataRow

        Private tableSeriesV2 As SeriesV2DataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeriesV2 = CType(Me.Table,SeriesV2DataTable)
        End Sub

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.SerieColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.DescripcionColumn) = value
            End Set
        End Property

        Public Property Contador_Pedidos_Compra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Contador_Pedidos_CompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_Pedidos_Compra' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Contador_Pedidos_CompraColumn) = value
            End Set
        End Property

        Public Property Contador_Albaranes_Compras() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Contador_Albaranes_ComprasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_Albaranes_Compras' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Contador_Albaranes_ComprasColumn) = value
            End Set
        End Property

        Public Property Contador_Facturas_Compra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Contador_Facturas_CompraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contador_Facturas_Compra' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Contador_Facturas_CompraColumn) = value
            End Set
        End Property

        Public Property Contadores_Presupuestos_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Contadores_Presupuestos_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Presupuestos_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Contadores_Presupuestos_VentaColumn) = value
            End Set
        End Property

        Public Property Contadores_Pedidos_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Contadores_Pedidos_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Pedidos_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Contadores_Pedidos_VentaColumn) = value
            End Set
        End Property

        Public Property Contadores_Albaranes_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Contadores_Albaranes_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Albaranes_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Contadores_Albaranes_VentaColumn) = value
            End Set
        End Property

        Public Property Contadores_Facturas_Venta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Contadores_Facturas_VentaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contadores_Facturas_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Contadores_Facturas_VentaColumn) = value
            End Set
        End Property

        Public Property Iva_Incluidor_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Iva_Incluidor_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Incluidor_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Iva_Incluidor_VentaColumn) = value
            End Set
        End Property

        Public Property Iva_Articulo_o_Iva_Cliente_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Iva_Articulo_o_Iva_Cliente_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Iva_Articulo_o_Iva_Cliente_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Iva_Articulo_o_Iva_Cliente_VentasColumn) = value
            End Set
        End Property

        Public Property Num_Copias_Facturas_Ventas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Num_Copias_Facturas_VentasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Copias_Facturas_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Num_Copias_Facturas_VentasColumn) = value
            End Set
        End Property

        Public Property Disenyos_Presupuestos_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Disenyos_Presupuestos_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Presupuestos_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Disenyos_Presupuestos_VentaColumn) = value
            End Set
        End Property

        Public Property Disenyos_Pedidos_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Disenyos_Pedidos_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Pedidos_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Disenyos_Pedidos_VentaColumn) = value
            End Set
        End Property

        Public Property Disenyos_Albaranes_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Disenyos_Albaranes_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Albaranes_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Disenyos_Albaranes_VentaColumn) = value
            End Set
        End Property

        Public Property Disenyos_Facturas_Venta() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Disenyos_Facturas_VentaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyos_Facturas_Venta' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Disenyos_Facturas_VentaColumn) = value
            End Set
        End Property

        Public Property Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Permitir_Procesar_PresupuestosDeUnaSerie_A_PedidosDeOtraSerie_VentasColumn) = value
            End Set
        End Property

        Public Property Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Permitir_Procesar_PresupuestosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn) = value
            End Set
        End Property

        Public Property Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Permitir_Procesar_PedidosDeUnaSerie_A_AlbaranesDeOtraSerie_VentasColumn) = value
            End Set
        End Property

        Public Property Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Permitir_Procesar_AlbaranesDeUnaSerie_A_FacturasDeOtraSerie_VentasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Presupuestos_De_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Cambiar_Presupuestos_De_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Presupuestos_De_Serie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Cambiar_Presupuestos_De_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Pedidos_De_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Cambiar_Pedidos_De_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Pedidos_De_Serie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Cambiar_Pedidos_De_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Albaranes_De_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Cambiar_Albaranes_De_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Albaranes_De_Serie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Cambiar_Albaranes_De_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Pedidos_De_Serie_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Cambiar_Pedidos_De_Serie_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Pedidos_De_Serie_Compras' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Cambiar_Pedidos_De_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Cambiar_Albaranes_De_Serie_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Cambiar_Albaranes_De_Serie_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cambiar_Albaranes_De_Serie_Compras' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Cambiar_Albaranes_De_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Recibir_Presupuestos_De_Otra_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Recibir_Presupuestos_De_Otra_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Presupuestos_De_Otra_Serie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Recibir_Presupuestos_De_Otra_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Recibir_Pedidos_De_Otra_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Recibir_Pedidos_De_Otra_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Pedidos_De_Otra_Serie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Recibir_Pedidos_De_Otra_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Recibir_Albaranes_De_Otra_Serie_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Recibir_Albaranes_De_Otra_Serie_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Albaranes_De_Otra_Serie_Ventas' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Recibir_Albaranes_De_Otra_Serie_VentasColumn) = value
            End Set
        End Property

        Public Property Recibir_Pedidos_De_Otra_Serie_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Recibir_Pedidos_De_Otra_Serie_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Pedidos_De_Otra_Serie_Compras' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Recibir_Pedidos_De_Otra_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Recibir_Albaranes_De_Otra_Serie_Compras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Recibir_Albaranes_De_Otra_Serie_ComprasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recibir_Albaranes_De_Otra_Serie_Compras' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Recibir_Albaranes_De_Otra_Serie_ComprasColumn) = value
            End Set
        End Property

        Public Property Nombre_Empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Nombre_EmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Empresa' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Nombre_EmpresaColumn) = value
            End Set
        End Property

        Public Property Nombre_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.Nombre_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Comercial' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.DireccionColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.PoblacionColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.NifColumn) = value
            End Set
        End Property

        Public Property Telefonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesV2.TelefonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefonos' in table 'SeriesV2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesV2.TelefonosColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableSeriesV2.DescripcionColumn)
        End Function

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableSeriesV2.PoblacionColumn)
        End Function
    End Class

    Public Class SeriesV2RowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As SeriesV2Row

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As SeriesV2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As SeriesV2Row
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
