Option Strict Off
Option Explicit On

' Typed DataSet DsInformesAutomaticos: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsInformesAutomaticos
    Inherits Global.System.Data.DataSet

    Private tableInformes_Automaticos As Informes_AutomaticosDataTable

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
    Public ReadOnly Property Informes_Automaticos() As Informes_AutomaticosDataTable
        Get
            Return Me.tableInformes_Automaticos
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
        Dim cln As DsInformesAutomaticos = CType(MyBase.Clone,DsInformesAutomaticos)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableInformes_Automaticos = CType(MyBase.Tables("Informes_Automaticos"),Informes_AutomaticosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableInformes_Automaticos) Is Nothing) Then
                Me.tableInformes_Automaticos.InitVars
            End If
        End If
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsInformesAutomaticos"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsInformesAutomaticos.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableInformes_Automaticos = New Informes_AutomaticosDataTable()
        MyBase.Tables.Add(Me.tableInformes_Automaticos)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub Informes_AutomaticosRowChangeEventHandler(ByVal sender As Object, ByVal e As Informes_AutomaticosRowChangeEvent)

    Partial Public Class Informes_AutomaticosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Informes_AutomaticosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnApuntes_Caja As Global.System.Data.DataColumn

        Private columnTickets_Barra As Global.System.Data.DataColumn

        Private columnTickets_Mesas As Global.System.Data.DataColumn

        Private columnFacturas_Albaranes As Global.System.Data.DataColumn

        Private columnTotal_Ventas As Global.System.Data.DataColumn

        Private columnDepartamentos_Venta As Global.System.Data.DataColumn

        Private columnDepartamentos_Personal As Global.System.Data.DataColumn

        Private columnDepartamentos_General As Global.System.Data.DataColumn

        Private columnArticulos_Venta As Global.System.Data.DataColumn

        Private columnArticulos_Personal As Global.System.Data.DataColumn

        Private columnArticulos_General As Global.System.Data.DataColumn

        Private columnArti_Depar_Venta As Global.System.Data.DataColumn

        Private columnArti_Depar_Personal As Global.System.Data.DataColumn

        Private columnArti_Depar_General As Global.System.Data.DataColumn

        Private columnComisiones As Global.System.Data.DataColumn

        Private columnComisiones_Articulos As Global.System.Data.DataColumn

        Private columnABC_Articulos As Global.System.Data.DataColumn

        Private columnArticulos_Empleados As Global.System.Data.DataColumn

        Private columnEmpleados As Global.System.Data.DataColumn

        Private columnCombinados As Global.System.Data.DataColumn

        Private columnArqueo_Caja As Global.System.Data.DataColumn

        Private columnAbonos As Global.System.Data.DataColumn

        Private columnAnulaciones As Global.System.Data.DataColumn

        Private columnAnulaciones_Mesas As Global.System.Data.DataColumn

        Private columnMesas_Salones As Global.System.Data.DataColumn

        Private columnInvitaciones_Mesas As Global.System.Data.DataColumn

        Private columnInvitaciones As Global.System.Data.DataColumn

        Private columnPersonal As Global.System.Data.DataColumn

        Private columnPropinas As Global.System.Data.DataColumn

        Private columnMenus As Global.System.Data.DataColumn

        Private columnFastFood As Global.System.Data.DataColumn

        Private columnSuplementos As Global.System.Data.DataColumn

        Private columnDocumentos_Empleados As Global.System.Data.DataColumn

        Private columnHoras As Global.System.Data.DataColumn

        Private columnCajon As Global.System.Data.DataColumn

        Private columnCaja_Por_Conceptos As Global.System.Data.DataColumn

        Private columnFacturas_Rectificativas As Global.System.Data.DataColumn

        Private columnResumen_Diario As Global.System.Data.DataColumn

        Private columnAlbaranes As Global.System.Data.DataColumn

        Private columnCaja_Fra_Detallado As Global.System.Data.DataColumn

        Private columnAbonos_Documentos As Global.System.Data.DataColumn

        Private columnDescuentos As Global.System.Data.DataColumn

        Private columnDescuentos_Articulos As Global.System.Data.DataColumn

        Private columnArticulos_Horas As Global.System.Data.DataColumn

        Private columnDetalle_Horas As Global.System.Data.DataColumn

        Private columnAgrupacion_Articulos As Global.System.Data.DataColumn

        Private columnDocumentos_Pendientes As Global.System.Data.DataColumn

        Private columnDocumentos_Empleados_Resumido As Global.System.Data.DataColumn

        Private columnEntradas As Global.System.Data.DataColumn

        Private columnConsumiciones As Global.System.Data.DataColumn

        Private columnPlus_Productos_Servicios As Global.System.Data.DataColumn

        Private columnDetalle_PlusTyc As Global.System.Data.DataColumn

        Private columnSeguimiento_Articulos As Global.System.Data.DataColumn

        Private columnDesglose_Articulos As Global.System.Data.DataColumn

        Private columnAperturas_Cajon_Detallado As Global.System.Data.DataColumn

        Private columnTotalVentas As Global.System.Data.DataColumn

        Private columnCajaTerminales As Global.System.Data.DataColumn

        Private columnProporciones As Global.System.Data.DataColumn

        Private columnMargenes As Global.System.Data.DataColumn

        Private columnArticulos_Salones As Global.System.Data.DataColumn

        Private columnLiquidacion As Global.System.Data.DataColumn

        Private columnRepartidores As Global.System.Data.DataColumn

        Private columnCallesZonas As Global.System.Data.DataColumn

        Private columnInvitacionesMotivos As Global.System.Data.DataColumn

        Private columnInvitacionesMotivosAgrupado As Global.System.Data.DataColumn

        Private columnProductos_Servicios As Global.System.Data.DataColumn

        Private columnDepartamentos_Empleados As Global.System.Data.DataColumn

        Private columnPacks As Global.System.Data.DataColumn

        Private columnDiferenciaPrecio As Global.System.Data.DataColumn

        Private columnComisiones_Repartidor As Global.System.Data.DataColumn

        Private columnComisiones_Articulos_Repartidor As Global.System.Data.DataColumn

        Private columnTraspasos As Global.System.Data.DataColumn

        Private columnTraspasos_Mesas As Global.System.Data.DataColumn

        Private columnLineasDetalladas_CajonAut As Global.System.Data.DataColumn

        Private columnArqueoCaja_ConCajon As Global.System.Data.DataColumn

        Private columnEmpleados_Cierres As Global.System.Data.DataColumn

        Private columnDocumentosConComprobante As Global.System.Data.DataColumn

        Private columnOpciones As Global.System.Data.DataColumn

        Private columnNuevosInformes As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Informes_Automaticos"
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

        Public ReadOnly Property Apuntes_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApuntes_Caja
            End Get
        End Property

        Public ReadOnly Property Tickets_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickets_Barra
            End Get
        End Property

        Public ReadOnly Property Tickets_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTickets_Mesas
            End Get
        End Property

        Public ReadOnly Property Facturas_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturas_Albaranes
            End Get
        End Property

        Public ReadOnly Property Total_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas
            End Get
        End Property

        Public ReadOnly Property Departamentos_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_Venta
            End Get
        End Property

        Public ReadOnly Property Departamentos_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_Personal
            End Get
        End Property

        Public ReadOnly Property Departamentos_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_General
            End Get
        End Property

        Public ReadOnly Property Articulos_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos_Venta
            End Get
        End Property

        Public ReadOnly Property Articulos_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos_Personal
            End Get
        End Property

        Public ReadOnly Property Articulos_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos_General
            End Get
        End Property

        Public ReadOnly Property Arti_Depar_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArti_Depar_Venta
            End Get
        End Property

        Public ReadOnly Property Arti_Depar_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArti_Depar_Personal
            End Get
        End Property

        Public ReadOnly Property Arti_Depar_GeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArti_Depar_General
            End Get
        End Property

        Public ReadOnly Property ComisionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones
            End Get
        End Property

        Public ReadOnly Property Comisiones_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones_Articulos
            End Get
        End Property

        Public ReadOnly Property ABC_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnABC_Articulos
            End Get
        End Property

        Public ReadOnly Property Articulos_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos_Empleados
            End Get
        End Property

        Public ReadOnly Property EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleados
            End Get
        End Property

        Public ReadOnly Property CombinadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCombinados
            End Get
        End Property

        Public ReadOnly Property Arqueo_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArqueo_Caja
            End Get
        End Property

        Public ReadOnly Property AbonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbonos
            End Get
        End Property

        Public ReadOnly Property AnulacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulaciones
            End Get
        End Property

        Public ReadOnly Property Anulaciones_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnulaciones_Mesas
            End Get
        End Property

        Public ReadOnly Property Mesas_SalonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMesas_Salones
            End Get
        End Property

        Public ReadOnly Property Invitaciones_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitaciones_Mesas
            End Get
        End Property

        Public ReadOnly Property InvitacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitaciones
            End Get
        End Property

        Public ReadOnly Property PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonal
            End Get
        End Property

        Public ReadOnly Property PropinasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPropinas
            End Get
        End Property

        Public ReadOnly Property MenusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMenus
            End Get
        End Property

        Public ReadOnly Property FastFoodColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFastFood
            End Get
        End Property

        Public ReadOnly Property SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuplementos
            End Get
        End Property

        Public ReadOnly Property Documentos_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentos_Empleados
            End Get
        End Property

        Public ReadOnly Property HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoras
            End Get
        End Property

        Public ReadOnly Property CajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCajon
            End Get
        End Property

        Public ReadOnly Property Caja_Por_ConceptosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaja_Por_Conceptos
            End Get
        End Property

        Public ReadOnly Property Facturas_RectificativasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturas_Rectificativas
            End Get
        End Property

        Public ReadOnly Property Resumen_DiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResumen_Diario
            End Get
        End Property

        Public ReadOnly Property AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranes
            End Get
        End Property

        Public ReadOnly Property Caja_Fra_DetalladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaja_Fra_Detallado
            End Get
        End Property

        Public ReadOnly Property Abonos_DocumentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbonos_Documentos
            End Get
        End Property

        Public ReadOnly Property DescuentosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuentos
            End Get
        End Property

        Public ReadOnly Property Descuentos_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuentos_Articulos
            End Get
        End Property

        Public ReadOnly Property Articulos_HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos_Horas
            End Get
        End Property

        Public ReadOnly Property Detalle_HorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetalle_Horas
            End Get
        End Property

        Public ReadOnly Property Agrupacion_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgrupacion_Articulos
            End Get
        End Property

        Public ReadOnly Property Documentos_PendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentos_Pendientes
            End Get
        End Property

        Public ReadOnly Property Documentos_Empleados_ResumidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentos_Empleados_Resumido
            End Get
        End Property

        Public ReadOnly Property EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradas
            End Get
        End Property

        Public ReadOnly Property ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConsumiciones
            End Get
        End Property

        Public ReadOnly Property Plus_Productos_ServiciosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlus_Productos_Servicios
            End Get
        End Property

        Public ReadOnly Property Detalle_PlusTycColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetalle_PlusTyc
            End Get
        End Property

        Public ReadOnly Property Seguimiento_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeguimiento_Articulos
            End Get
        End Property

        Public ReadOnly Property Desglose_ArticulosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesglose_Articulos
            End Get
        End Property

        Public ReadOnly Property Aperturas_Cajon_DetalladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAperturas_Cajon_Detallado
            End Get
        End Property

        Public ReadOnly Property TotalVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalVentas
            End Get
        End Property

        Public ReadOnly Property CajaTerminalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCajaTerminales
            End Get
        End Property

        Public ReadOnly Property ProporcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProporciones
            End Get
        End Property

        Public ReadOnly Property MargenesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargenes
            End Get
        End Property

        Public ReadOnly Property Articulos_SalonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulos_Salones
            End Get
        End Property

        Public ReadOnly Property LiquidacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiquidacion
            End Get
        End Property

        Public ReadOnly Property RepartidoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepartidores
            End Get
        End Property

        Public ReadOnly Property CallesZonasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCallesZonas
            End Get
        End Property

        Public ReadOnly Property InvitacionesMotivosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacionesMotivos
            End Get
        End Property

        Public ReadOnly Property InvitacionesMotivosAgrupadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvitacionesMotivosAgrupado
            End Get
        End Property

        Public ReadOnly Property Productos_ServiciosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductos_Servicios
            End Get
        End Property

        Public ReadOnly Property Departamentos_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartamentos_Empleados
            End Get
        End Property

        Public ReadOnly Property PacksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPacks
            End Get
        End Property

        Public ReadOnly Property DiferenciaPrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiferenciaPrecio
            End Get
        End Property

        Public ReadOnly Property Comisiones_RepartidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones_Repartidor
            End Get
        End Property

        Public ReadOnly Property Comisiones_Articulos_RepartidorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComisiones_Articulos_Repartidor
            End Get
        End Property

        Public ReadOnly Property TraspasosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasos
            End Get
        End Property

        Public ReadOnly Property Traspasos_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTraspasos_Mesas
            End Get
        End Property

        Public ReadOnly Property LineasDetalladas_CajonAutColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineasDetalladas_CajonAut
            End Get
        End Property

        Public ReadOnly Property ArqueoCaja_ConCajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArqueoCaja_ConCajon
            End Get
        End Property

        Public ReadOnly Property Empleados_CierresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleados_Cierres
            End Get
        End Property

        Public ReadOnly Property DocumentosConComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDocumentosConComprobante
            End Get
        End Property

        Public ReadOnly Property OpcionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpciones
            End Get
        End Property

        Public ReadOnly Property NuevosInformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNuevosInformes
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Informes_AutomaticosRow
            Get
                Return CType(Me.Rows(index),Informes_AutomaticosRow)
            End Get
        End Property

        Public Event Informes_AutomaticosRowChanging As Informes_AutomaticosRowChangeEventHandler

        Public Event Informes_AutomaticosRowChanged As Informes_AutomaticosRowChangeEventHandler

        Public Event Informes_AutomaticosRowDeleting As Informes_AutomaticosRowChangeEventHandler

        Public Event Informes_AutomaticosRowDeleted As Informes_AutomaticosRowChangeEventHandler

        Public Overloads Sub AddInformes_AutomaticosRow(ByVal row As Informes_AutomaticosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddInformes_AutomaticosRow(ByVal Codigo As Decimal, ByVal Apuntes_Caja As Boolean, ByVal Tickets_Barra As Boolean, ByVal Tickets_Mesas As Boolean, ByVal Facturas_Albaranes As Boolean, ByVal Total_Ventas As Boolean, ByVal Departamentos_Venta As Boolean, ByVal Departamentos_Personal As Boolean, ByVal Departamentos_General As Boolean, ByVal Articulos_Venta As Boolean, ByVal Articulos_Personal As Boolean, ByVal Articulos_General As Boolean, ByVal Arti_Depar_Venta As Boolean, ByVal Arti_Depar_Personal As Boolean, ByVal Arti_Depar_General As Boolean, ByVal Comisiones As Boolean, ByVal Comisiones_Articulos As Boolean, ByVal ABC_Articulos As Boolean, ByVal Articulos_Empleados As Boolean, ByVal Empleados As Boolean, ByVal Combinados As Boolean, ByVal Arqueo_Caja As Boolean, ByVal Abonos As Boolean, ByVal Anulaciones As Boolean, ByVal Anulaciones_Mesas As Boolean, ByVal Mesas_Salones As Boolean, ByVal Invitaciones_Mesas As Boolean, ByVal Invitaciones As Boolean, ByVal Personal As Boolean, ByVal Propinas As Boolean, ByVal Menus As Boolean, ByVal FastFood As Boolean, ByVal Suplementos As Boolean, ByVal Documentos_Empleados As Boolean, ByVal Horas As Boolean, ByVal Cajon As Boolean, ByVal Caja_Por_Conceptos As Boolean, ByVal Facturas_Rectificativas As Boolean, ByVal Resumen_Diario As Boolean, ByVal Albaranes As Boolean, ByVal Caja_Fra_Detallado As Boolean, ByVal Abonos_Documentos As Boolean, ByVal Descuentos As Boolean, ByVal Descuentos_Articulos As Boolean, ByVal Articulos_Horas As Boolean, ByVal Detalle_Horas As Boolean, ByVal Agrupacion_Articulos As Boolean, ByVal Documentos_Pendientes As Boolean, ByVal Documentos_Empleados_Resumido As Boolean, ByVal Entradas As Boolean, ByVal Consumiciones As Boolean, ByVal Plus_Productos_Servicios As Boolean, ByVal Detalle_PlusTyc As Boolean, ByVal Seguimiento_Articulos As Boolean, ByVal Desglose_Articulos As Boolean, ByVal Aperturas_Cajon_Detallado As Boolean, ByVal TotalVentas As Boolean, ByVal CajaTerminales As Boolean, ByVal Proporciones As Boolean, ByVal Margenes As Boolean, ByVal Articulos_Salones As Boolean, ByVal Liquidacion As Boolean, ByVal Repartidores As Boolean, ByVal CallesZonas As Boolean, ByVal InvitacionesMotivos As Boolean, ByVal InvitacionesMotivosAgrupado As Boolean, ByVal Productos_Servicios As Boolean, ByVal Departamentos_Empleados As Boolean, ByVal Packs As Boolean, ByVal DiferenciaPrecio As Boolean, ByVal Comisiones_Repartidor As Boolean, ByVal Comisiones_Articulos_Repartidor As Boolean, ByVal Traspasos As Boolean, ByVal Traspasos_Mesas As Boolean, ByVal LineasDetalladas_CajonAut As Boolean, ByVal ArqueoCaja_ConCajon As Boolean, ByVal Empleados_Cierres As Boolean, ByVal DocumentosConComprobante As Boolean, ByVal Opciones As Integer, ByVal NuevosInformes As String) As Informes_AutomaticosRow
            Dim rowInformes_AutomaticosRow As Informes_AutomaticosRow = CType(Me.NewRow,Informes_AutomaticosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Apuntes_Caja, Tickets_Barra, Tickets_Mesas, Facturas_Albaranes, Total_Ventas, Departamentos_Venta, Departamentos_Personal, Departamentos_General, Articulos_Venta, Articulos_Personal, Articulos_General, Arti_Depar_Venta, Arti_Depar_Personal, Arti_Depar_General, Comisiones, Comisiones_Articulos, ABC_Articulos, Articulos_Empleados, Empleados, Combinados, Arqueo_Caja, Abonos, Anulaciones, Anulaciones_Mesas, Mesas_Salones, Invitaciones_Mesas, Invitaciones, Personal, Propinas, Menus, FastFood, Suplementos, Documentos_Empleados, Horas, Cajon, Caja_Por_Conceptos, Facturas_Rectificativas, Resumen_Diario, Albaranes, Caja_Fra_Detallado, Abonos_Documentos, Descuentos, Descuentos_Articulos, Articulos_Horas, Detalle_Horas, Agrupacion_Articulos, Documentos_Pendientes, Documentos_Empleados_Resumido, Entradas, Consumiciones, Plus_Productos_Servicios, Detalle_PlusTyc, Seguimiento_Articulos, Desglose_Articulos, Aperturas_Cajon_Detallado, TotalVentas, CajaTerminales, Proporciones, Margenes, Articulos_Salones, Liquidacion, Repartidores, CallesZonas, InvitacionesMotivos, InvitacionesMotivosAgrupado, Productos_Servicios, Departamentos_Empleados, Packs, DiferenciaPrecio, Comisiones_Repartidor, Comisiones_Articulos_Repartidor, Traspasos, Traspasos_Mesas, LineasDetalladas_CajonAut, ArqueoCaja_ConCajon, Empleados_Cierres, DocumentosConComprobante, Opciones, NuevosInformes}
            rowInformes_AutomaticosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInformes_AutomaticosRow)
            Return rowInformes_AutomaticosRow
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Informes_AutomaticosDataTable = CType(MyBase.Clone,Informes_AutomaticosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Informes_AutomaticosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnApuntes_Caja = MyBase.Columns("Apuntes_Caja")
            Me.columnTickets_Barra = MyBase.Columns("Tickets_Barra")
            Me.columnTickets_Mesas = MyBase.Columns("Tickets_Mesas")
            Me.columnFacturas_Albaranes = MyBase.Columns("Facturas_Albaranes")
            Me.columnTotal_Ventas = MyBase.Columns("Total_Ventas")
            Me.columnDepartamentos_Venta = MyBase.Columns("Departamentos_Venta")
            Me.columnDepartamentos_Personal = MyBase.Columns("Departamentos_Personal")
            Me.columnDepartamentos_General = MyBase.Columns("Departamentos_General")
            Me.columnArticulos_Venta = MyBase.Columns("Articulos_Venta")
            Me.columnArticulos_Personal = MyBase.Columns("Articulos_Personal")
            Me.columnArticulos_General = MyBase.Columns("Articulos_General")
            Me.columnArti_Depar_Venta = MyBase.Columns("Arti_Depar_Venta")
            Me.columnArti_Depar_Personal = MyBase.Columns("Arti_Depar_Personal")
            Me.columnArti_Depar_General = MyBase.Columns("Arti_Depar_General")
            Me.columnComisiones = MyBase.Columns("Comisiones")
            Me.columnComisiones_Articulos = MyBase.Columns("Comisiones_Articulos")
            Me.columnABC_Articulos = MyBase.Columns("ABC_Articulos")
            Me.columnArticulos_Empleados = MyBase.Columns("Articulos_Empleados")
            Me.columnEmpleados = MyBase.Columns("Empleados")
            Me.columnCombinados = MyBase.Columns("Combinados")
            Me.columnArqueo_Caja = MyBase.Columns("Arqueo_Caja")
            Me.columnAbonos = MyBase.Columns("Abonos")
            Me.columnAnulaciones = MyBase.Columns("Anulaciones")
            Me.columnAnulaciones_Mesas = MyBase.Columns("Anulaciones_Mesas")
            Me.columnMesas_Salones = MyBase.Columns("Mesas_Salones")
            Me.columnInvitaciones_Mesas = MyBase.Columns("Invitaciones_Mesas")
            Me.columnInvitaciones = MyBase.Columns("Invitaciones")
            Me.columnPersonal = MyBase.Columns("Personal")
            Me.columnPropinas = MyBase.Columns("Propinas")
            Me.columnMenus = MyBase.Columns("Menus")
            Me.columnFastFood = MyBase.Columns("FastFood")
            Me.columnSuplementos = MyBase.Columns("Suplementos")
            Me.columnDocumentos_Empleados = MyBase.Columns("Documentos_Empleados")
            Me.columnHoras = MyBase.Columns("Horas")
            Me.columnCajon = MyBase.Columns("Cajon")
            Me.columnCaja_Por_Conceptos = MyBase.Columns("Caja_Por_Conceptos")
            Me.columnFacturas_Rectificativas = MyBase.Columns("Facturas_Rectificativas")
            Me.columnResumen_Diario = MyBase.Columns("Resumen_Diario")
            Me.columnAlbaranes = MyBase.Columns("Albaranes")
            Me.columnCaja_Fra_Detallado = MyBase.Columns("Caja_Fra_Detallado")
            Me.columnAbonos_Documentos = MyBase.Columns("Abonos_Documentos")
            Me.columnDescuentos = MyBase.Columns("Descuentos")
            Me.columnDescuentos_Articulos = MyBase.Columns("Descuentos_Articulos")
            Me.columnArticulos_Horas = MyBase.Columns("Articulos_Horas")
            Me.columnDetalle_Horas = MyBase.Columns("Detalle_Horas")
            Me.columnAgrupacion_Articulos = MyBase.Columns("Agrupacion_Articulos")
            Me.columnDocumentos_Pendientes = MyBase.Columns("Documentos_Pendientes")
            Me.columnDocumentos_Empleados_Resumido = MyBase.Columns("Documentos_Empleados_Resumido")
            Me.columnEntradas = MyBase.Columns("Entradas")
            Me.columnConsumiciones = MyBase.Columns("Consumiciones")
            Me.columnPlus_Productos_Servicios = MyBase.Columns("Plus_Productos_Servicios")
            Me.columnDetalle_PlusTyc = MyBase.Columns("Detalle_PlusTyc")
            Me.columnSeguimiento_Articulos = MyBase.Columns("Seguimiento_Articulos")
            Me.columnDesglose_Articulos = MyBase.Columns("Desglose_Articulos")
            Me.columnAperturas_Cajon_Detallado = MyBase.Columns("Aperturas_Cajon_Detallado")
            Me.columnTotalVentas = MyBase.Columns("TotalVentas")
            Me.columnCajaTerminales = MyBase.Columns("CajaTerminales")
            Me.columnProporciones = MyBase.Columns("Proporciones")
            Me.columnMargenes = MyBase.Columns("Margenes")
            Me.columnArticulos_Salones = MyBase.Columns("Articulos_Salones")
            Me.columnLiquidacion = MyBase.Columns("Liquidacion")
            Me.columnRepartidores = MyBase.Columns("Repartidores")
            Me.columnCallesZonas = MyBase.Columns("CallesZonas")
            Me.columnInvitacionesMotivos = MyBase.Columns("InvitacionesMotivos")
            Me.columnInvitacionesMotivosAgrupado = MyBase.Columns("InvitacionesMotivosAgrupado")
            Me.columnProductos_Servicios = MyBase.Columns("Productos_Servicios")
            Me.columnDepartamentos_Empleados = MyBase.Columns("Departamentos_Empleados")
            Me.columnPacks = MyBase.Columns("Packs")
            Me.columnDiferenciaPrecio = MyBase.Columns("DiferenciaPrecio")
            Me.columnComisiones_Repartidor = MyBase.Columns("Comisiones_Repartidor")
            Me.columnComisiones_Articulos_Repartidor = MyBase.Columns("Comisiones_Articulos_Repartidor")
            Me.columnTraspasos = MyBase.Columns("Traspasos")
            Me.columnTraspasos_Mesas = MyBase.Columns("Traspasos_Mesas")
            Me.columnLineasDetalladas_CajonAut = MyBase.Columns("LineasDetalladas_CajonAut")
            Me.columnArqueoCaja_ConCajon = MyBase.Columns("ArqueoCaja_ConCajon")
            Me.columnEmpleados_Cierres = MyBase.Columns("Empleados_Cierres")
            Me.columnDocumentosConComprobante = MyBase.Columns("DocumentosConComprobante")
            Me.columnOpciones = MyBase.Columns("Opciones")
            Me.columnNuevosInformes = MyBase.Columns("NuevosInformes")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnApuntes_Caja = New Global.System.Data.DataColumn("Apuntes_Caja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApuntes_Caja)
            Me.columnTickets_Barra = New Global.System.Data.DataColumn("Tickets_Barra", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickets_Barra)
            Me.columnTickets_Mesas = New Global.System.Data.DataColumn("Tickets_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTickets_Mesas)
            Me.columnFacturas_Albaranes = New Global.System.Data.DataColumn("Facturas_Albaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturas_Albaranes)
            Me.columnTotal_Ventas = New Global.System.Data.DataColumn("Total_Ventas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal_Ventas)
            Me.columnDepartamentos_Venta = New Global.System.Data.DataColumn("Departamentos_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_Venta)
            Me.columnDepartamentos_Personal = New Global.System.Data.DataColumn("Departamentos_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_Personal)
            Me.columnDepartamentos_General = New Global.System.Data.DataColumn("Departamentos_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_General)
            Me.columnArticulos_Venta = New Global.System.Data.DataColumn("Articulos_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos_Venta)
            Me.columnArticulos_Personal = New Global.System.Data.DataColumn("Articulos_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos_Personal)
            Me.columnArticulos_General = New Global.System.Data.DataColumn("Articulos_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos_General)
            Me.columnArti_Depar_Venta = New Global.System.Data.DataColumn("Arti_Depar_Venta", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArti_Depar_Venta)
            Me.columnArti_Depar_Personal = New Global.System.Data.DataColumn("Arti_Depar_Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArti_Depar_Personal)
            Me.columnArti_Depar_General = New Global.System.Data.DataColumn("Arti_Depar_General", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArti_Depar_General)
            Me.columnComisiones = New Global.System.Data.DataColumn("Comisiones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones)
            Me.columnComisiones_Articulos = New Global.System.Data.DataColumn("Comisiones_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones_Articulos)
            Me.columnABC_Articulos = New Global.System.Data.DataColumn("ABC_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnABC_Articulos)
            Me.columnArticulos_Empleados = New Global.System.Data.DataColumn("Articulos_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos_Empleados)
            Me.columnEmpleados = New Global.System.Data.DataColumn("Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleados)
            Me.columnCombinados = New Global.System.Data.DataColumn("Combinados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCombinados)
            Me.columnArqueo_Caja = New Global.System.Data.DataColumn("Arqueo_Caja", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArqueo_Caja)
            Me.columnAbonos = New Global.System.Data.DataColumn("Abonos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbonos)
            Me.columnAnulaciones = New Global.System.Data.DataColumn("Anulaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulaciones)
            Me.columnAnulaciones_Mesas = New Global.System.Data.DataColumn("Anulaciones_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnulaciones_Mesas)
            Me.columnMesas_Salones = New Global.System.Data.DataColumn("Mesas_Salones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMesas_Salones)
            Me.columnInvitaciones_Mesas = New Global.System.Data.DataColumn("Invitaciones_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitaciones_Mesas)
            Me.columnInvitaciones = New Global.System.Data.DataColumn("Invitaciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitaciones)
            Me.columnPersonal = New Global.System.Data.DataColumn("Personal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonal)
            Me.columnPropinas = New Global.System.Data.DataColumn("Propinas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPropinas)
            Me.columnMenus = New Global.System.Data.DataColumn("Menus", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMenus)
            Me.columnFastFood = New Global.System.Data.DataColumn("FastFood", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFastFood)
            Me.columnSuplementos = New Global.System.Data.DataColumn("Suplementos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuplementos)
            Me.columnDocumentos_Empleados = New Global.System.Data.DataColumn("Documentos_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentos_Empleados)
            Me.columnHoras = New Global.System.Data.DataColumn("Horas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoras)
            Me.columnCajon = New Global.System.Data.DataColumn("Cajon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCajon)
            Me.columnCaja_Por_Conceptos = New Global.System.Data.DataColumn("Caja_Por_Conceptos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaja_Por_Conceptos)
            Me.columnFacturas_Rectificativas = New Global.System.Data.DataColumn("Facturas_Rectificativas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacturas_Rectificativas)
            Me.columnResumen_Diario = New Global.System.Data.DataColumn("Resumen_Diario", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResumen_Diario)
            Me.columnAlbaranes = New Global.System.Data.DataColumn("Albaranes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlbaranes)
            Me.columnCaja_Fra_Detallado = New Global.System.Data.DataColumn("Caja_Fra_Detallado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaja_Fra_Detallado)
            Me.columnAbonos_Documentos = New Global.System.Data.DataColumn("Abonos_Documentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbonos_Documentos)
            Me.columnDescuentos = New Global.System.Data.DataColumn("Descuentos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentos)
            Me.columnDescuentos_Articulos = New Global.System.Data.DataColumn("Descuentos_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescuentos_Articulos)
            Me.columnArticulos_Horas = New Global.System.Data.DataColumn("Articulos_Horas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos_Horas)
            Me.columnDetalle_Horas = New Global.System.Data.DataColumn("Detalle_Horas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetalle_Horas)
            Me.columnAgrupacion_Articulos = New Global.System.Data.DataColumn("Agrupacion_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgrupacion_Articulos)
            Me.columnDocumentos_Pendientes = New Global.System.Data.DataColumn("Documentos_Pendientes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentos_Pendientes)
            Me.columnDocumentos_Empleados_Resumido = New Global.System.Data.DataColumn("Documentos_Empleados_Resumido", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentos_Empleados_Resumido)
            Me.columnEntradas = New Global.System.Data.DataColumn("Entradas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntradas)
            Me.columnConsumiciones = New Global.System.Data.DataColumn("Consumiciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConsumiciones)
            Me.columnPlus_Productos_Servicios = New Global.System.Data.DataColumn("Plus_Productos_Servicios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlus_Productos_Servicios)
            Me.columnDetalle_PlusTyc = New Global.System.Data.DataColumn("Detalle_PlusTyc", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetalle_PlusTyc)
            Me.columnSeguimiento_Articulos = New Global.System.Data.DataColumn("Seguimiento_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeguimiento_Articulos)
            Me.columnDesglose_Articulos = New Global.System.Data.DataColumn("Desglose_Articulos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesglose_Articulos)
            Me.columnAperturas_Cajon_Detallado = New Global.System.Data.DataColumn("Aperturas_Cajon_Detallado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAperturas_Cajon_Detallado)
            Me.columnTotalVentas = New Global.System.Data.DataColumn("TotalVentas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalVentas)
            Me.columnCajaTerminales = New Global.System.Data.DataColumn("CajaTerminales", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCajaTerminales)
            Me.columnProporciones = New Global.System.Data.DataColumn("Proporciones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProporciones)
            Me.columnMargenes = New Global.System.Data.DataColumn("Margenes", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargenes)
            Me.columnArticulos_Salones = New Global.System.Data.DataColumn("Articulos_Salones", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulos_Salones)
            Me.columnLiquidacion = New Global.System.Data.DataColumn("Liquidacion", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLiquidacion)
            Me.columnRepartidores = New Global.System.Data.DataColumn("Repartidores", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRepartidores)
            Me.columnCallesZonas = New Global.System.Data.DataColumn("CallesZonas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCallesZonas)
            Me.columnInvitacionesMotivos = New Global.System.Data.DataColumn("InvitacionesMotivos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacionesMotivos)
            Me.columnInvitacionesMotivosAgrupado = New Global.System.Data.DataColumn("InvitacionesMotivosAgrupado", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvitacionesMotivosAgrupado)
            Me.columnProductos_Servicios = New Global.System.Data.DataColumn("Productos_Servicios", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductos_Servicios)
            Me.columnDepartamentos_Empleados = New Global.System.Data.DataColumn("Departamentos_Empleados", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartamentos_Empleados)
            Me.columnPacks = New Global.System.Data.DataColumn("Packs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPacks)
            Me.columnDiferenciaPrecio = New Global.System.Data.DataColumn("DiferenciaPrecio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiferenciaPrecio)
            Me.columnComisiones_Repartidor = New Global.System.Data.DataColumn("Comisiones_Repartidor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones_Repartidor)
            Me.columnComisiones_Articulos_Repartidor = New Global.System.Data.DataColumn("Comisiones_Articulos_Repartidor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComisiones_Articulos_Repartidor)
            Me.columnTraspasos = New Global.System.Data.DataColumn("Traspasos", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasos)
            Me.columnTraspasos_Mesas = New Global.System.Data.DataColumn("Traspasos_Mesas", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTraspasos_Mesas)
            Me.columnLineasDetalladas_CajonAut = New Global.System.Data.DataColumn("LineasDetalladas_CajonAut", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineasDetalladas_CajonAut)
            Me.columnArqueoCaja_ConCajon = New Global.System.Data.DataColumn("ArqueoCaja_ConCajon", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArqueoCaja_ConCajon)
            Me.columnEmpleados_Cierres = New Global.System.Data.DataColumn("Empleados_Cierres", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleados_Cierres)
            Me.columnDocumentosConComprobante = New Global.System.Data.DataColumn("DocumentosConComprobante", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDocumentosConComprobante)
            Me.columnOpciones = New Global.System.Data.DataColumn("Opciones", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpciones)
            Me.columnNuevosInformes = New Global.System.Data.DataColumn("NuevosInformes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNuevosInformes)
        End Sub

        Public Function NewInformes_AutomaticosRow() As Informes_AutomaticosRow
            Return CType(Me.NewRow,Informes_AutomaticosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Informes_AutomaticosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Informes_AutomaticosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Informes_AutomaticosRowChanged(Me, New Informes_AutomaticosRowChangeEvent(CType(e.Row,Informes_AutomaticosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Informes_AutomaticosRowChanging(Me, New Informes_AutomaticosRowChangeEvent(CType(e.Row,Informes_AutomaticosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Informes_AutomaticosRowDeleted(Me, New Informes_AutomaticosRowChangeEvent(CType(e.Row,Informes_AutomaticosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Informes_AutomaticosRowDeleting(Me, New Informes_AutomaticosRowChangeEvent(CType(e.Row,Informes_AutomaticosRow), e.Action))
        End Sub

        Public Sub RemoveInformes_AutomaticosRow(ByVal row As Informes_AutomaticosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Informes_AutomaticosRow
        Inherits Global.System.Data.DataRow

        Private tableInformes_Automaticos As Informes_AutomaticosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableInformes_Automaticos = CType(Me.Table,Informes_AutomaticosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.CodigoColumn) = value
            End Set
        End Property

        Public Property Apuntes_Caja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Apuntes_CajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apuntes_Caja' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Apuntes_CajaColumn) = value
            End Set
        End Property

        Public Property Tickets_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Tickets_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tickets_Barra' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Tickets_BarraColumn) = value
            End Set
        End Property

        Public Property Tickets_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Tickets_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tickets_Mesas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Tickets_MesasColumn) = value
            End Set
        End Property

        Public Property Facturas_Albaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Facturas_AlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturas_Albaranes' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Facturas_AlbaranesColumn) = value
            End Set
        End Property

        Public Property Total_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Total_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Total_VentasColumn) = value
            End Set
        End Property

        Public Property Departamentos_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Departamentos_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_Venta' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Departamentos_VentaColumn) = value
            End Set
        End Property

        Public Property Departamentos_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Departamentos_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_Personal' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Departamentos_PersonalColumn) = value
            End Set
        End Property

        Public Property Departamentos_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Departamentos_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_General' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Departamentos_GeneralColumn) = value
            End Set
        End Property

        Public Property Articulos_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Articulos_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos_Venta' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Articulos_VentaColumn) = value
            End Set
        End Property

        Public Property Articulos_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Articulos_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos_Personal' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Articulos_PersonalColumn) = value
            End Set
        End Property

        Public Property Articulos_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Articulos_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos_General' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Articulos_GeneralColumn) = value
            End Set
        End Property

        Public Property Arti_Depar_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Arti_Depar_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arti_Depar_Venta' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Arti_Depar_VentaColumn) = value
            End Set
        End Property

        Public Property Arti_Depar_Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Arti_Depar_PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arti_Depar_Personal' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Arti_Depar_PersonalColumn) = value
            End Set
        End Property

        Public Property Arti_Depar_General() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Arti_Depar_GeneralColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arti_Depar_General' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Arti_Depar_GeneralColumn) = value
            End Set
        End Property

        Public Property Comisiones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.ComisionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.ComisionesColumn) = value
            End Set
        End Property

        Public Property Comisiones_Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Comisiones_ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones_Articulos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Comisiones_ArticulosColumn) = value
            End Set
        End Property

        Public Property ABC_Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.ABC_ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ABC_Articulos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.ABC_ArticulosColumn) = value
            End Set
        End Property

        Public Property Articulos_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Articulos_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos_Empleados' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Articulos_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleados' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.EmpleadosColumn) = value
            End Set
        End Property

        Public Property Combinados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.CombinadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Combinados' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.CombinadosColumn) = value
            End Set
        End Property

        Public Property Arqueo_Caja() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Arqueo_CajaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Arqueo_Caja' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Arqueo_CajaColumn) = value
            End Set
        End Property

        Public Property Abonos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.AbonosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abonos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.AbonosColumn) = value
            End Set
        End Property

        Public Property Anulaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.AnulacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anulaciones' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.AnulacionesColumn) = value
            End Set
        End Property

        Public Property Anulaciones_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Anulaciones_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anulaciones_Mesas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Anulaciones_MesasColumn) = value
            End Set
        End Property

        Public Property Mesas_Salones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Mesas_SalonesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mesas_Salones' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Mesas_SalonesColumn) = value
            End Set
        End Property

        Public Property Invitaciones_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Invitaciones_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitaciones_Mesas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Invitaciones_MesasColumn) = value
            End Set
        End Property

        Public Property Invitaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.InvitacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Invitaciones' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.InvitacionesColumn) = value
            End Set
        End Property

        Public Property Personal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.PersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Personal' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.PersonalColumn) = value
            End Set
        End Property

        Public Property Propinas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.PropinasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Propinas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.PropinasColumn) = value
            End Set
        End Property

        Public Property Menus() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.MenusColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Menus' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.MenusColumn) = value
            End Set
        End Property

        Public Property FastFood() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.FastFoodColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FastFood' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.FastFoodColumn) = value
            End Set
        End Property

        Public Property Suplementos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.SuplementosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suplementos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.SuplementosColumn) = value
            End Set
        End Property

        Public Property Documentos_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Documentos_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Documentos_Empleados' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Documentos_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Horas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.HorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Horas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.HorasColumn) = value
            End Set
        End Property

        Public Property Cajon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.CajonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cajon' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.CajonColumn) = value
            End Set
        End Property

        Public Property Caja_Por_Conceptos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Caja_Por_ConceptosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caja_Por_Conceptos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Caja_Por_ConceptosColumn) = value
            End Set
        End Property

        Public Property Facturas_Rectificativas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Facturas_RectificativasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturas_Rectificativas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Facturas_RectificativasColumn) = value
            End Set
        End Property

        Public Property Resumen_Diario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Resumen_DiarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Resumen_Diario' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Resumen_DiarioColumn) = value
            End Set
        End Property

        Public Property Albaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.AlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Albaranes' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.AlbaranesColumn) = value
            End Set
        End Property

        Public Property Caja_Fra_Detallado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Caja_Fra_DetalladoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caja_Fra_Detallado' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Caja_Fra_DetalladoColumn) = value
            End Set
        End Property

        Public Property Abonos_Documentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Abonos_DocumentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Abonos_Documentos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Abonos_DocumentosColumn) = value
            End Set
        End Property

        Public Property Descuentos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.DescuentosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuentos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.DescuentosColumn) = value
            End Set
        End Property

        Public Property Descuentos_Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Descuentos_ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuentos_Articulos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Descuentos_ArticulosColumn) = value
            End Set
        End Property

        Public Property Articulos_Horas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Articulos_HorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos_Horas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Articulos_HorasColumn) = value
            End Set
        End Property

        Public Property Detalle_Horas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Detalle_HorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Detalle_Horas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Detalle_HorasColumn) = value
            End Set
        End Property

        Public Property Agrupacion_Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Agrupacion_ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Agrupacion_Articulos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Agrupacion_ArticulosColumn) = value
            End Set
        End Property

        Public Property Documentos_Pendientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Documentos_PendientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Documentos_Pendientes' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Documentos_PendientesColumn) = value
            End Set
        End Property

        Public Property Documentos_Empleados_Resumido() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Documentos_Empleados_ResumidoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Documentos_Empleados_Resumido' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Documentos_Empleados_ResumidoColumn) = value
            End Set
        End Property

        Public Property Entradas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.EntradasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entradas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.EntradasColumn) = value
            End Set
        End Property

        Public Property Consumiciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.ConsumicionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Consumiciones' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Plus_Productos_Servicios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Plus_Productos_ServiciosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plus_Productos_Servicios' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Plus_Productos_ServiciosColumn) = value
            End Set
        End Property

        Public Property Detalle_PlusTyc() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Detalle_PlusTycColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Detalle_PlusTyc' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Detalle_PlusTycColumn) = value
            End Set
        End Property

        Public Property Seguimiento_Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Seguimiento_ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seguimiento_Articulos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Seguimiento_ArticulosColumn) = value
            End Set
        End Property

        Public Property Desglose_Articulos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Desglose_ArticulosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desglose_Articulos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Desglose_ArticulosColumn) = value
            End Set
        End Property

        Public Property Aperturas_Cajon_Detallado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Aperturas_Cajon_DetalladoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aperturas_Cajon_Detallado' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Aperturas_Cajon_DetalladoColumn) = value
            End Set
        End Property

        Public Property TotalVentas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.TotalVentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalVentas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.TotalVentasColumn) = value
            End Set
        End Property

        Public Property CajaTerminales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.CajaTerminalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CajaTerminales' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.CajaTerminalesColumn) = value
            End Set
        End Property

        Public Property Proporciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.ProporcionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Proporciones' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.ProporcionesColumn) = value
            End Set
        End Property

        Public Property Margenes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.MargenesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Margenes' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.MargenesColumn) = value
            End Set
        End Property

        Public Property Articulos_Salones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Articulos_SalonesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulos_Salones' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Articulos_SalonesColumn) = value
            End Set
        End Property

        Public Property Liquidacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.LiquidacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Liquidacion' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.LiquidacionColumn) = value
            End Set
        End Property

        Public Property Repartidores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.RepartidoresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repartidores' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.RepartidoresColumn) = value
            End Set
        End Property

        Public Property CallesZonas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.CallesZonasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CallesZonas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.CallesZonasColumn) = value
            End Set
        End Property

        Public Property InvitacionesMotivos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.InvitacionesMotivosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvitacionesMotivos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.InvitacionesMotivosColumn) = value
            End Set
        End Property

        Public Property InvitacionesMotivosAgrupado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.InvitacionesMotivosAgrupadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvitacionesMotivosAgrupado' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.InvitacionesMotivosAgrupadoColumn) = value
            End Set
        End Property

        Public Property Productos_Servicios() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Productos_ServiciosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Productos_Servicios' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Productos_ServiciosColumn) = value
            End Set
        End Property

        Public Property Departamentos_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Departamentos_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Departamentos_Empleados' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Departamentos_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Packs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.PacksColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Packs' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.PacksColumn) = value
            End Set
        End Property

        Public Property DiferenciaPrecio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.DiferenciaPrecioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiferenciaPrecio' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.DiferenciaPrecioColumn) = value
            End Set
        End Property

        Public Property Comisiones_Repartidor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Comisiones_RepartidorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones_Repartidor' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Comisiones_RepartidorColumn) = value
            End Set
        End Property

        Public Property Comisiones_Articulos_Repartidor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Comisiones_Articulos_RepartidorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comisiones_Articulos_Repartidor' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Comisiones_Articulos_RepartidorColumn) = value
            End Set
        End Property

        Public Property Traspasos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.TraspasosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Traspasos' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.TraspasosColumn) = value
            End Set
        End Property

        Public Property Traspasos_Mesas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.Traspasos_MesasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Traspasos_Mesas' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.Traspasos_MesasColumn) = value
            End Set
        End Property

        Public Property LineasDetalladas_CajonAut() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.LineasDetalladas_CajonAutColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineasDetalladas_CajonAut' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.LineasDetalladas_CajonAutColumn) = value
            End Set
        End Property

        Public Property ArqueoCaja_ConCajon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.ArqueoCaja_ConCajonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArqueoCaja_ConCajon' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.ArqueoCaja_ConCajonColumn) = value
            End Set
        End Property

        Public Property DocumentosConComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.DocumentosConComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocumentosConComprobante' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.DocumentosConComprobanteColumn) = value
            End Set
        End Property

        Public Property Opciones() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableInformes_Automaticos.OpcionesColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opciones' in table 'Informes_Automaticos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInformes_Automaticos.OpcionesColumn) = value
            End Set
        End Property
    End Class

    Public Class Informes_AutomaticosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Informes_AutomaticosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Informes_AutomaticosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Informes_AutomaticosRow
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
