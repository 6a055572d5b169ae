Option Strict Off
Option Explicit On

' Typed DataSet DsClientes: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsClientes

    Private tableClientes As ClientesDataTable

    Private tableTpv_Clientes As Tpv_ClientesDataTable

    Private tableClientes_Delegaciones As Clientes_DelegacionesDataTable

    Private tableClientes_PersonasContacto As Clientes_PersonasContactoDataTable

    Private tableClientes_PreciosPactadosArticulos As Clientes_PreciosPactadosArticulosDataTable

    Private tableCliente_Empleados As Cliente_EmpleadosDataTable

    Private relationFK_Clientes_PreciosPactadosArticulos_Clientes As Global.System.Data.DataRelation

    Private relationFK_Clientes_PersonasContacto_Clientes As Global.System.Data.DataRelation

    Private relationFK_Clientes_Delegaciones_Clientes As Global.System.Data.DataRelation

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
    Public ReadOnly Property Clientes() As ClientesDataTable
        Get
            Return Me.tableClientes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tpv_Clientes() As Tpv_ClientesDataTable
        Get
            Return Me.tableTpv_Clientes
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clientes_Delegaciones() As Clientes_DelegacionesDataTable
        Get
            Return Me.tableClientes_Delegaciones
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clientes_PersonasContacto() As Clientes_PersonasContactoDataTable
        Get
            Return Me.tableClientes_PersonasContacto
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Clientes_PreciosPactadosArticulos() As Clientes_PreciosPactadosArticulosDataTable
        Get
            Return Me.tableClientes_PreciosPactadosArticulos
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cliente_Empleados() As Cliente_EmpleadosDataTable
        Get
            Return Me.tableCliente_Empleados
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
        Dim cln As DsClientes = CType(MyBase.Clone,DsClientes)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableClientes = CType(MyBase.Tables("Clientes"),ClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes) Is Nothing) Then
                Me.tableClientes.InitVars
            End If
        End If
        Me.tableTpv_Clientes = CType(MyBase.Tables("Tpv_Clientes"),Tpv_ClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTpv_Clientes) Is Nothing) Then
                Me.tableTpv_Clientes.InitVars
            End If
        End If
        Me.tableClientes_Delegaciones = CType(MyBase.Tables("Clientes_Delegaciones"),Clientes_DelegacionesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes_Delegaciones) Is Nothing) Then
                Me.tableClientes_Delegaciones.InitVars
            End If
        End If
        Me.tableClientes_PersonasContacto = CType(MyBase.Tables("Clientes_PersonasContacto"),Clientes_PersonasContactoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes_PersonasContacto) Is Nothing) Then
                Me.tableClientes_PersonasContacto.InitVars
            End If
        End If
        Me.tableClientes_PreciosPactadosArticulos = CType(MyBase.Tables("Clientes_PreciosPactadosArticulos"),Clientes_PreciosPactadosArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableClientes_PreciosPactadosArticulos) Is Nothing) Then
                Me.tableClientes_PreciosPactadosArticulos.InitVars
            End If
        End If
        Me.tableCliente_Empleados = CType(MyBase.Tables("Cliente_Empleados"),Cliente_EmpleadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCliente_Empleados) Is Nothing) Then
                Me.tableCliente_Empleados.InitVars
            End If
        End If
        Me.relationFK_Clientes_PersonasContacto_Clientes = Me.Relations("FK_Clientes_PersonasContacto_Clientes")
        Me.relationFK_Clientes_Delegaciones_Clientes = Me.Relations("FK_Clientes_Delegaciones_Clientes")
        Me.relationFK_Clientes_PreciosPactadosArticulos_Clientes = Me.Relations("FK_Clientes_PreciosPactadosArticulos_Clientes")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsClientes"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsClientes.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableClientes = New ClientesDataTable()
        MyBase.Tables.Add(Me.tableClientes)
        Me.tableTpv_Clientes = New Tpv_ClientesDataTable()
        MyBase.Tables.Add(Me.tableTpv_Clientes)
        Me.tableClientes_Delegaciones = New Clientes_DelegacionesDataTable()
        MyBase.Tables.Add(Me.tableClientes_Delegaciones)
        Me.tableClientes_PersonasContacto = New Clientes_PersonasContactoDataTable()
        MyBase.Tables.Add(Me.tableClientes_PersonasContacto)
        Me.tableClientes_PreciosPactadosArticulos = New Clientes_PreciosPactadosArticulosDataTable()
        MyBase.Tables.Add(Me.tableClientes_PreciosPactadosArticulos)
        Me.tableCliente_Empleados = New Cliente_EmpleadosDataTable()
        MyBase.Tables.Add(Me.tableCliente_Empleados)
        Me.relationFK_Clientes_PersonasContacto_Clientes = New Global.System.Data.DataRelation("FK_Clientes_PersonasContacto_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableClientes_PersonasContacto.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Clientes_PersonasContacto_Clientes)
        Me.relationFK_Clientes_Delegaciones_Clientes = New Global.System.Data.DataRelation("FK_Clientes_Delegaciones_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableClientes_Delegaciones.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Clientes_Delegaciones_Clientes)
        Me.relationFK_Clientes_PreciosPactadosArticulos_Clientes = New Global.System.Data.DataRelation("FK_Clientes_PreciosPactadosArticulos_Clientes", New Global.System.Data.DataColumn() {Me.tableClientes.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableClientes_PreciosPactadosArticulos.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Clientes_PreciosPactadosArticulos_Clientes)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub ClientesRowChangeEventHandler(ByVal sender As Object, ByVal e As ClientesRowChangeEvent)

    Public Delegate Sub Tpv_ClientesRowChangeEventHandler(ByVal sender As Object, ByVal e As Tpv_ClientesRowChangeEvent)

    Public Delegate Sub Clientes_DelegacionesRowChangeEventHandler(ByVal sender As Object, ByVal e As Clientes_DelegacionesRowChangeEvent)

    Public Delegate Sub Clientes_PersonasContactoRowChangeEventHandler(ByVal sender As Object, ByVal e As Clientes_PersonasContactoRowChangeEvent)

    Public Delegate Sub Clientes_PreciosPactadosArticulosRowChangeEventHandler(ByVal sender As Object, ByVal e As Clientes_PreciosPactadosArticulosRowChangeEvent)

    Public Delegate Sub Cliente_EmpleadosRowChangeEventHandler(ByVal sender As Object, ByVal e As Cliente_EmpleadosRowChangeEvent)

    Partial Public Class ClientesDataTable


        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes"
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

        Public ReadOnly Property Nombre_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal
            End Get
        End Property

        Public ReadOnly Property Nombre_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Comercial
            End Get
        End Property

        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        Public ReadOnly Property Tel_FijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo
            End Get
        End Property

        Public ReadOnly Property Tel_MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property

        Public ReadOnly Property Cliente_HabitualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_Habitual
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Recargo_EquivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo_Equiv
            End Get
        End Property

        Public ReadOnly Property Dia_Pago1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDia_Pago1
            End Get
        End Property

        Public ReadOnly Property Dia_Pago2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDia_Pago2
            End Get
        End Property

        Public ReadOnly Property Cuenta_CorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Corriente
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredito
            End Get
        End Property

        Public ReadOnly Property Facturar_Desde_Tpv_Que_HacerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturar_Desde_Tpv_Que_Hacer
            End Get
        End Property

        Public ReadOnly Property Terminal_FacturarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Facturar
            End Get
        End Property

        Public ReadOnly Property Pedir_Cobro_Facturar_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Cobro_Facturar_Tpv
            End Get
        End Property

        Public ReadOnly Property Imp_Pendiente_CobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Pendiente_Cobrar
            End Get
        End Property

        Public ReadOnly Property Imp_Pendiente_FacturarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Pendiente_Facturar
            End Get
        End Property

        Public ReadOnly Property Total_Credito_PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Credito_Pendiente
            End Get
        End Property

        Public ReadOnly Property Imp_Max_CreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Max_Credito
            End Get
        End Property

        Public ReadOnly Property Avisar_Credito_SuperadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisar_Credito_Superado
            End Get
        End Property

        Public ReadOnly Property No_Pend_Si_Credito_SuperadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Pend_Si_Credito_Superado
            End Get
        End Property

        Public ReadOnly Property Emitir_Fra_Por_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitir_Fra_Por_Empleado
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC
            End Get
        End Property

        Public ReadOnly Property Fecha_AltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Alta
            End Get
        End Property

        Public ReadOnly Property Direccion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property

        Public ReadOnly Property Direccion1_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Envio
            End Get
        End Property

        Public ReadOnly Property Direccion2_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Envio
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Envio
            End Get
        End Property

        Public ReadOnly Property Poblacion_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Envio
            End Get
        End Property

        Public ReadOnly Property Provincia_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Envio
            End Get
        End Property

        Public ReadOnly Property Telefono1_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1_Envio
            End Get
        End Property

        Public ReadOnly Property Telefono2_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2_Envio
            End Get
        End Property

        Public ReadOnly Property Fax_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_Envio
            End Get
        End Property

        Public ReadOnly Property EMail_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Envio
            End Get
        End Property

        Public ReadOnly Property Forma_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Envio
            End Get
        End Property

        Public ReadOnly Property Codigo_Agencia_TransporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Agencia_Transporte
            End Get
        End Property

        Public ReadOnly Property RetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencion
            End Get
        End Property

        Public ReadOnly Property Porcen_RetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Retencion
            End Get
        End Property

        Public ReadOnly Property Num_Copias_FraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Copias_Fra
            End Get
        End Property

        Public ReadOnly Property Importe_Pendiente_PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente_Pedidos
            End Get
        End Property

        Public ReadOnly Property Importe_Pendiente_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente_Albaranes
            End Get
        End Property

        Public ReadOnly Property Importe_Pendiente_FacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente_Facturas
            End Get
        End Property

        Public ReadOnly Property Total_Credito_DisponibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Credito_Disponible
            End Get
        End Property

        Public ReadOnly Property Bloquear_Si_Credito_SuperadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloquear_Si_Credito_Superado
            End Get
        End Property

        Public ReadOnly Property Inicio_Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_IBAN
            End Get
        End Property

        Public ReadOnly Property Nombre_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Banco
            End Get
        End Property

        Public ReadOnly Property Direccion_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Banco
            End Get
        End Property

        Public ReadOnly Property Poblacion_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Banco
            End Get
        End Property

        Public ReadOnly Property Telefono_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_Banco
            End Get
        End Property

        Public ReadOnly Property EMail_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Banco
            End Get
        End Property

        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        Public ReadOnly Property Porcen_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Comision
            End Get
        End Property

        Public ReadOnly Property ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona
            End Get
        End Property

        Public ReadOnly Property Bloquear_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloquear_Ventas
            End Get
        End Property

        Public ReadOnly Property Motivo_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo_Bloqueo
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Bloqueo
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Bloqueo
            End Get
        End Property

        Public ReadOnly Property Una_Fra_Por_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUna_Fra_Por_Albaran
            End Get
        End Property

        Public ReadOnly Property Minimo_A_FacturarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimo_A_Facturar
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_Vacaciones1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Vacaciones1
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_Vacaciones2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Vacaciones2
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_Vacaciones3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Vacaciones3
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_Vacaciones4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Vacaciones4
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_Vacaciones1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Vacaciones1
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_Vacaciones2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Vacaciones2
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_Vacaciones3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Vacaciones3
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_Vacaciones4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Vacaciones4
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto_Vacaciones1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto_Vacaciones1
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto_Vacaciones2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto_Vacaciones2
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto_Vacaciones3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto_Vacaciones3
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto_Vacaciones4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto_Vacaciones4
            End Get
        End Property

        Public ReadOnly Property Dias_Vto_Vacaciones1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Vto_Vacaciones1
            End Get
        End Property

        Public ReadOnly Property Dias_Vto_Vacaciones2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Vto_Vacaciones2
            End Get
        End Property

        Public ReadOnly Property Dias_Vto_Vacaciones3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Vto_Vacaciones3
            End Get
        End Property

        Public ReadOnly Property Dias_Vto_Vacaciones4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Vto_Vacaciones4
            End Get
        End Property

        Public ReadOnly Property En_Vacaciones_No_PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEn_Vacaciones_No_Pedidos
            End Get
        End Property

        Public ReadOnly Property En_Vacaciones_No_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEn_Vacaciones_No_Albaranes
            End Get
        End Property

        Public ReadOnly Property En_Vacaciones_No_FacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEn_Vacaciones_No_Facturas
            End Get
        End Property

        Public ReadOnly Property Responsable_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Direccion_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Poblacion_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Telefono1_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Telefono2_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property EMail_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Codigo_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Iva
            End Get
        End Property

        Public ReadOnly Property PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property

        Public ReadOnly Property NoEnviar_Documentacion_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoEnviar_Documentacion_Email
            End Get
        End Property

        Public ReadOnly Property Persona_QueEfectua_BloqueoVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersona_QueEfectua_BloqueoVentas
            End Get
        End Property

        Public ReadOnly Property Porcen_Retencion_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Retencion_Comercial
            End Get
        End Property

        Public ReadOnly Property UnaFra_Por_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnaFra_Por_Delegacion
            End Get
        End Property

        Public ReadOnly Property UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion
            End Get
        End Property

        Public ReadOnly Property Tipo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Cliente
            End Get
        End Property

        Public ReadOnly Property Tpv_QueTarifaAplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpv_QueTarifaAplicar
            End Get
        End Property

        Public ReadOnly Property RiesgoEnEmpresaDeCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiesgoEnEmpresaDeCredito
            End Get
        End Property

        Public ReadOnly Property Tipo_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Remesa
            End Get
        End Property

        Public ReadOnly Property Aplicar_Tarifa_En_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Tarifa_En_Venta
            End Get
        End Property

        Public ReadOnly Property Albaranes_No_ValoradosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranes_No_Valorados
            End Get
        End Property

        Public ReadOnly Property Cliente_ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_Modificado
            End Get
        End Property

        Public ReadOnly Property Aplicar_Ofertas_En_TPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Ofertas_En_TPV
            End Get
        End Property

        Public ReadOnly Property Tarifa_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifa_Cliente
            End Get
        End Property

        Public ReadOnly Property Serie_Venta_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Venta_Tpv
            End Get
        End Property

        Public ReadOnly Property Opcion_Documentos_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Documentos_Tpv
            End Get
        End Property

        Public ReadOnly Property Relaciones_PublicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelaciones_Publicas
            End Get
        End Property

        Public ReadOnly Property ClienteDePago_EnTicketsPendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteDePago_EnTicketsPendientes
            End Get
        End Property

        Public ReadOnly Property Ruta_FotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Foto
            End Get
        End Property

        Public ReadOnly Property Fecha_NacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Nacimiento
            End Get
        End Property

        Public ReadOnly Property Hombre_MujerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHombre_Mujer
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Fecha1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Fecha1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Fecha2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Fecha2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Fecha3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Fecha3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Descripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Descripcion1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Descripcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Descripcion2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Descripcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Descripcion3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Dia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Dia1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Dia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Dia2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Dia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Dia3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDia1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDia2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDia3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes4
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes5
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes6
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDiaMes1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDiaMes1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDiaMes2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDiaMes2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDiaMes3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDiaMes3
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada1
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada2
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada3
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada4
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada5
            End Get
        End Property

        Public ReadOnly Property Enviar_Email_PublicidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Email_Publicidad
            End Get
        End Property

        Public ReadOnly Property Puntos_FusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Fusion
            End Get
        End Property

        Public ReadOnly Property Fecha_FusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Fusion
            End Get
        End Property

        Public ReadOnly Property Deshabilitar_Sin_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeshabilitar_Sin_Empleado
            End Get
        End Property

        Public ReadOnly Property Importe_Cobrado_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Cobrado_Albaranes
            End Get
        End Property

        Public ReadOnly Property SEPA_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_BIC
            End Get
        End Property

        Public ReadOnly Property SEPA_Estado_RecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Estado_Recibos
            End Get
        End Property

        Public ReadOnly Property SEPA_IBAM_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_IBAM_Anterior
            End Get
        End Property

        Public ReadOnly Property SEPA_Cta_Corriente_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Cta_Corriente_Anterior
            End Get
        End Property

        Public ReadOnly Property SEPA_Notificar_Cambio_CuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Notificar_Cambio_Cuenta
            End Get
        End Property

        Public ReadOnly Property SEPA_Notificar_cambio_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Notificar_cambio_Banco
            End Get
        End Property

        Public ReadOnly Property SEPA_Codigo_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Codigo_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Fecha_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Fecha_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Comunicar_Ref_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Comunicar_Ref_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Codigo_Pais
            End Get
        End Property

        Public ReadOnly Property Codigo_PulseraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pulsera
            End Get
        End Property

        Public ReadOnly Property AvisosEnAlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosEnAlbaranes
            End Get
        End Property

        Public ReadOnly Property Codigo_Calle_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_SDO
            End Get
        End Property

        Public ReadOnly Property Codigo_Calle_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Direccion_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Poblacion_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Tel_Fijo_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Tel_Movil_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Entrega_Cliente_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrega_Cliente_SDO
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido1_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido1_SDO
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido2_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido2_SDO
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido3_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido3_SDO
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido4_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido4_SDO
            End Get
        End Property

        Public ReadOnly Property Tipo_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Terminal_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Fecha_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Importe_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Total_Ventas_Mes_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas_Mes_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_Mes_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_Mes_SDO
            End Get
        End Property

        Public ReadOnly Property Mes_Ventas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMes_Ventas_SDO
            End Get
        End Property

        Public ReadOnly Property Total_ventas_Anyo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_ventas_Anyo_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_Anyo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_Anyo_SDO
            End Get
        End Property

        Public ReadOnly Property Anyo_Ventas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnyo_Ventas_SDO
            End Get
        End Property

        Public ReadOnly Property Total_Ventas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_SDO
            End Get
        End Property

        Public ReadOnly Property Serie_Venta_Tpv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Venta_Tpv2
            End Get
        End Property

        Public ReadOnly Property Serie_Venta_Tpv3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Venta_Tpv3
            End Get
        End Property

        Public ReadOnly Property Perfil_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_Plus
            End Get
        End Property

        Public ReadOnly Property Fecha_CaducidadTarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_CaducidadTarjeta
            End Get
        End Property

        Public ReadOnly Property SubTarjeta_ActivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubTarjeta_Activa
            End Get
        End Property

        Public ReadOnly Property Cliente_InactivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_Inactivo
            End Get
        End Property

        Public ReadOnly Property Motivo_Cliente_InactivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo_Cliente_Inactivo
            End Get
        End Property

        Public ReadOnly Property Numero_Identificacion_Local_TarjetasPrepagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Identificacion_Local_TarjetasPrepago
            End Get
        End Property

        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property

        Public ReadOnly Property CodigoAlternativoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoAlternativoCliente
            End Get
        End Property

        Public ReadOnly Property Serie_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property CodigoPaisResidencia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPaisResidencia_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
            End Get
        End Property

        Public ReadOnly Property BloquearCargaTarjetaPrepago_EnVendingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloquearCargaTarjetaPrepago_EnVending
            End Get
        End Property

        Public ReadOnly Property _AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientesRow
            Get
                Return CType(Me.Rows(index),ClientesRow)
            End Get
        End Property

        Public Event ClientesRowChanging As ClientesRowChangeEventHandler

        Public Event ClientesRowChanged As ClientesRowChangeEventHandler

        Public Event ClientesRowDeleting As ClientesRowChangeEventHandler

        Public Event ClientesRowDeleted As ClientesRowChangeEventHandler

        Public Overloads Sub AddClientesRow(ByVal row As ClientesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewClientesRow() As ClientesRow
            Return CType(Me.NewRow,ClientesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ClientesRowChanged(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ClientesRowChanging(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ClientesRowDeleted(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ClientesRowDeleting(Me, New ClientesRowChangeEvent(CType(e.Row,ClientesRow), e.Action))
        End Sub

        Public Sub RemoveClientesRow(ByVal row As ClientesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class ClientesRow
        Inherits Global.System.Data.DataRow

        Private tableClientes As ClientesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientes = CType(Me.Table,ClientesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Nombre_FiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Nombre_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Nombre_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Comercial' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.PoblacionColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ProvinciaColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tel_FijoColumn) = value
            End Set
        End Property

        Public Property Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tel_MovilColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.NifColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.E_MailColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ObservacionesColumn) = value
            End Set
        End Property

        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuento' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.DescuentoColumn) = value
            End Set
        End Property

        Public Property Cliente_Habitual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Cliente_HabitualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_Habitual' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Cliente_HabitualColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Recargo_Equiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recargo_EquivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo_Equiv' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recargo_EquivColumn) = value
            End Set
        End Property

        Public Property Dia_Pago1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Dia_Pago1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dia_Pago1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Dia_Pago1Column) = value
            End Set
        End Property

        Public Property Dia_Pago2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Dia_Pago2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dia_Pago2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Dia_Pago2Column) = value
            End Set
        End Property

        Public Property Cuenta_Corriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Cuenta_CorrienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Corriente' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        Public Property Credito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.CreditoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Credito' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.CreditoColumn) = value
            End Set
        End Property

        Public Property Facturar_Desde_Tpv_Que_Hacer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Facturar_Desde_Tpv_Que_HacerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturar_Desde_Tpv_Que_Hacer' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Facturar_Desde_Tpv_Que_HacerColumn) = value
            End Set
        End Property

        Public Property Terminal_Facturar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Terminal_FacturarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Facturar' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Terminal_FacturarColumn) = value
            End Set
        End Property

        Public Property Pedir_Cobro_Facturar_Tpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Pedir_Cobro_Facturar_TpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Cobro_Facturar_Tpv' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Pedir_Cobro_Facturar_TpvColumn) = value
            End Set
        End Property

        Public Property Imp_Pendiente_Cobrar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Imp_Pendiente_CobrarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Pendiente_Cobrar' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Imp_Pendiente_CobrarColumn) = value
            End Set
        End Property

        Public Property Imp_Pendiente_Facturar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Imp_Pendiente_FacturarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Pendiente_Facturar' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Imp_Pendiente_FacturarColumn) = value
            End Set
        End Property

        Public Property Total_Credito_Pendiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Total_Credito_PendienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Credito_Pendiente' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Total_Credito_PendienteColumn) = value
            End Set
        End Property

        Public Property Imp_Max_Credito() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Imp_Max_CreditoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Max_Credito' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Imp_Max_CreditoColumn) = value
            End Set
        End Property

        Public Property Avisar_Credito_Superado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Avisar_Credito_SuperadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avisar_Credito_Superado' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Avisar_Credito_SuperadoColumn) = value
            End Set
        End Property

        Public Property No_Pend_Si_Credito_Superado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.No_Pend_Si_Credito_SuperadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Pend_Si_Credito_Superado' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.No_Pend_Si_Credito_SuperadoColumn) = value
            End Set
        End Property

        Public Property Emitir_Fra_Por_Empleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Emitir_Fra_Por_EmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emitir_Fra_Por_Empleado' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Emitir_Fra_Por_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Cuenta_PGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Cuenta_PGCColumn) = value
            End Set
        End Property

        Public Property Fecha_Alta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_AltaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Alta' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_AltaColumn) = value
            End Set
        End Property

        Public Property Direccion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Direccion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Direccion2Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Telefono2Column) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.FaxColumn) = value
            End Set
        End Property

        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.WebColumn) = value
            End Set
        End Property

        Public Property Direccion1_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Direccion1_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion1_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Direccion1_EnvioColumn) = value
            End Set
        End Property

        Public Property Direccion2_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Direccion2_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion2_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Direccion2_EnvioColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_Postal_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_Postal_EnvioColumn) = value
            End Set
        End Property

        Public Property Poblacion_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Poblacion_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Poblacion_EnvioColumn) = value
            End Set
        End Property

        Public Property Provincia_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Provincia_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Provincia_EnvioColumn) = value
            End Set
        End Property

        Public Property Telefono1_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Telefono1_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Telefono1_EnvioColumn) = value
            End Set
        End Property

        Public Property Telefono2_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Telefono2_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Telefono2_EnvioColumn) = value
            End Set
        End Property

        Public Property Fax_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fax_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fax_EnvioColumn) = value
            End Set
        End Property

        Public Property EMail_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.EMail_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.EMail_EnvioColumn) = value
            End Set
        End Property

        Public Property Forma_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Forma_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Envio' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Forma_EnvioColumn) = value
            End Set
        End Property

        Public Property Codigo_Agencia_Transporte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_Agencia_TransporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Agencia_Transporte' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_Agencia_TransporteColumn) = value
            End Set
        End Property

        Public Property Retencion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.RetencionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Retencion' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.RetencionColumn) = value
            End Set
        End Property

        Public Property Porcen_Retencion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Porcen_RetencionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Retencion' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Porcen_RetencionColumn) = value
            End Set
        End Property

        Public Property Num_Copias_Fra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Num_Copias_FraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Copias_Fra' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Num_Copias_FraColumn) = value
            End Set
        End Property

        Public Property Importe_Pendiente_Pedidos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Importe_Pendiente_PedidosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pendiente_Pedidos' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Importe_Pendiente_PedidosColumn) = value
            End Set
        End Property

        Public Property Importe_Pendiente_Albaranes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Importe_Pendiente_AlbaranesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pendiente_Albaranes' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Importe_Pendiente_AlbaranesColumn) = value
            End Set
        End Property

        Public Property Importe_Pendiente_Facturas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Importe_Pendiente_FacturasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pendiente_Facturas' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Importe_Pendiente_FacturasColumn) = value
            End Set
        End Property

        Public Property Total_Credito_Disponible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Total_Credito_DisponibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Credito_Disponible' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Total_Credito_DisponibleColumn) = value
            End Set
        End Property

        Public Property Bloquear_Si_Credito_Superado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Bloquear_Si_Credito_SuperadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloquear_Si_Credito_Superado' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Bloquear_Si_Credito_SuperadoColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Inicio_Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_IBAN' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Nombre_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Nombre_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Banco' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Nombre_BancoColumn) = value
            End Set
        End Property

        Public Property Direccion_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Direccion_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Banco' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Direccion_BancoColumn) = value
            End Set
        End Property

        Public Property Poblacion_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Poblacion_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Banco' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Poblacion_BancoColumn) = value
            End Set
        End Property

        Public Property Telefono_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Telefono_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono_Banco' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Telefono_BancoColumn) = value
            End Set
        End Property

        Public Property EMail_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.EMail_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail_Banco' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.EMail_BancoColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.RepresentanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Representante' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.RepresentanteColumn) = value
            End Set
        End Property

        Public Property Porcen_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Porcen_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Comision' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Porcen_ComisionColumn) = value
            End Set
        End Property

        Public Property Zona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.ZonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zona' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ZonaColumn) = value
            End Set
        End Property

        Public Property Bloquear_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Bloquear_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloquear_Ventas' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Bloquear_VentasColumn) = value
            End Set
        End Property

        Public Property Motivo_Bloqueo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Motivo_BloqueoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo_Bloqueo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Motivo_BloqueoColumn) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Bloqueo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Inicio_BloqueoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Bloqueo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Inicio_BloqueoColumn) = value
            End Set
        End Property

        Public Property Fecha_Final_Bloqueo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Final_BloqueoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Bloqueo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Final_BloqueoColumn) = value
            End Set
        End Property

        Public Property Una_Fra_Por_Albaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Una_Fra_Por_AlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Una_Fra_Por_Albaran' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Una_Fra_Por_AlbaranColumn) = value
            End Set
        End Property

        Public Property Minimo_A_Facturar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Minimo_A_FacturarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimo_A_Facturar' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Minimo_A_FacturarColumn) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Vacaciones1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Inicio_Vacaciones1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Vacaciones1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Inicio_Vacaciones1Column) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Vacaciones2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Inicio_Vacaciones2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Vacaciones2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Inicio_Vacaciones2Column) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Vacaciones3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Inicio_Vacaciones3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Vacaciones3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Inicio_Vacaciones3Column) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Vacaciones4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Inicio_Vacaciones4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Vacaciones4' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Inicio_Vacaciones4Column) = value
            End Set
        End Property

        Public Property Fecha_Final_Vacaciones1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Final_Vacaciones1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Vacaciones1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Final_Vacaciones1Column) = value
            End Set
        End Property

        Public Property Fecha_Final_Vacaciones2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Final_Vacaciones2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Vacaciones2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Final_Vacaciones2Column) = value
            End Set
        End Property

        Public Property Fecha_Final_Vacaciones3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Final_Vacaciones3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Vacaciones3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Final_Vacaciones3Column) = value
            End Set
        End Property

        Public Property Fecha_Final_Vacaciones4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Final_Vacaciones4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Vacaciones4' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Final_Vacaciones4Column) = value
            End Set
        End Property

        Public Property Fecha_Vto_Vacaciones1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Vto_Vacaciones1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto_Vacaciones1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Vto_Vacaciones1Column) = value
            End Set
        End Property

        Public Property Fecha_Vto_Vacaciones2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Vto_Vacaciones2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto_Vacaciones2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Vto_Vacaciones2Column) = value
            End Set
        End Property

        Public Property Fecha_Vto_Vacaciones3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Vto_Vacaciones3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto_Vacaciones3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Vto_Vacaciones3Column) = value
            End Set
        End Property

        Public Property Fecha_Vto_Vacaciones4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Vto_Vacaciones4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto_Vacaciones4' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Vto_Vacaciones4Column) = value
            End Set
        End Property

        Public Property Dias_Vto_Vacaciones1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Dias_Vto_Vacaciones1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Vto_Vacaciones1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Dias_Vto_Vacaciones1Column) = value
            End Set
        End Property

        Public Property Dias_Vto_Vacaciones2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Dias_Vto_Vacaciones2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Vto_Vacaciones2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Dias_Vto_Vacaciones2Column) = value
            End Set
        End Property

        Public Property Dias_Vto_Vacaciones3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Dias_Vto_Vacaciones3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Vto_Vacaciones3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Dias_Vto_Vacaciones3Column) = value
            End Set
        End Property

        Public Property Dias_Vto_Vacaciones4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Dias_Vto_Vacaciones4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Vto_Vacaciones4' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Dias_Vto_Vacaciones4Column) = value
            End Set
        End Property

        Public Property En_Vacaciones_No_Pedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.En_Vacaciones_No_PedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'En_Vacaciones_No_Pedidos' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.En_Vacaciones_No_PedidosColumn) = value
            End Set
        End Property

        Public Property En_Vacaciones_No_Albaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.En_Vacaciones_No_AlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'En_Vacaciones_No_Albaranes' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.En_Vacaciones_No_AlbaranesColumn) = value
            End Set
        End Property

        Public Property En_Vacaciones_No_Facturas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.En_Vacaciones_No_FacturasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'En_Vacaciones_No_Facturas' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.En_Vacaciones_No_FacturasColumn) = value
            End Set
        End Property

        Public Property Responsable_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Responsable_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Responsable_Trazabilidad' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Responsable_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Direccion_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Direccion_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Trazabilidad' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Direccion_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_Postal_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal_Trazabilidad' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_Postal_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Poblacion_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Poblacion_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Trazabilidad' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Poblacion_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Telefono1_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Telefono1_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1_Trazabilidad' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Telefono1_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Telefono2_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Telefono2_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2_Trazabilidad' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Telefono2_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property EMail_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.EMail_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail_Trazabilidad' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.EMail_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Codigo_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Iva' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_IvaColumn) = value
            End Set
        End Property

        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.PaisColumn) = value
            End Set
        End Property

        Public Property NoEnviar_Documentacion_Email() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.NoEnviar_Documentacion_EmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoEnviar_Documentacion_Email' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.NoEnviar_Documentacion_EmailColumn) = value
            End Set
        End Property

        Public Property Persona_QueEfectua_BloqueoVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Persona_QueEfectua_BloqueoVentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Persona_QueEfectua_BloqueoVentas' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Persona_QueEfectua_BloqueoVentasColumn) = value
            End Set
        End Property

        Public Property Porcen_Retencion_Comercial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Porcen_Retencion_ComercialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Retencion_Comercial' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Porcen_Retencion_ComercialColumn) = value
            End Set
        End Property

        Public Property UnaFra_Por_Delegacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.UnaFra_Por_DelegacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnaFra_Por_Delegacion' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.UnaFra_Por_DelegacionColumn) = value
            End Set
        End Property

        Public Property UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacionColumn) = value
            End Set
        End Property

        Public Property Tipo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tipo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Cliente' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tipo_ClienteColumn) = value
            End Set
        End Property

        Public Property Tpv_QueTarifaAplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tpv_QueTarifaAplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tpv_QueTarifaAplicar' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tpv_QueTarifaAplicarColumn) = value
            End Set
        End Property

        Public Property RiesgoEnEmpresaDeCredito() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.RiesgoEnEmpresaDeCreditoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiesgoEnEmpresaDeCredito' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.RiesgoEnEmpresaDeCreditoColumn) = value
            End Set
        End Property

        Public Property Tipo_Remesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tipo_RemesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Remesa' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tipo_RemesaColumn) = value
            End Set
        End Property

        Public Property Aplicar_Tarifa_En_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Aplicar_Tarifa_En_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Tarifa_En_Venta' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Aplicar_Tarifa_En_VentaColumn) = value
            End Set
        End Property

        Public Property Albaranes_No_Valorados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Albaranes_No_ValoradosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Albaranes_No_Valorados' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Albaranes_No_ValoradosColumn) = value
            End Set
        End Property

        Public Property Cliente_Modificado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Cliente_ModificadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_Modificado' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Cliente_ModificadoColumn) = value
            End Set
        End Property

        Public Property Aplicar_Ofertas_En_TPV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Aplicar_Ofertas_En_TPVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Ofertas_En_TPV' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Aplicar_Ofertas_En_TPVColumn) = value
            End Set
        End Property

        Public Property Tarifa_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tarifa_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarifa_Cliente' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tarifa_ClienteColumn) = value
            End Set
        End Property

        Public Property Serie_Venta_Tpv() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Serie_Venta_TpvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Venta_Tpv' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Serie_Venta_TpvColumn) = value
            End Set
        End Property

        Public Property Opcion_Documentos_Tpv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Opcion_Documentos_TpvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Documentos_Tpv' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Opcion_Documentos_TpvColumn) = value
            End Set
        End Property

        Public Property Relaciones_Publicas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Relaciones_PublicasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relaciones_Publicas' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Relaciones_PublicasColumn) = value
            End Set
        End Property

        Public Property ClienteDePago_EnTicketsPendientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.ClienteDePago_EnTicketsPendientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClienteDePago_EnTicketsPendientes' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.ClienteDePago_EnTicketsPendientesColumn) = value
            End Set
        End Property

        Public Property Ruta_Foto() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Ruta_FotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Foto' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Ruta_FotoColumn) = value
            End Set
        End Property

        Public Property Fecha_Nacimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_NacimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Nacimiento' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_NacimientoColumn) = value
            End Set
        End Property

        Public Property Hombre_Mujer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Hombre_MujerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hombre_Mujer' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Hombre_MujerColumn) = value
            End Set
        End Property

        Public Property Recordatorio_Fecha1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Fecha1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Fecha1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Fecha1Column) = value
            End Set
        End Property

        Public Property Recordatorio_Fecha2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Fecha2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Fecha2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Fecha2Column) = value
            End Set
        End Property

        Public Property Recordatorio_Fecha3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Fecha3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Fecha3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Fecha3Column) = value
            End Set
        End Property

        Public Property Recordatorio_Descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Descripcion1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Descripcion1Column) = value
            End Set
        End Property

        Public Property Recordatorio_Descripcion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Descripcion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Descripcion2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Descripcion2Column) = value
            End Set
        End Property

        Public Property Recordatorio_Descripcion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Descripcion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Descripcion3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Descripcion3Column) = value
            End Set
        End Property

        Public Property Recordatorio_Dia1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Dia1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Dia1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Dia1Column) = value
            End Set
        End Property

        Public Property Recordatorio_Dia2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Dia2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Dia2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Dia2Column) = value
            End Set
        End Property

        Public Property Recordatorio_Dia3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_Dia3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Dia3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_Dia3Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDia1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DescDia1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDia1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DescDia1Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDia2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DescDia2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDia2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DescDia2Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDia3() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DescDia3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDia3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DescDia3Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DiaMes1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DiaMes1Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DiaMes2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DiaMes2Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DiaMes3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DiaMes3Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DiaMes4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes4' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DiaMes4Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DiaMes5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes5' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DiaMes5Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DiaMes6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes6' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DiaMes6Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDiaMes1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DescDiaMes1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDiaMes1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DescDiaMes1Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDiaMes2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DescDiaMes2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDiaMes2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DescDiaMes2Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDiaMes3() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Recordatorio_DescDiaMes3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDiaMes3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Recordatorio_DescDiaMes3Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Ficha_Entrada1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada1' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Ficha_Entrada1Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Ficha_Entrada2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Ficha_Entrada2Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Ficha_Entrada3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Ficha_Entrada3Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Ficha_Entrada4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada4' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Ficha_Entrada4Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Ficha_Entrada5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada5' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Ficha_Entrada5Column) = value
            End Set
        End Property

        Public Property Enviar_Email_Publicidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Enviar_Email_PublicidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Email_Publicidad' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Enviar_Email_PublicidadColumn) = value
            End Set
        End Property

        Public Property Puntos_Fusion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Puntos_FusionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Fusion' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Puntos_FusionColumn) = value
            End Set
        End Property

        Public Property Fecha_Fusion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_FusionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Fusion' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_FusionColumn) = value
            End Set
        End Property

        Public Property Deshabilitar_Sin_Empleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Deshabilitar_Sin_EmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deshabilitar_Sin_Empleado' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Deshabilitar_Sin_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Importe_Cobrado_Albaranes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Importe_Cobrado_AlbaranesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Cobrado_Albaranes' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Importe_Cobrado_AlbaranesColumn) = value
            End Set
        End Property

        Public Property SEPA_BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_BIC' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_BICColumn) = value
            End Set
        End Property

        Public Property SEPA_Estado_Recibos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_Estado_RecibosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Estado_Recibos' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_Estado_RecibosColumn) = value
            End Set
        End Property

        Public Property SEPA_IBAM_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_IBAM_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_IBAM_Anterior' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_IBAM_AnteriorColumn) = value
            End Set
        End Property

        Public Property SEPA_Cta_Corriente_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_Cta_Corriente_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Cta_Corriente_Anterior' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_Cta_Corriente_AnteriorColumn) = value
            End Set
        End Property

        Public Property SEPA_Notificar_Cambio_Cuenta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_Notificar_Cambio_CuentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Notificar_Cambio_Cuenta' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_Notificar_Cambio_CuentaColumn) = value
            End Set
        End Property

        Public Property SEPA_Notificar_cambio_Banco() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_Notificar_cambio_BancoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Notificar_cambio_Banco' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_Notificar_cambio_BancoColumn) = value
            End Set
        End Property

        Public Property SEPA_Codigo_Mandato() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_Codigo_MandatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Codigo_Mandato' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_Codigo_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Fecha_Mandato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_Fecha_MandatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Fecha_Mandato' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_Fecha_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Comunicar_Ref_Mandato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_Comunicar_Ref_MandatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Comunicar_Ref_Mandato' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_Comunicar_Ref_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Codigo_Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SEPA_Codigo_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Codigo_Pais' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SEPA_Codigo_PaisColumn) = value
            End Set
        End Property

        Public Property Codigo_Pulsera() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_PulseraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Pulsera' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_PulseraColumn) = value
            End Set
        End Property

        Public Property AvisosEnAlbaranes() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.AvisosEnAlbaranesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisosEnAlbaranes' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.AvisosEnAlbaranesColumn) = value
            End Set
        End Property

        Public Property Codigo_Calle_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_Calle_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Calle_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_Calle_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Numero_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Numero_SDOColumn) = value
            End Set
        End Property

        Public Property Codigo_Calle_Envio_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_Calle_Envio_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Calle_Envio_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_Calle_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Direccion_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Direccion_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Envio_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Direccion_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Numero_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Envio_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Numero_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Codigo_Postal_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal_Envio_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Codigo_Postal_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Poblacion_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Poblacion_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Envio_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Poblacion_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tel_Fijo_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo_Envio_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tel_Fijo_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Tel_Movil_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tel_Movil_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil_Envio_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tel_Movil_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Entrega_Cliente_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Entrega_Cliente_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrega_Cliente_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Entrega_Cliente_SDOColumn) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido1_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Nota_Ultimo_Pedido1_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido1_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Nota_Ultimo_Pedido1_SDOColumn) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido2_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Nota_Ultimo_Pedido2_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido2_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Nota_Ultimo_Pedido2_SDOColumn) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido3_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Nota_Ultimo_Pedido3_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido3_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Nota_Ultimo_Pedido3_SDOColumn) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido4_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Nota_Ultimo_Pedido4_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido4_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Nota_Ultimo_Pedido4_SDOColumn) = value
            End Set
        End Property

        Public Property Tipo_Ultimo_Consumo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Tipo_Ultimo_Consumo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Ultimo_Consumo_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Tipo_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Ultimo_Consumo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Numero_Ultimo_Consumo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ultimo_Consumo_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Numero_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Terminal_Ultimo_Consumo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Terminal_Ultimo_Consumo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Ultimo_Consumo_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Terminal_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Fecha_Ultimo_Consumo_SDO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_Ultimo_Consumo_SDOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Ultimo_Consumo_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Importe_Ultimo_Consumo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Importe_Ultimo_Consumo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Ultimo_Consumo_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Importe_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Total_Ventas_Mes_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Total_Ventas_Mes_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas_Mes_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Total_Ventas_Mes_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas_Mes_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Numero_Ventas_Mes_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_Mes_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Numero_Ventas_Mes_SDOColumn) = value
            End Set
        End Property

        Public Property Mes_Ventas_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Mes_Ventas_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mes_Ventas_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Mes_Ventas_SDOColumn) = value
            End Set
        End Property

        Public Property Total_ventas_Anyo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Total_ventas_Anyo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_ventas_Anyo_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Total_ventas_Anyo_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas_Anyo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Numero_Ventas_Anyo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_Anyo_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Numero_Ventas_Anyo_SDOColumn) = value
            End Set
        End Property

        Public Property Anyo_Ventas_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Anyo_Ventas_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anyo_Ventas_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Anyo_Ventas_SDOColumn) = value
            End Set
        End Property

        Public Property Total_Ventas_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Total_Ventas_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Total_Ventas_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Numero_Ventas_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Numero_Ventas_SDOColumn) = value
            End Set
        End Property

        Public Property Serie_Venta_Tpv2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Serie_Venta_Tpv2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Venta_Tpv2' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Serie_Venta_Tpv2Column) = value
            End Set
        End Property

        Public Property Serie_Venta_Tpv3() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Serie_Venta_Tpv3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Venta_Tpv3' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Serie_Venta_Tpv3Column) = value
            End Set
        End Property

        Public Property Perfil_Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Perfil_PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_Plus' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Perfil_PlusColumn) = value
            End Set
        End Property

        Public Property Fecha_CaducidadTarjeta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Fecha_CaducidadTarjetaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_CaducidadTarjeta' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Fecha_CaducidadTarjetaColumn) = value
            End Set
        End Property

        Public Property SubTarjeta_Activa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.SubTarjeta_ActivaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubTarjeta_Activa' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.SubTarjeta_ActivaColumn) = value
            End Set
        End Property

        Public Property Cliente_Inactivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Cliente_InactivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_Inactivo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Cliente_InactivoColumn) = value
            End Set
        End Property

        Public Property Motivo_Cliente_Inactivo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Motivo_Cliente_InactivoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo_Cliente_Inactivo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Motivo_Cliente_InactivoColumn) = value
            End Set
        End Property

        Public Property Numero_Identificacion_Local_TarjetasPrepago() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Numero_Identificacion_Local_TarjetasPrepagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Identificacion_Local_TarjetasPrepago' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Numero_Identificacion_Local_TarjetasPrepagoColumn) = value
            End Set
        End Property

        Public Property TipoDocumento_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes.TipoDocumento_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento_Cliente' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.TipoDocumento_ClienteColumn) = value
            End Set
        End Property

        Public Property CodigoAlternativoCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.CodigoAlternativoClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoAlternativoCliente' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.CodigoAlternativoClienteColumn) = value
            End Set
        End Property

        Public Property Serie_Ultimo_Consumo_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Serie_Ultimo_Consumo_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Ultimo_Consumo_SDO' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Serie_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property CodigoPaisResidencia_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableClientes.CodigoPaisResidencia_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPaisResidencia_Cliente' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.CodigoPaisResidencia_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal_Largo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes.Nombre_Fiscal_LargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal_Largo' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.Nombre_Fiscal_LargoColumn) = value
            End Set
        End Property

        Public Property BloquearCargaTarjetaPrepago_EnVending() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableClientes.BloquearCargaTarjetaPrepago_EnVendingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloquearCargaTarjetaPrepago_EnVending' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes.BloquearCargaTarjetaPrepago_EnVendingColumn) = value
            End Set
        End Property

        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes._AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '_Alias' in table 'Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes._AliasColumn) = value
            End Set
        End Property
    End Class

    Public Class ClientesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ClientesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ClientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ClientesRow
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

    Partial Public Class Tpv_ClientesDataTable


        Public Sub New()
            MyBase.New
            Me.TableName = "Tpv_Clientes"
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

        Public ReadOnly Property Nombre_FiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal
            End Get
        End Property

        Public ReadOnly Property Nombre_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Comercial
            End Get
        End Property

        Public ReadOnly Property AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property

        Public ReadOnly Property DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        Public ReadOnly Property Tel_FijoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo
            End Get
        End Property

        Public ReadOnly Property Tel_MovilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil
            End Get
        End Property

        Public ReadOnly Property NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNif
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property

        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property

        Public ReadOnly Property Cliente_HabitualColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_Habitual
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Forma_PagoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago
            End Get
        End Property

        Public ReadOnly Property Recargo_EquivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecargo_Equiv
            End Get
        End Property

        Public ReadOnly Property Dia_Pago1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDia_Pago1
            End Get
        End Property

        Public ReadOnly Property Dia_Pago2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDia_Pago2
            End Get
        End Property

        Public ReadOnly Property Cuenta_CorrienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_Corriente
            End Get
        End Property

        Public ReadOnly Property Albaranes_No_ValoradosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlbaranes_No_Valorados
            End Get
        End Property

        Public ReadOnly Property CreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredito
            End Get
        End Property

        Public ReadOnly Property Facturar_Desde_Tpv_Que_HacerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacturar_Desde_Tpv_Que_Hacer
            End Get
        End Property

        Public ReadOnly Property Terminal_FacturarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Facturar
            End Get
        End Property

        Public ReadOnly Property Pedir_Cobro_Facturar_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Cobro_Facturar_Tpv
            End Get
        End Property

        Public ReadOnly Property Imp_Pendiente_CobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Pendiente_Cobrar
            End Get
        End Property

        Public ReadOnly Property Imp_Pendiente_FacturarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Pendiente_Facturar
            End Get
        End Property

        Public ReadOnly Property Total_Credito_PendienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Credito_Pendiente
            End Get
        End Property

        Public ReadOnly Property Imp_Max_CreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Max_Credito
            End Get
        End Property

        Public ReadOnly Property Avisar_Credito_SuperadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisar_Credito_Superado
            End Get
        End Property

        Public ReadOnly Property No_Pend_Si_Credito_SuperadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Pend_Si_Credito_Superado
            End Get
        End Property

        Public ReadOnly Property Emitir_Fra_Por_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitir_Fra_Por_Empleado
            End Get
        End Property

        Public ReadOnly Property Cuenta_PGCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCuenta_PGC
            End Get
        End Property

        Public ReadOnly Property Fecha_AltaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Alta
            End Get
        End Property

        Public ReadOnly Property Direccion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property WebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeb
            End Get
        End Property

        Public ReadOnly Property Direccion1_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1_Envio
            End Get
        End Property

        Public ReadOnly Property Direccion2_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2_Envio
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Envio
            End Get
        End Property

        Public ReadOnly Property Poblacion_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Envio
            End Get
        End Property

        Public ReadOnly Property Provincia_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia_Envio
            End Get
        End Property

        Public ReadOnly Property Telefono1_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1_Envio
            End Get
        End Property

        Public ReadOnly Property Telefono2_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2_Envio
            End Get
        End Property

        Public ReadOnly Property Fax_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_Envio
            End Get
        End Property

        Public ReadOnly Property EMail_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Envio
            End Get
        End Property

        Public ReadOnly Property Forma_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Envio
            End Get
        End Property

        Public ReadOnly Property Codigo_Agencia_TransporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Agencia_Transporte
            End Get
        End Property

        Public ReadOnly Property RetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencion
            End Get
        End Property

        Public ReadOnly Property Porcen_RetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Retencion
            End Get
        End Property

        Public ReadOnly Property Num_Copias_FraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNum_Copias_Fra
            End Get
        End Property

        Public ReadOnly Property Importe_Pendiente_PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente_Pedidos
            End Get
        End Property

        Public ReadOnly Property Importe_Pendiente_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente_Albaranes
            End Get
        End Property

        Public ReadOnly Property Importe_Pendiente_FacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Pendiente_Facturas
            End Get
        End Property

        Public ReadOnly Property Total_Credito_DisponibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Credito_Disponible
            End Get
        End Property

        Public ReadOnly Property Bloquear_Si_Credito_SuperadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloquear_Si_Credito_Superado
            End Get
        End Property

        Public ReadOnly Property Inicio_Cta_IBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInicio_Cta_IBAN
            End Get
        End Property

        Public ReadOnly Property Nombre_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Banco
            End Get
        End Property

        Public ReadOnly Property Direccion_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Banco
            End Get
        End Property

        Public ReadOnly Property Poblacion_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Banco
            End Get
        End Property

        Public ReadOnly Property Telefono_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_Banco
            End Get
        End Property

        Public ReadOnly Property EMail_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Banco
            End Get
        End Property

        Public ReadOnly Property RepresentanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepresentante
            End Get
        End Property

        Public ReadOnly Property Porcen_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Comision
            End Get
        End Property

        Public ReadOnly Property ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZona
            End Get
        End Property

        Public ReadOnly Property Bloquear_VentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloquear_Ventas
            End Get
        End Property

        Public ReadOnly Property Motivo_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo_Bloqueo
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Bloqueo
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Bloqueo
            End Get
        End Property

        Public ReadOnly Property Una_Fra_Por_AlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUna_Fra_Por_Albaran
            End Get
        End Property

        Public ReadOnly Property Minimo_A_FacturarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinimo_A_Facturar
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_Vacaciones1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Vacaciones1
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_Vacaciones2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Vacaciones2
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_Vacaciones3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Vacaciones3
            End Get
        End Property

        Public ReadOnly Property Fecha_Inicio_Vacaciones4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicio_Vacaciones4
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_Vacaciones1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Vacaciones1
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_Vacaciones2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Vacaciones2
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_Vacaciones3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Vacaciones3
            End Get
        End Property

        Public ReadOnly Property Fecha_Final_Vacaciones4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final_Vacaciones4
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto_Vacaciones1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto_Vacaciones1
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto_Vacaciones2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto_Vacaciones2
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto_Vacaciones3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto_Vacaciones3
            End Get
        End Property

        Public ReadOnly Property Fecha_Vto_Vacaciones4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Vto_Vacaciones4
            End Get
        End Property

        Public ReadOnly Property Dias_Vto_Vacaciones1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Vto_Vacaciones1
            End Get
        End Property

        Public ReadOnly Property Dias_Vto_Vacaciones2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Vto_Vacaciones2
            End Get
        End Property

        Public ReadOnly Property Dias_Vto_Vacaciones3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Vto_Vacaciones3
            End Get
        End Property

        Public ReadOnly Property Dias_Vto_Vacaciones4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDias_Vto_Vacaciones4
            End Get
        End Property

        Public ReadOnly Property En_Vacaciones_No_PedidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEn_Vacaciones_No_Pedidos
            End Get
        End Property

        Public ReadOnly Property En_Vacaciones_No_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEn_Vacaciones_No_Albaranes
            End Get
        End Property

        Public ReadOnly Property En_Vacaciones_No_FacturasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEn_Vacaciones_No_Facturas
            End Get
        End Property

        Public ReadOnly Property Responsable_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResponsable_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Direccion_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Poblacion_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Telefono1_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Telefono2_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property EMail_TrazabilidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMail_Trazabilidad
            End Get
        End Property

        Public ReadOnly Property Codigo_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Iva
            End Get
        End Property

        Public ReadOnly Property PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPais
            End Get
        End Property

        Public ReadOnly Property Persona_QueEfectua_BloqueoVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersona_QueEfectua_BloqueoVentas
            End Get
        End Property

        Public ReadOnly Property Porcen_Retencion_ComercialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Retencion_Comercial
            End Get
        End Property

        Public ReadOnly Property UnaFra_Por_DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnaFra_Por_Delegacion
            End Get
        End Property

        Public ReadOnly Property UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion
            End Get
        End Property

        Public ReadOnly Property Tipo_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Cliente
            End Get
        End Property

        Public ReadOnly Property Tpv_QueTarifaAplicarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpv_QueTarifaAplicar
            End Get
        End Property

        Public ReadOnly Property RiesgoEnEmpresaDeCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiesgoEnEmpresaDeCredito
            End Get
        End Property

        Public ReadOnly Property Tipo_RemesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Remesa
            End Get
        End Property

        Public ReadOnly Property Aplicar_Tarifa_En_VentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Tarifa_En_Venta
            End Get
        End Property

        Public ReadOnly Property Cliente_ModificadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente_Modificado
            End Get
        End Property

        Public ReadOnly Property Aplicar_Ofertas_En_TPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAplicar_Ofertas_En_TPV
            End Get
        End Property

        Public ReadOnly Property Tarifa_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarifa_Cliente
            End Get
        End Property

        Public ReadOnly Property Serie_Venta_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Venta_Tpv
            End Get
        End Property

        Public ReadOnly Property Opcion_Documentos_TpvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_Documentos_Tpv
            End Get
        End Property

        Public ReadOnly Property Relaciones_PublicasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelaciones_Publicas
            End Get
        End Property

        Public ReadOnly Property ClienteDePago_EnTicketsPendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteDePago_EnTicketsPendientes
            End Get
        End Property

        Public ReadOnly Property Ruta_FotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Foto
            End Get
        End Property

        Public ReadOnly Property Fecha_NacimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Nacimiento
            End Get
        End Property

        Public ReadOnly Property Hombre_MujerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHombre_Mujer
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Fecha1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Fecha1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Fecha2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Fecha2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Fecha3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Fecha3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Descripcion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Descripcion1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Descripcion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Descripcion2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Descripcion3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Descripcion3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Dia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Dia1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Dia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Dia2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_Dia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_Dia3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDia1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDia1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDia2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDia2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDia3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDia3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes3
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes4
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes5
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DiaMes6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DiaMes6
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDiaMes1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDiaMes1
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDiaMes2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDiaMes2
            End Get
        End Property

        Public ReadOnly Property Recordatorio_DescDiaMes3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordatorio_DescDiaMes3
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada1
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada2
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada3
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada4
            End Get
        End Property

        Public ReadOnly Property Ficha_Entrada5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFicha_Entrada5
            End Get
        End Property

        Public ReadOnly Property Enviar_Email_PublicidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Email_Publicidad
            End Get
        End Property

        Public ReadOnly Property Puntos_FusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuntos_Fusion
            End Get
        End Property

        Public ReadOnly Property Fecha_FusionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Fusion
            End Get
        End Property

        Public ReadOnly Property Deshabilitar_Sin_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeshabilitar_Sin_Empleado
            End Get
        End Property

        Public ReadOnly Property Importe_Cobrado_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Cobrado_Albaranes
            End Get
        End Property

        Public ReadOnly Property SEPA_BICColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_BIC
            End Get
        End Property

        Public ReadOnly Property SEPA_Estado_RecibosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Estado_Recibos
            End Get
        End Property

        Public ReadOnly Property SEPA_IBAM_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_IBAM_Anterior
            End Get
        End Property

        Public ReadOnly Property SEPA_Cta_Corriente_AnteriorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Cta_Corriente_Anterior
            End Get
        End Property

        Public ReadOnly Property SEPA_Notificar_Cambio_CuentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Notificar_Cambio_Cuenta
            End Get
        End Property

        Public ReadOnly Property SEPA_Notificar_cambio_BancoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Notificar_cambio_Banco
            End Get
        End Property

        Public ReadOnly Property SEPA_Codigo_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Codigo_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Fecha_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Fecha_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Comunicar_Ref_MandatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Comunicar_Ref_Mandato
            End Get
        End Property

        Public ReadOnly Property SEPA_Codigo_PaisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPA_Codigo_Pais
            End Get
        End Property

        Public ReadOnly Property Codigo_PulseraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Pulsera
            End Get
        End Property

        Public ReadOnly Property AvisosEnAlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisosEnAlbaranes
            End Get
        End Property

        Public ReadOnly Property Codigo_Calle_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_SDO
            End Get
        End Property

        Public ReadOnly Property Codigo_Calle_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Calle_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Direccion_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Codigo_Postal_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Poblacion_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Tel_Fijo_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Fijo_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Tel_Movil_Envio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Movil_Envio_SDO
            End Get
        End Property

        Public ReadOnly Property Entrega_Cliente_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrega_Cliente_SDO
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido1_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido1_SDO
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido2_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido2_SDO
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido3_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido3_SDO
            End Get
        End Property

        Public ReadOnly Property Nota_Ultimo_Pedido4_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota_Ultimo_Pedido4_SDO
            End Get
        End Property

        Public ReadOnly Property Tipo_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Terminal_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Fecha_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Importe_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property Total_Ventas_Mes_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas_Mes_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_Mes_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_Mes_SDO
            End Get
        End Property

        Public ReadOnly Property Mes_Ventas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMes_Ventas_SDO
            End Get
        End Property

        Public ReadOnly Property Total_ventas_Anyo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_ventas_Anyo_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_Anyo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_Anyo_SDO
            End Get
        End Property

        Public ReadOnly Property Anyo_Ventas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnyo_Ventas_SDO
            End Get
        End Property

        Public ReadOnly Property Total_Ventas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal_Ventas_SDO
            End Get
        End Property

        Public ReadOnly Property Numero_Ventas_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Ventas_SDO
            End Get
        End Property

        Public ReadOnly Property Codigo_Zona_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Zona_Envio
            End Get
        End Property

        Public ReadOnly Property Descripcion_Zona_EnvioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion_Zona_Envio
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Calle
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_Oferta_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Oferta_Calle
            End Get
        End Property

        Public ReadOnly Property Dto_Oferta_CalleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Oferta_Calle
            End Get
        End Property

        Public ReadOnly Property Tipo_Oferta_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Oferta_Zona
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_Oferta_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Oferta_Zona
            End Get
        End Property

        Public ReadOnly Property Dto_Oferta_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto_Oferta_Zona
            End Get
        End Property

        Public ReadOnly Property Codigo_ZonaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Zona
            End Get
        End Property

        Public ReadOnly Property Serie_Venta_Tpv2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Venta_Tpv2
            End Get
        End Property

        Public ReadOnly Property Serie_Venta_Tpv3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Venta_Tpv3
            End Get
        End Property

        Public ReadOnly Property Perfil_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_Plus
            End Get
        End Property

        Public ReadOnly Property Fecha_CaducidadTarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_CaducidadTarjeta
            End Get
        End Property

        Public ReadOnly Property EnviarDocumentacionPorEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviarDocumentacionPorEmail
            End Get
        End Property

        Public ReadOnly Property TipoDocumento_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoDocumento_Cliente
            End Get
        End Property

        Public ReadOnly Property Serie_Ultimo_Consumo_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Ultimo_Consumo_SDO
            End Get
        End Property

        Public ReadOnly Property CodigoPaisResidencia_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigoPaisResidencia_Cliente
            End Get
        End Property

        Public ReadOnly Property Nombre_Fiscal_LargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Fiscal_Largo
            End Get
        End Property

        Public ReadOnly Property _AliasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlias
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Tpv_ClientesRow
            Get
                Return CType(Me.Rows(index),Tpv_ClientesRow)
            End Get
        End Property

        Public Event Tpv_ClientesRowChanging As Tpv_ClientesRowChangeEventHandler

        Public Event Tpv_ClientesRowChanged As Tpv_ClientesRowChangeEventHandler

        Public Event Tpv_ClientesRowDeleting As Tpv_ClientesRowChangeEventHandler

        Public Event Tpv_ClientesRowDeleted As Tpv_ClientesRowChangeEventHandler

        Public Overloads Sub AddTpv_ClientesRow(ByVal row As Tpv_ClientesRow)
            Me.Rows.Add(row)
        End Sub

        Public Function NewTpv_ClientesRow() As Tpv_ClientesRow
            Return CType(Me.NewRow,Tpv_ClientesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Tpv_ClientesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Tpv_ClientesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Tpv_ClientesRowChanged(Me, New Tpv_ClientesRowChangeEvent(CType(e.Row,Tpv_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Tpv_ClientesRowChanging(Me, New Tpv_ClientesRowChangeEvent(CType(e.Row,Tpv_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Tpv_ClientesRowDeleted(Me, New Tpv_ClientesRowChangeEvent(CType(e.Row,Tpv_ClientesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Tpv_ClientesRowDeleting(Me, New Tpv_ClientesRowChangeEvent(CType(e.Row,Tpv_ClientesRow), e.Action))
        End Sub

        Public Sub RemoveTpv_ClientesRow(ByVal row As Tpv_ClientesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Tpv_ClientesRow
        Inherits Global.System.Data.DataRow

        Private tableTpv_Clientes As Tpv_ClientesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTpv_Clientes = CType(Me.Table,Tpv_ClientesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.CodigoColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Nombre_FiscalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Nombre_FiscalColumn) = value
            End Set
        End Property

        Public Property Nombre_Comercial() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Nombre_ComercialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Comercial' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Nombre_ComercialColumn) = value
            End Set
        End Property

        Public Property Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.DireccionColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.PoblacionColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.ProvinciaColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tel_FijoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tel_FijoColumn) = value
            End Set
        End Property

        Public Property Tel_Movil() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tel_MovilColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tel_MovilColumn) = value
            End Set
        End Property

        Public Property Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nif' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.NifColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.E_MailColumn) = value
            End Set
        End Property

        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Observaciones' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.ObservacionesColumn) = value
            End Set
        End Property

        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuento' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.DescuentoColumn) = value
            End Set
        End Property

        Public Property Cliente_Habitual() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Cliente_HabitualColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_Habitual' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Cliente_HabitualColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property Forma_Pago() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Forma_PagoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Forma_PagoColumn) = value
            End Set
        End Property

        Public Property Recargo_Equiv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recargo_EquivColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recargo_Equiv' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recargo_EquivColumn) = value
            End Set
        End Property

        Public Property Dia_Pago1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Dia_Pago1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dia_Pago1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Dia_Pago1Column) = value
            End Set
        End Property

        Public Property Dia_Pago2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Dia_Pago2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dia_Pago2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Dia_Pago2Column) = value
            End Set
        End Property

        Public Property Cuenta_Corriente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Cuenta_CorrienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_Corriente' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Cuenta_CorrienteColumn) = value
            End Set
        End Property

        Public Property Albaranes_No_Valorados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Albaranes_No_ValoradosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Albaranes_No_Valorados' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Albaranes_No_ValoradosColumn) = value
            End Set
        End Property

        Public Property Credito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.CreditoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Credito' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.CreditoColumn) = value
            End Set
        End Property

        Public Property Facturar_Desde_Tpv_Que_Hacer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Facturar_Desde_Tpv_Que_HacerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Facturar_Desde_Tpv_Que_Hacer' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Facturar_Desde_Tpv_Que_HacerColumn) = value
            End Set
        End Property

        Public Property Terminal_Facturar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Terminal_FacturarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Facturar' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Terminal_FacturarColumn) = value
            End Set
        End Property

        Public Property Pedir_Cobro_Facturar_Tpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Pedir_Cobro_Facturar_TpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Cobro_Facturar_Tpv' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Pedir_Cobro_Facturar_TpvColumn) = value
            End Set
        End Property

        Public Property Imp_Pendiente_Cobrar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Imp_Pendiente_CobrarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Pendiente_Cobrar' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Imp_Pendiente_CobrarColumn) = value
            End Set
        End Property

        Public Property Imp_Pendiente_Facturar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Imp_Pendiente_FacturarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Pendiente_Facturar' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Imp_Pendiente_FacturarColumn) = value
            End Set
        End Property

        Public Property Total_Credito_Pendiente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Total_Credito_PendienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Credito_Pendiente' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Total_Credito_PendienteColumn) = value
            End Set
        End Property

        Public Property Imp_Max_Credito() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Imp_Max_CreditoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Max_Credito' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Imp_Max_CreditoColumn) = value
            End Set
        End Property

        Public Property Avisar_Credito_Superado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Avisar_Credito_SuperadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avisar_Credito_Superado' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Avisar_Credito_SuperadoColumn) = value
            End Set
        End Property

        Public Property No_Pend_Si_Credito_Superado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.No_Pend_Si_Credito_SuperadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Pend_Si_Credito_Superado' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.No_Pend_Si_Credito_SuperadoColumn) = value
            End Set
        End Property

        Public Property Emitir_Fra_Por_Empleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Emitir_Fra_Por_EmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emitir_Fra_Por_Empleado' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Emitir_Fra_Por_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Cuenta_PGC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Cuenta_PGCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cuenta_PGC' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Cuenta_PGCColumn) = value
            End Set
        End Property

        Public Property Fecha_Alta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_AltaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Alta' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_AltaColumn) = value
            End Set
        End Property

        Public Property Direccion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Direccion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Direccion2Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Telefono2Column) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.FaxColumn) = value
            End Set
        End Property

        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Web' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.WebColumn) = value
            End Set
        End Property

        Public Property Direccion1_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Direccion1_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion1_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Direccion1_EnvioColumn) = value
            End Set
        End Property

        Public Property Direccion2_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Direccion2_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion2_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Direccion2_EnvioColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_Postal_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_Postal_EnvioColumn) = value
            End Set
        End Property

        Public Property Poblacion_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Poblacion_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Poblacion_EnvioColumn) = value
            End Set
        End Property

        Public Property Provincia_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Provincia_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Provincia_EnvioColumn) = value
            End Set
        End Property

        Public Property Telefono1_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Telefono1_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Telefono1_EnvioColumn) = value
            End Set
        End Property

        Public Property Telefono2_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Telefono2_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Telefono2_EnvioColumn) = value
            End Set
        End Property

        Public Property Fax_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fax_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fax_EnvioColumn) = value
            End Set
        End Property

        Public Property EMail_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.EMail_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.EMail_EnvioColumn) = value
            End Set
        End Property

        Public Property Forma_Envio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Forma_EnvioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Envio' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Forma_EnvioColumn) = value
            End Set
        End Property

        Public Property Codigo_Agencia_Transporte() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_Agencia_TransporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Agencia_Transporte' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_Agencia_TransporteColumn) = value
            End Set
        End Property

        Public Property Retencion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.RetencionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Retencion' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.RetencionColumn) = value
            End Set
        End Property

        Public Property Porcen_Retencion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Porcen_RetencionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Retencion' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Porcen_RetencionColumn) = value
            End Set
        End Property

        Public Property Num_Copias_Fra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Num_Copias_FraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Num_Copias_Fra' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Num_Copias_FraColumn) = value
            End Set
        End Property

        Public Property Importe_Pendiente_Pedidos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Importe_Pendiente_PedidosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pendiente_Pedidos' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Importe_Pendiente_PedidosColumn) = value
            End Set
        End Property

        Public Property Importe_Pendiente_Albaranes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Importe_Pendiente_AlbaranesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pendiente_Albaranes' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Importe_Pendiente_AlbaranesColumn) = value
            End Set
        End Property

        Public Property Importe_Pendiente_Facturas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Importe_Pendiente_FacturasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Pendiente_Facturas' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Importe_Pendiente_FacturasColumn) = value
            End Set
        End Property

        Public Property Total_Credito_Disponible() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Total_Credito_DisponibleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Credito_Disponible' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Total_Credito_DisponibleColumn) = value
            End Set
        End Property

        Public Property Bloquear_Si_Credito_Superado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Bloquear_Si_Credito_SuperadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloquear_Si_Credito_Superado' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Bloquear_Si_Credito_SuperadoColumn) = value
            End Set
        End Property

        Public Property Inicio_Cta_IBAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Inicio_Cta_IBANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Inicio_Cta_IBAN' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Inicio_Cta_IBANColumn) = value
            End Set
        End Property

        Public Property Nombre_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Nombre_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Banco' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Nombre_BancoColumn) = value
            End Set
        End Property

        Public Property Direccion_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Direccion_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Banco' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Direccion_BancoColumn) = value
            End Set
        End Property

        Public Property Poblacion_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Poblacion_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Banco' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Poblacion_BancoColumn) = value
            End Set
        End Property

        Public Property Telefono_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Telefono_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono_Banco' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Telefono_BancoColumn) = value
            End Set
        End Property

        Public Property EMail_Banco() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.EMail_BancoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail_Banco' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.EMail_BancoColumn) = value
            End Set
        End Property

        Public Property Representante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.RepresentanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Representante' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.RepresentanteColumn) = value
            End Set
        End Property

        Public Property Porcen_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Porcen_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Comision' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Porcen_ComisionColumn) = value
            End Set
        End Property

        Public Property Zona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.ZonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zona' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.ZonaColumn) = value
            End Set
        End Property

        Public Property Bloquear_Ventas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Bloquear_VentasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bloquear_Ventas' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Bloquear_VentasColumn) = value
            End Set
        End Property

        Public Property Motivo_Bloqueo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Motivo_BloqueoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo_Bloqueo' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Motivo_BloqueoColumn) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Bloqueo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Inicio_BloqueoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Bloqueo' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Inicio_BloqueoColumn) = value
            End Set
        End Property

        Public Property Fecha_Final_Bloqueo() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Final_BloqueoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Bloqueo' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Final_BloqueoColumn) = value
            End Set
        End Property

        Public Property Una_Fra_Por_Albaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Una_Fra_Por_AlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Una_Fra_Por_Albaran' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Una_Fra_Por_AlbaranColumn) = value
            End Set
        End Property

        Public Property Minimo_A_Facturar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Minimo_A_FacturarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Minimo_A_Facturar' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Minimo_A_FacturarColumn) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Vacaciones1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Inicio_Vacaciones1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Vacaciones1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Inicio_Vacaciones1Column) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Vacaciones2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Inicio_Vacaciones2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Vacaciones2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Inicio_Vacaciones2Column) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Vacaciones3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Inicio_Vacaciones3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Vacaciones3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Inicio_Vacaciones3Column) = value
            End Set
        End Property

        Public Property Fecha_Inicio_Vacaciones4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Inicio_Vacaciones4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicio_Vacaciones4' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Inicio_Vacaciones4Column) = value
            End Set
        End Property

        Public Property Fecha_Final_Vacaciones1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Final_Vacaciones1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Vacaciones1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Final_Vacaciones1Column) = value
            End Set
        End Property

        Public Property Fecha_Final_Vacaciones2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Final_Vacaciones2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Vacaciones2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Final_Vacaciones2Column) = value
            End Set
        End Property

        Public Property Fecha_Final_Vacaciones3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Final_Vacaciones3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Vacaciones3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Final_Vacaciones3Column) = value
            End Set
        End Property

        Public Property Fecha_Final_Vacaciones4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Final_Vacaciones4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final_Vacaciones4' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Final_Vacaciones4Column) = value
            End Set
        End Property

        Public Property Fecha_Vto_Vacaciones1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Vto_Vacaciones1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto_Vacaciones1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Vto_Vacaciones1Column) = value
            End Set
        End Property

        Public Property Fecha_Vto_Vacaciones2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Vto_Vacaciones2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto_Vacaciones2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Vto_Vacaciones2Column) = value
            End Set
        End Property

        Public Property Fecha_Vto_Vacaciones3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Vto_Vacaciones3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto_Vacaciones3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Vto_Vacaciones3Column) = value
            End Set
        End Property

        Public Property Fecha_Vto_Vacaciones4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Vto_Vacaciones4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Vto_Vacaciones4' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Vto_Vacaciones4Column) = value
            End Set
        End Property

        Public Property Dias_Vto_Vacaciones1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Dias_Vto_Vacaciones1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Vto_Vacaciones1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Dias_Vto_Vacaciones1Column) = value
            End Set
        End Property

        Public Property Dias_Vto_Vacaciones2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Dias_Vto_Vacaciones2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Vto_Vacaciones2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Dias_Vto_Vacaciones2Column) = value
            End Set
        End Property

        Public Property Dias_Vto_Vacaciones3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Dias_Vto_Vacaciones3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Vto_Vacaciones3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Dias_Vto_Vacaciones3Column) = value
            End Set
        End Property

        Public Property Dias_Vto_Vacaciones4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Dias_Vto_Vacaciones4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dias_Vto_Vacaciones4' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Dias_Vto_Vacaciones4Column) = value
            End Set
        End Property

        Public Property En_Vacaciones_No_Pedidos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.En_Vacaciones_No_PedidosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'En_Vacaciones_No_Pedidos' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.En_Vacaciones_No_PedidosColumn) = value
            End Set
        End Property

        Public Property En_Vacaciones_No_Albaranes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.En_Vacaciones_No_AlbaranesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'En_Vacaciones_No_Albaranes' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.En_Vacaciones_No_AlbaranesColumn) = value
            End Set
        End Property

        Public Property En_Vacaciones_No_Facturas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.En_Vacaciones_No_FacturasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'En_Vacaciones_No_Facturas' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.En_Vacaciones_No_FacturasColumn) = value
            End Set
        End Property

        Public Property Responsable_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Responsable_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Responsable_Trazabilidad' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Responsable_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Direccion_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Direccion_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Trazabilidad' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Direccion_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_Postal_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal_Trazabilidad' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_Postal_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Poblacion_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Poblacion_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Trazabilidad' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Poblacion_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Telefono1_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Telefono1_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1_Trazabilidad' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Telefono1_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Telefono2_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Telefono2_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2_Trazabilidad' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Telefono2_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property EMail_Trazabilidad() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.EMail_TrazabilidadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMail_Trazabilidad' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.EMail_TrazabilidadColumn) = value
            End Set
        End Property

        Public Property Codigo_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Iva' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_IvaColumn) = value
            End Set
        End Property

        Public Property Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pais' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.PaisColumn) = value
            End Set
        End Property

        Public Property Persona_QueEfectua_BloqueoVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Persona_QueEfectua_BloqueoVentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Persona_QueEfectua_BloqueoVentas' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Persona_QueEfectua_BloqueoVentasColumn) = value
            End Set
        End Property

        Public Property Porcen_Retencion_Comercial() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Porcen_Retencion_ComercialColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Retencion_Comercial' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Porcen_Retencion_ComercialColumn) = value
            End Set
        End Property

        Public Property UnaFra_Por_Delegacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.UnaFra_Por_DelegacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnaFra_Por_Delegacion' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.UnaFra_Por_DelegacionColumn) = value
            End Set
        End Property

        Public Property UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacionColumn) = value
            End Set
        End Property

        Public Property Tipo_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tipo_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Cliente' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tipo_ClienteColumn) = value
            End Set
        End Property

        Public Property Tpv_QueTarifaAplicar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tpv_QueTarifaAplicarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tpv_QueTarifaAplicar' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tpv_QueTarifaAplicarColumn) = value
            End Set
        End Property

        Public Property RiesgoEnEmpresaDeCredito() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.RiesgoEnEmpresaDeCreditoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RiesgoEnEmpresaDeCredito' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.RiesgoEnEmpresaDeCreditoColumn) = value
            End Set
        End Property

        Public Property Tipo_Remesa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tipo_RemesaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Remesa' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tipo_RemesaColumn) = value
            End Set
        End Property

        Public Property Aplicar_Tarifa_En_Venta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Aplicar_Tarifa_En_VentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Tarifa_En_Venta' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Aplicar_Tarifa_En_VentaColumn) = value
            End Set
        End Property

        Public Property Cliente_Modificado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Cliente_ModificadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cliente_Modificado' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Cliente_ModificadoColumn) = value
            End Set
        End Property

        Public Property Aplicar_Ofertas_En_TPV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Aplicar_Ofertas_En_TPVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aplicar_Ofertas_En_TPV' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Aplicar_Ofertas_En_TPVColumn) = value
            End Set
        End Property

        Public Property Tarifa_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tarifa_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarifa_Cliente' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tarifa_ClienteColumn) = value
            End Set
        End Property

        Public Property Serie_Venta_Tpv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Serie_Venta_TpvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Venta_Tpv' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Serie_Venta_TpvColumn) = value
            End Set
        End Property

        Public Property Opcion_Documentos_Tpv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Opcion_Documentos_TpvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_Documentos_Tpv' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Opcion_Documentos_TpvColumn) = value
            End Set
        End Property

        Public Property Relaciones_Publicas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Relaciones_PublicasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Relaciones_Publicas' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Relaciones_PublicasColumn) = value
            End Set
        End Property

        Public Property ClienteDePago_EnTicketsPendientes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.ClienteDePago_EnTicketsPendientesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClienteDePago_EnTicketsPendientes' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.ClienteDePago_EnTicketsPendientesColumn) = value
            End Set
        End Property

        Public Property Ruta_Foto() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Ruta_FotoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Foto' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Ruta_FotoColumn) = value
            End Set
        End Property

        Public Property Fecha_Nacimiento() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_NacimientoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Nacimiento' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_NacimientoColumn) = value
            End Set
        End Property

        Public Property Hombre_Mujer() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Hombre_MujerColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hombre_Mujer' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Hombre_MujerColumn) = value
            End Set
        End Property

        Public Property Recordatorio_Fecha1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Fecha1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Fecha1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Fecha1Column) = value
            End Set
        End Property

        Public Property Recordatorio_Fecha2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Fecha2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Fecha2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Fecha2Column) = value
            End Set
        End Property

        Public Property Recordatorio_Fecha3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Fecha3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Fecha3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Fecha3Column) = value
            End Set
        End Property

        Public Property Recordatorio_Descripcion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Descripcion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Descripcion1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Descripcion1Column) = value
            End Set
        End Property

        Public Property Recordatorio_Descripcion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Descripcion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Descripcion2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Descripcion2Column) = value
            End Set
        End Property

        Public Property Recordatorio_Descripcion3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Descripcion3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Descripcion3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Descripcion3Column) = value
            End Set
        End Property

        Public Property Recordatorio_Dia1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Dia1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Dia1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Dia1Column) = value
            End Set
        End Property

        Public Property Recordatorio_Dia2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Dia2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Dia2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Dia2Column) = value
            End Set
        End Property

        Public Property Recordatorio_Dia3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_Dia3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_Dia3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_Dia3Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDia1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DescDia1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDia1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DescDia1Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDia2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DescDia2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDia2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DescDia2Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDia3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DescDia3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDia3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DescDia3Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DiaMes1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DiaMes1Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DiaMes2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DiaMes2Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DiaMes3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DiaMes3Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DiaMes4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes4' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DiaMes4Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DiaMes5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes5' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DiaMes5Column) = value
            End Set
        End Property

        Public Property Recordatorio_DiaMes6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DiaMes6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DiaMes6' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DiaMes6Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDiaMes1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DescDiaMes1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDiaMes1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DescDiaMes1Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDiaMes2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DescDiaMes2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDiaMes2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DescDiaMes2Column) = value
            End Set
        End Property

        Public Property Recordatorio_DescDiaMes3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Recordatorio_DescDiaMes3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recordatorio_DescDiaMes3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Recordatorio_DescDiaMes3Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Ficha_Entrada1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada1' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Ficha_Entrada1Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Ficha_Entrada2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Ficha_Entrada2Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Ficha_Entrada3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Ficha_Entrada3Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Ficha_Entrada4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada4' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Ficha_Entrada4Column) = value
            End Set
        End Property

        Public Property Ficha_Entrada5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Ficha_Entrada5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ficha_Entrada5' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Ficha_Entrada5Column) = value
            End Set
        End Property

        Public Property Enviar_Email_Publicidad() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Enviar_Email_PublicidadColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Email_Publicidad' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Enviar_Email_PublicidadColumn) = value
            End Set
        End Property

        Public Property Puntos_Fusion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Puntos_FusionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Puntos_Fusion' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Puntos_FusionColumn) = value
            End Set
        End Property

        Public Property Fecha_Fusion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_FusionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Fusion' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_FusionColumn) = value
            End Set
        End Property

        Public Property Deshabilitar_Sin_Empleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Deshabilitar_Sin_EmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deshabilitar_Sin_Empleado' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Deshabilitar_Sin_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Importe_Cobrado_Albaranes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Importe_Cobrado_AlbaranesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Cobrado_Albaranes' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Importe_Cobrado_AlbaranesColumn) = value
            End Set
        End Property

        Public Property SEPA_BIC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_BICColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_BIC' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_BICColumn) = value
            End Set
        End Property

        Public Property SEPA_Estado_Recibos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_Estado_RecibosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Estado_Recibos' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_Estado_RecibosColumn) = value
            End Set
        End Property

        Public Property SEPA_IBAM_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_IBAM_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_IBAM_Anterior' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_IBAM_AnteriorColumn) = value
            End Set
        End Property

        Public Property SEPA_Cta_Corriente_Anterior() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_Cta_Corriente_AnteriorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Cta_Corriente_Anterior' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_Cta_Corriente_AnteriorColumn) = value
            End Set
        End Property

        Public Property SEPA_Notificar_Cambio_Cuenta() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_Notificar_Cambio_CuentaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Notificar_Cambio_Cuenta' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_Notificar_Cambio_CuentaColumn) = value
            End Set
        End Property

        Public Property SEPA_Notificar_cambio_Banco() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_Notificar_cambio_BancoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Notificar_cambio_Banco' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_Notificar_cambio_BancoColumn) = value
            End Set
        End Property

        Public Property SEPA_Codigo_Mandato() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_Codigo_MandatoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Codigo_Mandato' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_Codigo_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Fecha_Mandato() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_Fecha_MandatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Fecha_Mandato' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_Fecha_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Comunicar_Ref_Mandato() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_Comunicar_Ref_MandatoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Comunicar_Ref_Mandato' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_Comunicar_Ref_MandatoColumn) = value
            End Set
        End Property

        Public Property SEPA_Codigo_Pais() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.SEPA_Codigo_PaisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPA_Codigo_Pais' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.SEPA_Codigo_PaisColumn) = value
            End Set
        End Property

        Public Property Codigo_Pulsera() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_PulseraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Pulsera' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_PulseraColumn) = value
            End Set
        End Property

        Public Property AvisosEnAlbaranes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.AvisosEnAlbaranesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisosEnAlbaranes' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.AvisosEnAlbaranesColumn) = value
            End Set
        End Property

        Public Property Codigo_Calle_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_Calle_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Calle_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_Calle_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Numero_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Numero_SDOColumn) = value
            End Set
        End Property

        Public Property Codigo_Calle_Envio_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_Calle_Envio_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Calle_Envio_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_Calle_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Direccion_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Direccion_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Envio_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Direccion_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Numero_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Envio_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Numero_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Codigo_Postal_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_Postal_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal_Envio_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_Postal_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Poblacion_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Poblacion_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion_Envio_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Poblacion_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Tel_Fijo_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tel_Fijo_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Fijo_Envio_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tel_Fijo_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Tel_Movil_Envio_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tel_Movil_Envio_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tel_Movil_Envio_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tel_Movil_Envio_SDOColumn) = value
            End Set
        End Property

        Public Property Entrega_Cliente_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Entrega_Cliente_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrega_Cliente_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Entrega_Cliente_SDOColumn) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido1_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Nota_Ultimo_Pedido1_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido1_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Nota_Ultimo_Pedido1_SDOColumn) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido2_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Nota_Ultimo_Pedido2_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido2_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Nota_Ultimo_Pedido2_SDOColumn) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido3_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Nota_Ultimo_Pedido3_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido3_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Nota_Ultimo_Pedido3_SDOColumn) = value
            End Set
        End Property

        Public Property Nota_Ultimo_Pedido4_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Nota_Ultimo_Pedido4_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nota_Ultimo_Pedido4_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Nota_Ultimo_Pedido4_SDOColumn) = value
            End Set
        End Property

        Public Property Tipo_Ultimo_Consumo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Tipo_Ultimo_Consumo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Ultimo_Consumo_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Tipo_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Ultimo_Consumo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Numero_Ultimo_Consumo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ultimo_Consumo_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Numero_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Terminal_Ultimo_Consumo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Terminal_Ultimo_Consumo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Ultimo_Consumo_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Terminal_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Fecha_Ultimo_Consumo_SDO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_Ultimo_Consumo_SDOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Ultimo_Consumo_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Importe_Ultimo_Consumo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Importe_Ultimo_Consumo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe_Ultimo_Consumo_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Importe_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property Total_Ventas_Mes_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Total_Ventas_Mes_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas_Mes_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Total_Ventas_Mes_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas_Mes_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Numero_Ventas_Mes_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_Mes_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Numero_Ventas_Mes_SDOColumn) = value
            End Set
        End Property

        Public Property Mes_Ventas_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Mes_Ventas_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mes_Ventas_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Mes_Ventas_SDOColumn) = value
            End Set
        End Property

        Public Property Total_ventas_Anyo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Total_ventas_Anyo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_ventas_Anyo_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Total_ventas_Anyo_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas_Anyo_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Numero_Ventas_Anyo_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_Anyo_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Numero_Ventas_Anyo_SDOColumn) = value
            End Set
        End Property

        Public Property Anyo_Ventas_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Anyo_Ventas_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Anyo_Ventas_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Anyo_Ventas_SDOColumn) = value
            End Set
        End Property

        Public Property Total_Ventas_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Total_Ventas_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Total_Ventas_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Total_Ventas_SDOColumn) = value
            End Set
        End Property

        Public Property Numero_Ventas_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Numero_Ventas_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Ventas_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Numero_Ventas_SDOColumn) = value
            End Set
        End Property

        Public Property Codigo_Zona() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Codigo_ZonaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Zona' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Codigo_ZonaColumn) = value
            End Set
        End Property

        Public Property Serie_Venta_Tpv2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Serie_Venta_Tpv2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Venta_Tpv2' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Serie_Venta_Tpv2Column) = value
            End Set
        End Property

        Public Property Serie_Venta_Tpv3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Serie_Venta_Tpv3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Venta_Tpv3' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Serie_Venta_Tpv3Column) = value
            End Set
        End Property

        Public Property Perfil_Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Perfil_PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_Plus' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Perfil_PlusColumn) = value
            End Set
        End Property

        Public Property Fecha_CaducidadTarjeta() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Fecha_CaducidadTarjetaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_CaducidadTarjeta' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Fecha_CaducidadTarjetaColumn) = value
            End Set
        End Property

        Public Property TipoDocumento_Cliente() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.TipoDocumento_ClienteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoDocumento_Cliente' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.TipoDocumento_ClienteColumn) = value
            End Set
        End Property

        Public Property Serie_Ultimo_Consumo_SDO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Serie_Ultimo_Consumo_SDOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Ultimo_Consumo_SDO' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Serie_Ultimo_Consumo_SDOColumn) = value
            End Set
        End Property

        Public Property CodigoPaisResidencia_Cliente() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.CodigoPaisResidencia_ClienteColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CodigoPaisResidencia_Cliente' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.CodigoPaisResidencia_ClienteColumn) = value
            End Set
        End Property

        Public Property Nombre_Fiscal_Largo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes.Nombre_Fiscal_LargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Fiscal_Largo' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes.Nombre_Fiscal_LargoColumn) = value
            End Set
        End Property

        Public Property _Alias() As String
            Get
                Try 
                    Return CType(Me(Me.tableTpv_Clientes._AliasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '_Alias' in table 'Tpv_Clientes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTpv_Clientes._AliasColumn) = value
            End Set
        End Property
    End Class

    Public Class Tpv_ClientesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Tpv_ClientesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Tpv_ClientesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Tpv_ClientesRow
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

    Partial Public Class Clientes_DelegacionesDataTable
        Inherits Global.System.Data.TypedTableBase(Of Clientes_DelegacionesRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnDelegacion As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnDireccion1 As Global.System.Data.DataColumn

        Private columnDireccion2 As Global.System.Data.DataColumn

        Private columnCodigo_Postal As Global.System.Data.DataColumn

        Private columnPoblacion As Global.System.Data.DataColumn

        Private columnProvincia As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnFax As Global.System.Data.DataColumn

        Private columnE_Mail As Global.System.Data.DataColumn

        Private columnCodigo_Agencia As Global.System.Data.DataColumn

        Private columnNombre_Agencia As Global.System.Data.DataColumn

        Private columnPersona_Contacto As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes_Delegaciones"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property DelegacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDelegacion
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Direccion1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion1
            End Get
        End Property

        Public ReadOnly Property Direccion2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion2
            End Get
        End Property

        Public ReadOnly Property Codigo_PostalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Postal
            End Get
        End Property

        Public ReadOnly Property PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoblacion
            End Get
        End Property

        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property

        Public ReadOnly Property E_MailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Mail
            End Get
        End Property

        Public ReadOnly Property Codigo_AgenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Agencia
            End Get
        End Property

        Public ReadOnly Property Nombre_AgenciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Agencia
            End Get
        End Property

        Public ReadOnly Property Persona_ContactoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersona_Contacto
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Clientes_DelegacionesRow
            Get
                Return CType(Me.Rows(index),Clientes_DelegacionesRow)
            End Get
        End Property

        Public Event Clientes_DelegacionesRowChanging As Clientes_DelegacionesRowChangeEventHandler

        Public Event Clientes_DelegacionesRowChanged As Clientes_DelegacionesRowChangeEventHandler

        Public Event Clientes_DelegacionesRowDeleting As Clientes_DelegacionesRowChangeEventHandler

        Public Event Clientes_DelegacionesRowDeleted As Clientes_DelegacionesRowChangeEventHandler

        Public Overloads Sub AddClientes_DelegacionesRow(ByVal row As Clientes_DelegacionesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddClientes_DelegacionesRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Delegacion As Decimal, ByVal Nombre As String, ByVal Direccion1 As String, ByVal Direccion2 As String, ByVal Codigo_Postal As String, ByVal Poblacion As String, ByVal Provincia As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal Fax As String, ByVal E_Mail As String, ByVal Codigo_Agencia As Decimal, ByVal Nombre_Agencia As String, ByVal Persona_Contacto As String) As Clientes_DelegacionesRow
            Dim rowClientes_DelegacionesRow As Clientes_DelegacionesRow = CType(Me.NewRow,Clientes_DelegacionesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Delegacion, Nombre, Direccion1, Direccion2, Codigo_Postal, Poblacion, Provincia, Telefono1, Telefono2, Fax, E_Mail, Codigo_Agencia, Nombre_Agencia, Persona_Contacto}
            rowClientes_DelegacionesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientes_DelegacionesRow)
            Return rowClientes_DelegacionesRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Clientes_DelegacionesRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Clientes_DelegacionesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Clientes_DelegacionesDataTable = CType(MyBase.Clone,Clientes_DelegacionesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Clientes_DelegacionesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDelegacion = MyBase.Columns("Delegacion")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnDireccion1 = MyBase.Columns("Direccion1")
            Me.columnDireccion2 = MyBase.Columns("Direccion2")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnCodigo_Agencia = MyBase.Columns("Codigo_Agencia")
            Me.columnNombre_Agencia = MyBase.Columns("Nombre_Agencia")
            Me.columnPersona_Contacto = MyBase.Columns("Persona_Contacto")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDelegacion = New Global.System.Data.DataColumn("Delegacion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDelegacion)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnDireccion1 = New Global.System.Data.DataColumn("Direccion1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion1)
            Me.columnDireccion2 = New Global.System.Data.DataColumn("Direccion2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDireccion2)
            Me.columnCodigo_Postal = New Global.System.Data.DataColumn("Codigo_Postal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Postal)
            Me.columnPoblacion = New Global.System.Data.DataColumn("Poblacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoblacion)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnE_Mail = New Global.System.Data.DataColumn("E_Mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Mail)
            Me.columnCodigo_Agencia = New Global.System.Data.DataColumn("Codigo_Agencia", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Agencia)
            Me.columnNombre_Agencia = New Global.System.Data.DataColumn("Nombre_Agencia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Agencia)
            Me.columnPersona_Contacto = New Global.System.Data.DataColumn("Persona_Contacto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersona_Contacto)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewClientes_DelegacionesRow() As Clientes_DelegacionesRow
            Return CType(Me.NewRow,Clientes_DelegacionesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Clientes_DelegacionesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Clientes_DelegacionesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Clientes_DelegacionesRowChanged(Me, New Clientes_DelegacionesRowChangeEvent(CType(e.Row,Clientes_DelegacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Clientes_DelegacionesRowChanging(Me, New Clientes_DelegacionesRowChangeEvent(CType(e.Row,Clientes_DelegacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Clientes_DelegacionesRowDeleted(Me, New Clientes_DelegacionesRowChangeEvent(CType(e.Row,Clientes_DelegacionesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Clientes_DelegacionesRowDeleting(Me, New Clientes_DelegacionesRowChangeEvent(CType(e.Row,Clientes_DelegacionesRow), e.Action))
        End Sub

        Public Sub RemoveClientes_DelegacionesRow(ByVal row As Clientes_DelegacionesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Clientes_DelegacionesRow
        Inherits Global.System.Data.DataRow

        Private tableClientes_Delegaciones As Clientes_DelegacionesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientes_Delegaciones = CType(Me.Table,Clientes_DelegacionesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.LineaColumn) = value
            End Set
        End Property

        Public Property Delegacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.DelegacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Delegacion' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.DelegacionColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.NombreColumn) = value
            End Set
        End Property

        Public Property Direccion1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.Direccion1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion1' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.Direccion1Column) = value
            End Set
        End Property

        Public Property Direccion2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.Direccion2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion2' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.Direccion2Column) = value
            End Set
        End Property

        Public Property Codigo_Postal() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.Codigo_PostalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Postal' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.Codigo_PostalColumn) = value
            End Set
        End Property

        Public Property Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poblacion' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.PoblacionColumn) = value
            End Set
        End Property

        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Provincia' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.ProvinciaColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.Telefono2Column) = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.FaxColumn) = value
            End Set
        End Property

        Public Property E_Mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.E_MailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_Mail' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.E_MailColumn) = value
            End Set
        End Property

        Public Property Codigo_Agencia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_Delegaciones.Codigo_AgenciaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Agencia' in table 'Clientes_Delegaciones' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_Delegaciones.Codigo_AgenciaColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableClientes_Delegaciones.NombreColumn)
        End Function

        Public Function IsPoblacionNull() As Boolean
            Return Me.IsNull(Me.tableClientes_Delegaciones.PoblacionColumn)
        End Function
    End Class

    Public Class Clientes_DelegacionesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Clientes_DelegacionesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Clientes_DelegacionesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Clientes_DelegacionesRow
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

    Partial Public Class Clientes_PersonasContactoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Clientes_PersonasContactoRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnCargo As Global.System.Data.DataColumn

        Private columnTelefono1 As Global.System.Data.DataColumn

        Private columnTelefono2 As Global.System.Data.DataColumn

        Private columnE_mail As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes_PersonasContacto"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property CargoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCargo
            End Get
        End Property

        Public ReadOnly Property Telefono1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono1
            End Get
        End Property

        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property

        Public ReadOnly Property E_mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_mail
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Clientes_PersonasContactoRow
            Get
                Return CType(Me.Rows(index),Clientes_PersonasContactoRow)
            End Get
        End Property

        Public Event Clientes_PersonasContactoRowChanging As Clientes_PersonasContactoRowChangeEventHandler

        Public Event Clientes_PersonasContactoRowChanged As Clientes_PersonasContactoRowChangeEventHandler

        Public Event Clientes_PersonasContactoRowDeleting As Clientes_PersonasContactoRowChangeEventHandler

        Public Event Clientes_PersonasContactoRowDeleted As Clientes_PersonasContactoRowChangeEventHandler

        Public Overloads Sub AddClientes_PersonasContactoRow(ByVal row As Clientes_PersonasContactoRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddClientes_PersonasContactoRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Nombre As String, ByVal Cargo As String, ByVal Telefono1 As String, ByVal Telefono2 As String, ByVal E_mail As String) As Clientes_PersonasContactoRow
            Dim rowClientes_PersonasContactoRow As Clientes_PersonasContactoRow = CType(Me.NewRow,Clientes_PersonasContactoRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Nombre, Cargo, Telefono1, Telefono2, E_mail}
            rowClientes_PersonasContactoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientes_PersonasContactoRow)
            Return rowClientes_PersonasContactoRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Clientes_PersonasContactoRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Clientes_PersonasContactoRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Clientes_PersonasContactoDataTable = CType(MyBase.Clone,Clientes_PersonasContactoDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Clientes_PersonasContactoDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnCargo = MyBase.Columns("Cargo")
            Me.columnTelefono1 = MyBase.Columns("Telefono1")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnE_mail = MyBase.Columns("E_mail")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnCargo = New Global.System.Data.DataColumn("Cargo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCargo)
            Me.columnTelefono1 = New Global.System.Data.DataColumn("Telefono1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono1)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnE_mail = New Global.System.Data.DataColumn("E_mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_mail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewClientes_PersonasContactoRow() As Clientes_PersonasContactoRow
            Return CType(Me.NewRow,Clientes_PersonasContactoRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Clientes_PersonasContactoRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Clientes_PersonasContactoRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Clientes_PersonasContactoRowChanged(Me, New Clientes_PersonasContactoRowChangeEvent(CType(e.Row,Clientes_PersonasContactoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Clientes_PersonasContactoRowChanging(Me, New Clientes_PersonasContactoRowChangeEvent(CType(e.Row,Clientes_PersonasContactoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Clientes_PersonasContactoRowDeleted(Me, New Clientes_PersonasContactoRowChangeEvent(CType(e.Row,Clientes_PersonasContactoRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Clientes_PersonasContactoRowDeleting(Me, New Clientes_PersonasContactoRowChangeEvent(CType(e.Row,Clientes_PersonasContactoRow), e.Action))
        End Sub

        Public Sub RemoveClientes_PersonasContactoRow(ByVal row As Clientes_PersonasContactoRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Clientes_PersonasContactoRow
        Inherits Global.System.Data.DataRow

        Private tableClientes_PersonasContacto As Clientes_PersonasContactoDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientes_PersonasContacto = CType(Me.Table,Clientes_PersonasContactoDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PersonasContacto.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Clientes_PersonasContacto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PersonasContacto.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PersonasContacto.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Clientes_PersonasContacto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PersonasContacto.LineaColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PersonasContacto.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Clientes_PersonasContacto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PersonasContacto.NombreColumn) = value
            End Set
        End Property

        Public Property Cargo() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PersonasContacto.CargoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cargo' in table 'Clientes_PersonasContacto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PersonasContacto.CargoColumn) = value
            End Set
        End Property

        Public Property Telefono1() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PersonasContacto.Telefono1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono1' in table 'Clientes_PersonasContacto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PersonasContacto.Telefono1Column) = value
            End Set
        End Property

        Public Property Telefono2() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PersonasContacto.Telefono2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefono2' in table 'Clientes_PersonasContacto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PersonasContacto.Telefono2Column) = value
            End Set
        End Property

        Public Property E_mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PersonasContacto.E_mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E_mail' in table 'Clientes_PersonasContacto' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PersonasContacto.E_mailColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableClientes_PersonasContacto.NombreColumn)
        End Function
    End Class

    Public Class Clientes_PersonasContactoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Clientes_PersonasContactoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Clientes_PersonasContactoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Clientes_PersonasContactoRow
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

    Partial Public Class Clientes_PreciosPactadosArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Clientes_PreciosPactadosArticulosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnArticulo As Global.System.Data.DataColumn

        Private columnPrecio_Sin_Iva As Global.System.Data.DataColumn

        Private columnPrecio_Con_Iva As Global.System.Data.DataColumn

        Private columnDto1 As Global.System.Data.DataColumn

        Private columnDto2 As Global.System.Data.DataColumn

        Private columnFecha_Inicial As Global.System.Data.DataColumn

        Private columnFecha_Final As Global.System.Data.DataColumn

        Private columnPorcen_Comision As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Clientes_PreciosPactadosArticulos"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property ArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticulo
            End Get
        End Property

        Public ReadOnly Property Precio_Sin_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Sin_Iva
            End Get
        End Property

        Public ReadOnly Property Precio_Con_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Con_Iva
            End Get
        End Property

        Public ReadOnly Property Dto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto1
            End Get
        End Property

        Public ReadOnly Property Dto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto2
            End Get
        End Property

        Public ReadOnly Property Fecha_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Inicial
            End Get
        End Property

        Public ReadOnly Property Fecha_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha_Final
            End Get
        End Property

        Public ReadOnly Property Porcen_ComisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorcen_Comision
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Clientes_PreciosPactadosArticulosRow
            Get
                Return CType(Me.Rows(index),Clientes_PreciosPactadosArticulosRow)
            End Get
        End Property

        Public Event Clientes_PreciosPactadosArticulosRowChanging As Clientes_PreciosPactadosArticulosRowChangeEventHandler

        Public Event Clientes_PreciosPactadosArticulosRowChanged As Clientes_PreciosPactadosArticulosRowChangeEventHandler

        Public Event Clientes_PreciosPactadosArticulosRowDeleting As Clientes_PreciosPactadosArticulosRowChangeEventHandler

        Public Event Clientes_PreciosPactadosArticulosRowDeleted As Clientes_PreciosPactadosArticulosRowChangeEventHandler

        Public Overloads Sub AddClientes_PreciosPactadosArticulosRow(ByVal row As Clientes_PreciosPactadosArticulosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddClientes_PreciosPactadosArticulosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Articulo As Decimal, ByVal Precio_Sin_Iva As Decimal, ByVal Precio_Con_Iva As Decimal, ByVal Dto1 As Decimal, ByVal Dto2 As Decimal, ByVal Fecha_Inicial As Date, ByVal Fecha_Final As Date, ByVal Porcen_Comision As Decimal) As Clientes_PreciosPactadosArticulosRow
            Dim rowClientes_PreciosPactadosArticulosRow As Clientes_PreciosPactadosArticulosRow = CType(Me.NewRow,Clientes_PreciosPactadosArticulosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Articulo, Precio_Sin_Iva, Precio_Con_Iva, Dto1, Dto2, Fecha_Inicial, Fecha_Final, Porcen_Comision}
            rowClientes_PreciosPactadosArticulosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientes_PreciosPactadosArticulosRow)
            Return rowClientes_PreciosPactadosArticulosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Clientes_PreciosPactadosArticulosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Clientes_PreciosPactadosArticulosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Clientes_PreciosPactadosArticulosDataTable = CType(MyBase.Clone,Clientes_PreciosPactadosArticulosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Clientes_PreciosPactadosArticulosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnArticulo = MyBase.Columns("Articulo")
            Me.columnPrecio_Sin_Iva = MyBase.Columns("Precio_Sin_Iva")
            Me.columnPrecio_Con_Iva = MyBase.Columns("Precio_Con_Iva")
            Me.columnDto1 = MyBase.Columns("Dto1")
            Me.columnDto2 = MyBase.Columns("Dto2")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
            Me.columnPorcen_Comision = MyBase.Columns("Porcen_Comision")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnArticulo = New Global.System.Data.DataColumn("Articulo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticulo)
            Me.columnPrecio_Sin_Iva = New Global.System.Data.DataColumn("Precio_Sin_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Sin_Iva)
            Me.columnPrecio_Con_Iva = New Global.System.Data.DataColumn("Precio_Con_Iva", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio_Con_Iva)
            Me.columnDto1 = New Global.System.Data.DataColumn("Dto1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto1)
            Me.columnDto2 = New Global.System.Data.DataColumn("Dto2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto2)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.columnPorcen_Comision = New Global.System.Data.DataColumn("Porcen_Comision", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorcen_Comision)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewClientes_PreciosPactadosArticulosRow() As Clientes_PreciosPactadosArticulosRow
            Return CType(Me.NewRow,Clientes_PreciosPactadosArticulosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Clientes_PreciosPactadosArticulosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Clientes_PreciosPactadosArticulosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Clientes_PreciosPactadosArticulosRowChanged(Me, New Clientes_PreciosPactadosArticulosRowChangeEvent(CType(e.Row,Clientes_PreciosPactadosArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Clientes_PreciosPactadosArticulosRowChanging(Me, New Clientes_PreciosPactadosArticulosRowChangeEvent(CType(e.Row,Clientes_PreciosPactadosArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Clientes_PreciosPactadosArticulosRowDeleted(Me, New Clientes_PreciosPactadosArticulosRowChangeEvent(CType(e.Row,Clientes_PreciosPactadosArticulosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Clientes_PreciosPactadosArticulosRowDeleting(Me, New Clientes_PreciosPactadosArticulosRowChangeEvent(CType(e.Row,Clientes_PreciosPactadosArticulosRow), e.Action))
        End Sub

        Public Sub RemoveClientes_PreciosPactadosArticulosRow(ByVal row As Clientes_PreciosPactadosArticulosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Clientes_PreciosPactadosArticulosRow
        Inherits Global.System.Data.DataRow

        Private tableClientes_PreciosPactadosArticulos As Clientes_PreciosPactadosArticulosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientes_PreciosPactadosArticulos = CType(Me.Table,Clientes_PreciosPactadosArticulosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.LineaColumn) = value
            End Set
        End Property

        Public Property Articulo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.ArticuloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Articulo' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.ArticuloColumn) = value
            End Set
        End Property

        Public Property Precio_Sin_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.Precio_Sin_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Sin_Iva' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.Precio_Sin_IvaColumn) = value
            End Set
        End Property

        Public Property Precio_Con_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.Precio_Con_IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Precio_Con_Iva' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.Precio_Con_IvaColumn) = value
            End Set
        End Property

        Public Property Dto1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.Dto1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto1' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.Dto1Column) = value
            End Set
        End Property

        Public Property Dto2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.Dto2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dto2' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.Dto2Column) = value
            End Set
        End Property

        Public Property Fecha_Inicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.Fecha_InicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.Fecha_InicialColumn) = value
            End Set
        End Property

        Public Property Fecha_Final() As Date
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.Fecha_FinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.Fecha_FinalColumn) = value
            End Set
        End Property

        Public Property Porcen_Comision() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableClientes_PreciosPactadosArticulos.Porcen_ComisionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Porcen_Comision' in table 'Clientes_PreciosPactadosArticulos' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientes_PreciosPactadosArticulos.Porcen_ComisionColumn) = value
            End Set
        End Property
    End Class

    Public Class Clientes_PreciosPactadosArticulosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Clientes_PreciosPactadosArticulosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Clientes_PreciosPactadosArticulosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Clientes_PreciosPactadosArticulosRow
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

    Partial Public Class Cliente_EmpleadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of Cliente_EmpleadosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Private columnNombre As Global.System.Data.DataColumn

        Private columnLimite_Credito_Diario As Global.System.Data.DataColumn

        Private columnFecha As Global.System.Data.DataColumn

        Private columnImporte As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Cliente_Empleados"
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

        Public ReadOnly Property LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLinea
            End Get
        End Property

        Public ReadOnly Property EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado
            End Get
        End Property

        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property

        Public ReadOnly Property Limite_Credito_DiarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimite_Credito_Diario
            End Get
        End Property

        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property

        Public ReadOnly Property ImporteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Cliente_EmpleadosRow
            Get
                Return CType(Me.Rows(index),Cliente_EmpleadosRow)
            End Get
        End Property

        Public Event Cliente_EmpleadosRowChanging As Cliente_EmpleadosRowChangeEventHandler

        Public Event Cliente_EmpleadosRowChanged As Cliente_EmpleadosRowChangeEventHandler

        Public Event Cliente_EmpleadosRowDeleting As Cliente_EmpleadosRowChangeEventHandler

        Public Event Cliente_EmpleadosRowDeleted As Cliente_EmpleadosRowChangeEventHandler

        Public Overloads Sub AddCliente_EmpleadosRow(ByVal row As Cliente_EmpleadosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddCliente_EmpleadosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Empleado As Decimal, ByVal Nombre As String, ByVal Limite_Credito_Diario As Decimal, ByVal Fecha As Date, ByVal Importe As Decimal) As Cliente_EmpleadosRow
            Dim rowCliente_EmpleadosRow As Cliente_EmpleadosRow = CType(Me.NewRow,Cliente_EmpleadosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Empleado, Nombre, Limite_Credito_Diario, Fecha, Importe}
            rowCliente_EmpleadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCliente_EmpleadosRow)
            Return rowCliente_EmpleadosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Cliente_EmpleadosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Cliente_EmpleadosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Cliente_EmpleadosDataTable = CType(MyBase.Clone,Cliente_EmpleadosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Cliente_EmpleadosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnEmpleado = MyBase.Columns("Empleado")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnLimite_Credito_Diario = MyBase.Columns("Limite_Credito_Diario")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnImporte = MyBase.Columns("Importe")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnLimite_Credito_Diario = New Global.System.Data.DataColumn("Limite_Credito_Diario", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimite_Credito_Diario)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnImporte = New Global.System.Data.DataColumn("Importe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImporte)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewCliente_EmpleadosRow() As Cliente_EmpleadosRow
            Return CType(Me.NewRow,Cliente_EmpleadosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Cliente_EmpleadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Cliente_EmpleadosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Cliente_EmpleadosRowChanged(Me, New Cliente_EmpleadosRowChangeEvent(CType(e.Row,Cliente_EmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Cliente_EmpleadosRowChanging(Me, New Cliente_EmpleadosRowChangeEvent(CType(e.Row,Cliente_EmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Cliente_EmpleadosRowDeleted(Me, New Cliente_EmpleadosRowChangeEvent(CType(e.Row,Cliente_EmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Cliente_EmpleadosRowDeleting(Me, New Cliente_EmpleadosRowChangeEvent(CType(e.Row,Cliente_EmpleadosRow), e.Action))
        End Sub

        Public Sub RemoveCliente_EmpleadosRow(ByVal row As Cliente_EmpleadosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Cliente_EmpleadosRow
        Inherits Global.System.Data.DataRow

        Private tableCliente_Empleados As Cliente_EmpleadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCliente_Empleados = CType(Me.Table,Cliente_EmpleadosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCliente_Empleados.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Cliente_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCliente_Empleados.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCliente_Empleados.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Cliente_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCliente_Empleados.LineaColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCliente_Empleados.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'Cliente_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCliente_Empleados.EmpleadoColumn) = value
            End Set
        End Property

        Public Property Nombre() As String
            Get
                Try 
                    Return CType(Me(Me.tableCliente_Empleados.NombreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre' in table 'Cliente_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCliente_Empleados.NombreColumn) = value
            End Set
        End Property

        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCliente_Empleados.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha' in table 'Cliente_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCliente_Empleados.FechaColumn) = value
            End Set
        End Property

        Public Property Importe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCliente_Empleados.ImporteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Importe' in table 'Cliente_Empleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCliente_Empleados.ImporteColumn) = value
            End Set
        End Property

        Public Function IsNombreNull() As Boolean
            Return Me.IsNull(Me.tableCliente_Empleados.NombreColumn)
        End Function

        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tableCliente_Empleados.FechaColumn)
        End Function
    End Class

    Public Class Cliente_EmpleadosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Cliente_EmpleadosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Cliente_EmpleadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Cliente_EmpleadosRow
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

Namespace DsClientesTableAdapters

    Partial Public Class ClientesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

        Private _connection As Global.System.Data.SqlClient.SqlConnection

        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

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

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub

        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Codigo, Nombre_Fiscal, Nombre_Comercial, Alias, Direccion, Codigo_Postal, Poblacion, Provincia, Tel_Fijo, Tel_Movil, Nif, E_Mail, Observaciones, Descuento, Cliente_Habitual, Tipo_Precio, Forma_Pago, Recargo_Equiv, Dia_Pago1, Dia_Pago2, Cuenta_Corriente, Credito, Facturar_Desde_Tpv_Que_Hacer, Terminal_Facturar, Pedir_Cobro_Facturar_Tpv, Imp_Pendiente_Cobrar, Imp_Pendiente_Facturar, Total_Credito_Pendiente, Imp_Max_Credito, Avisar_Credito_Superado, No_Pend_Si_Credito_Superado, Emitir_Fra_Por_Empleado, Cuenta_PGC, Fecha_Alta, Direccion2, Telefono2, Fax, Web, Direccion1_Envio, Direccion2_Envio, Codigo_Postal_Envio, Poblacion_Envio, Provincia_Envio, Telefono1_Envio, Telefono2_Envio, Fax_Envio, EMail_Envio, Forma_Envio, Codigo_Agencia_Transporte, Retencion, Porcen_Retencion, Num_Copias_Fra, Importe_Pendiente_Pedidos, Importe_Pendiente_Albaranes, Importe_Pendiente_Facturas, Total_Credito_Disponible, Bloquear_Si_Credito_Superado, Inicio_Cta_IBAN, Nombre_Banco, Direccion_Banco, Poblacion_Banco, Telefono_Banco, EMail_Banco, Representante, Porcen_Comision, Zona, Bloquear_Ventas, Motivo_Bloqueo, Fecha_Inicio_Bloqueo, Fecha_Final_Bloqueo, Una_Fra_Por_Albaran, Minimo_A_Facturar, Fecha_Inicio_Vacaciones1, Fecha_Inicio_Vacaciones2, Fecha_Inicio_Vacaciones3, Fecha_Inicio_Vacaciones4, Fecha_Final_Vacaciones1, Fecha_Final_Vacaciones2, Fecha_Final_Vacaciones3, Fecha_Final_Vacaciones4, Fecha_Vto_Vacaciones1, Fecha_Vto_Vacaciones2, Fecha_Vto_Vacaciones3, Fecha_Vto_Vacaciones4, Dias_Vto_Vacaciones1, Dias_Vto_Vacaciones2, Dias_Vto_Vacaciones3, Dias_Vto_Vacaciones4, En_Vacaciones_No_Pedidos, En_Vacaciones_No_Albaranes, En_Vacaciones_No_Facturas, Responsable_Trazabilidad, Direccion_Trazabilidad, Codigo_Postal_Trazabilidad, Poblacion_Trazabilidad, Telefono1_Trazabilidad, Telefono2_Trazabilidad, EMail_Trazabilidad, Codigo_Iva, Pais, NoEnviar_Documentacion_Email, Persona_QueEfectua_BloqueoVentas, Porcen_Retencion_Comercial, UnaFra_Por_Delegacion, UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion, Tipo_Cliente, Tpv_QueTarifaAplicar, RiesgoEnEmpresaDeCredito, Tipo_Remesa, Aplicar_Tarifa_En_Venta, Albaranes_No_Valorados, Cliente_Modificado, Aplicar_Ofertas_En_TPV, Tarifa_Cliente, Serie_Venta_Tpv, Opcion_Documentos_Tpv, Relaciones_Publicas, ClienteDePago_EnTicketsPendientes, Ruta_Foto, Fecha_Nacimiento, Hombre_Mujer, Recordatorio_Fecha1, Recordatorio_Fecha2, Recordatorio_Fecha3, Recordatorio_Descripcion1, Recordatorio_Descripcion2, Recordatorio_Descripcion3, Recordatorio_Dia1, Recordatorio_Dia2, Recordatorio_Dia3, Recordatorio_DescDia1, Recordatorio_DescDia2, Recordatorio_DescDia3, Recordatorio_DiaMes1, Recordatorio_DiaMes2, Recordatorio_DiaMes3, Recordatorio_DiaMes4, Recordatorio_DiaMes5, Recordatorio_DiaMes6, Recordatorio_DescDiaMes1, Recordatorio_DescDiaMes2, Recordatorio_DescDiaMes3, Ficha_Entrada1, Ficha_Entrada2, Ficha_Entrada3, Ficha_Entrada4, Ficha_Entrada5, Enviar_Email_Publicidad, Puntos_Fusion, Fecha_Fusion, Deshabilitar_Sin_Empleado, Importe_Cobrado_Albaranes, SEPA_BIC, SEPA_Estado_Recibos, SEPA_IBAM_Anterior, SEPA_Cta_Corriente_Anterior, SEPA_Notificar_Cambio_Cuenta, SEPA_Notificar_cambio_Banco, SEPA_Codigo_Mandato, SEPA_Fecha_Mandato, SEPA_Comunicar_Ref_Mandato, SEPA_Codigo_Pais, Codigo_Pulsera, AvisosEnAlbaranes, Codigo_Calle_SDO, Numero_SDO, Codigo_Calle_Envio_SDO, Direccion_Envio_SDO, Numero_Envio_SDO, Codigo_Postal_Envio_SDO, Poblacion_Envio_SDO, Tel_Fijo_Envio_SDO, Tel_Movil_Envio_SDO, Entrega_Cliente_SDO, Nota_Ultimo_Pedido1_SDO, Nota_Ultimo_Pedido2_SDO, Nota_Ultimo_Pedido3_SDO, Nota_Ultimo_Pedido4_SDO, Tipo_Ultimo_Consumo_SDO, Numero_Ultimo_Consumo_SDO, Terminal_Ultimo_Consumo_SDO, Fecha_Ultimo_Consumo_SDO, Importe_Ultimo_Consumo_SDO, Total_Ventas_Mes_SDO, Numero_Ventas_Mes_SDO, Mes_Ventas_SDO, Total_ventas_Anyo_SDO, Numero_Ventas_Anyo_SDO, Anyo_Ventas_SDO, Total_Ventas_SDO, Numero_Ventas_SDO, Serie_Venta_Tpv2, Serie_Venta_Tpv3, Perfil_Plus, Fecha_CaducidadTarjeta, SubTarjeta_Activa, Cliente_Inactivo, Motivo_Cliente_Inactivo, Numero_Identificacion_Local_TarjetasPrepago, TipoDocumento_Cliente, CodigoAlternativoCliente, Serie_Ultimo_Consumo_SDO, CodigoPaisResidencia_Cliente, Nombre_Fiscal_Largo, BloquearCargaTarjetaPrepago_EnVending, _Alias FROM dbo.Clientes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Clientes"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Nombre_Fiscal", "Nombre_Fiscal")
            tableMapping.ColumnMappings.Add("Nombre_Comercial", "Nombre_Comercial")
            tableMapping.ColumnMappings.Add("Alias", "Alias")
            tableMapping.ColumnMappings.Add("Direccion", "Direccion")
            tableMapping.ColumnMappings.Add("Codigo_Postal", "Codigo_Postal")
            tableMapping.ColumnMappings.Add("Poblacion", "Poblacion")
            tableMapping.ColumnMappings.Add("Provincia", "Provincia")
            tableMapping.ColumnMappings.Add("Tel_Fijo", "Tel_Fijo")
            tableMapping.ColumnMappings.Add("Tel_Movil", "Tel_Movil")
            tableMapping.ColumnMappings.Add("Nif", "Nif")
            tableMapping.ColumnMappings.Add("E_Mail", "E_Mail")
            tableMapping.ColumnMappings.Add("Observaciones", "Observaciones")
            tableMapping.ColumnMappings.Add("Descuento", "Descuento")
            tableMapping.ColumnMappings.Add("Cliente_Habitual", "Cliente_Habitual")
            tableMapping.ColumnMappings.Add("Tipo_Precio", "Tipo_Precio")
            tableMapping.ColumnMappings.Add("Forma_Pago", "Forma_Pago")
            tableMapping.ColumnMappings.Add("Recargo_Equiv", "Recargo_Equiv")
            tableMapping.ColumnMappings.Add("Dia_Pago1", "Dia_Pago1")
            tableMapping.ColumnMappings.Add("Dia_Pago2", "Dia_Pago2")
            tableMapping.ColumnMappings.Add("Cuenta_Corriente", "Cuenta_Corriente")
            tableMapping.ColumnMappings.Add("Credito", "Credito")
            tableMapping.ColumnMappings.Add("Facturar_Desde_Tpv_Que_Hacer", "Facturar_Desde_Tpv_Que_Hacer")
            tableMapping.ColumnMappings.Add("Terminal_Facturar", "Terminal_Facturar")
            tableMapping.ColumnMappings.Add("Pedir_Cobro_Facturar_Tpv", "Pedir_Cobro_Facturar_Tpv")
            tableMapping.ColumnMappings.Add("Imp_Pendiente_Cobrar", "Imp_Pendiente_Cobrar")
            tableMapping.ColumnMappings.Add("Imp_Pendiente_Facturar", "Imp_Pendiente_Facturar")
            tableMapping.ColumnMappings.Add("Total_Credito_Pendiente", "Total_Credito_Pendiente")
            tableMapping.ColumnMappings.Add("Imp_Max_Credito", "Imp_Max_Credito")
            tableMapping.ColumnMappings.Add("Avisar_Credito_Superado", "Avisar_Credito_Superado")
            tableMapping.ColumnMappings.Add("No_Pend_Si_Credito_Superado", "No_Pend_Si_Credito_Superado")
            tableMapping.ColumnMappings.Add("Emitir_Fra_Por_Empleado", "Emitir_Fra_Por_Empleado")
            tableMapping.ColumnMappings.Add("Cuenta_PGC", "Cuenta_PGC")
            tableMapping.ColumnMappings.Add("Fecha_Alta", "Fecha_Alta")
            tableMapping.ColumnMappings.Add("Direccion2", "Direccion2")
            tableMapping.ColumnMappings.Add("Telefono2", "Telefono2")
            tableMapping.ColumnMappings.Add("Fax", "Fax")
            tableMapping.ColumnMappings.Add("Web", "Web")
            tableMapping.ColumnMappings.Add("Direccion1_Envio", "Direccion1_Envio")
            tableMapping.ColumnMappings.Add("Direccion2_Envio", "Direccion2_Envio")
            tableMapping.ColumnMappings.Add("Codigo_Postal_Envio", "Codigo_Postal_Envio")
            tableMapping.ColumnMappings.Add("Poblacion_Envio", "Poblacion_Envio")
            tableMapping.ColumnMappings.Add("Provincia_Envio", "Provincia_Envio")
            tableMapping.ColumnMappings.Add("Telefono1_Envio", "Telefono1_Envio")
            tableMapping.ColumnMappings.Add("Telefono2_Envio", "Telefono2_Envio")
            tableMapping.ColumnMappings.Add("Fax_Envio", "Fax_Envio")
            tableMapping.ColumnMappings.Add("EMail_Envio", "EMail_Envio")
            tableMapping.ColumnMappings.Add("Forma_Envio", "Forma_Envio")
            tableMapping.ColumnMappings.Add("Codigo_Agencia_Transporte", "Codigo_Agencia_Transporte")
            tableMapping.ColumnMappings.Add("Retencion", "Retencion")
            tableMapping.ColumnMappings.Add("Porcen_Retencion", "Porcen_Retencion")
            tableMapping.ColumnMappings.Add("Num_Copias_Fra", "Num_Copias_Fra")
            tableMapping.ColumnMappings.Add("Importe_Pendiente_Pedidos", "Importe_Pendiente_Pedidos")
            tableMapping.ColumnMappings.Add("Importe_Pendiente_Albaranes", "Importe_Pendiente_Albaranes")
            tableMapping.ColumnMappings.Add("Importe_Pendiente_Facturas", "Importe_Pendiente_Facturas")
            tableMapping.ColumnMappings.Add("Total_Credito_Disponible", "Total_Credito_Disponible")
            tableMapping.ColumnMappings.Add("Bloquear_Si_Credito_Superado", "Bloquear_Si_Credito_Superado")
            tableMapping.ColumnMappings.Add("Inicio_Cta_IBAN", "Inicio_Cta_IBAN")
            tableMapping.ColumnMappings.Add("Nombre_Banco", "Nombre_Banco")
            tableMapping.ColumnMappings.Add("Direccion_Banco", "Direccion_Banco")
            tableMapping.ColumnMappings.Add("Poblacion_Banco", "Poblacion_Banco")
            tableMapping.ColumnMappings.Add("Telefono_Banco", "Telefono_Banco")
            tableMapping.ColumnMappings.Add("EMail_Banco", "EMail_Banco")
            tableMapping.ColumnMappings.Add("Representante", "Representante")
            tableMapping.ColumnMappings.Add("Porcen_Comision", "Porcen_Comision")
            tableMapping.ColumnMappings.Add("Zona", "Zona")
            tableMapping.ColumnMappings.Add("Bloquear_Ventas", "Bloquear_Ventas")
            tableMapping.ColumnMappings.Add("Motivo_Bloqueo", "Motivo_Bloqueo")
            tableMapping.ColumnMappings.Add("Fecha_Inicio_Bloqueo", "Fecha_Inicio_Bloqueo")
            tableMapping.ColumnMappings.Add("Fecha_Final_Bloqueo", "Fecha_Final_Bloqueo")
            tableMapping.ColumnMappings.Add("Una_Fra_Por_Albaran", "Una_Fra_Por_Albaran")
            tableMapping.ColumnMappings.Add("Minimo_A_Facturar", "Minimo_A_Facturar")
            tableMapping.ColumnMappings.Add("Fecha_Inicio_Vacaciones1", "Fecha_Inicio_Vacaciones1")
            tableMapping.ColumnMappings.Add("Fecha_Inicio_Vacaciones2", "Fecha_Inicio_Vacaciones2")
            tableMapping.ColumnMappings.Add("Fecha_Inicio_Vacaciones3", "Fecha_Inicio_Vacaciones3")
            tableMapping.ColumnMappings.Add("Fecha_Inicio_Vacaciones4", "Fecha_Inicio_Vacaciones4")
            tableMapping.ColumnMappings.Add("Fecha_Final_Vacaciones1", "Fecha_Final_Vacaciones1")
            tableMapping.ColumnMappings.Add("Fecha_Final_Vacaciones2", "Fecha_Final_Vacaciones2")
            tableMapping.ColumnMappings.Add("Fecha_Final_Vacaciones3", "Fecha_Final_Vacaciones3")
            tableMapping.ColumnMappings.Add("Fecha_Final_Vacaciones4", "Fecha_Final_Vacaciones4")
            tableMapping.ColumnMappings.Add("Fecha_Vto_Vacaciones1", "Fecha_Vto_Vacaciones1")
            tableMapping.ColumnMappings.Add("Fecha_Vto_Vacaciones2", "Fecha_Vto_Vacaciones2")
            tableMapping.ColumnMappings.Add("Fecha_Vto_Vacaciones3", "Fecha_Vto_Vacaciones3")
            tableMapping.ColumnMappings.Add("Fecha_Vto_Vacaciones4", "Fecha_Vto_Vacaciones4")
            tableMapping.ColumnMappings.Add("Dias_Vto_Vacaciones1", "Dias_Vto_Vacaciones1")
            tableMapping.ColumnMappings.Add("Dias_Vto_Vacaciones2", "Dias_Vto_Vacaciones2")
            tableMapping.ColumnMappings.Add("Dias_Vto_Vacaciones3", "Dias_Vto_Vacaciones3")
            tableMapping.ColumnMappings.Add("Dias_Vto_Vacaciones4", "Dias_Vto_Vacaciones4")
            tableMapping.ColumnMappings.Add("En_Vacaciones_No_Pedidos", "En_Vacaciones_No_Pedidos")
            tableMapping.ColumnMappings.Add("En_Vacaciones_No_Albaranes", "En_Vacaciones_No_Albaranes")
            tableMapping.ColumnMappings.Add("En_Vacaciones_No_Facturas", "En_Vacaciones_No_Facturas")
            tableMapping.ColumnMappings.Add("Responsable_Trazabilidad", "Responsable_Trazabilidad")
            tableMapping.ColumnMappings.Add("Direccion_Trazabilidad", "Direccion_Trazabilidad")
            tableMapping.ColumnMappings.Add("Codigo_Postal_Trazabilidad", "Codigo_Postal_Trazabilidad")
            tableMapping.ColumnMappings.Add("Poblacion_Trazabilidad", "Poblacion_Trazabilidad")
            tableMapping.ColumnMappings.Add("Telefono1_Trazabilidad", "Telefono1_Trazabilidad")
            tableMapping.ColumnMappings.Add("Telefono2_Trazabilidad", "Telefono2_Trazabilidad")
            tableMapping.ColumnMappings.Add("EMail_Trazabilidad", "EMail_Trazabilidad")
            tableMapping.ColumnMappings.Add("Codigo_Iva", "Codigo_Iva")
            tableMapping.ColumnMappings.Add("Pais", "Pais")
            tableMapping.ColumnMappings.Add("NoEnviar_Documentacion_Email", "NoEnviar_Documentacion_Email")
            tableMapping.ColumnMappings.Add("Persona_QueEfectua_BloqueoVentas", "Persona_QueEfectua_BloqueoVentas")
            tableMapping.ColumnMappings.Add("Porcen_Retencion_Comercial", "Porcen_Retencion_Comercial")
            tableMapping.ColumnMappings.Add("UnaFra_Por_Delegacion", "UnaFra_Por_Delegacion")
            tableMapping.ColumnMappings.Add("UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion", "UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion")
            tableMapping.ColumnMappings.Add("Tipo_Cliente", "Tipo_Cliente")
            tableMapping.ColumnMappings.Add("Tpv_QueTarifaAplicar", "Tpv_QueTarifaAplicar")
            tableMapping.ColumnMappings.Add("RiesgoEnEmpresaDeCredito", "RiesgoEnEmpresaDeCredito")
            tableMapping.ColumnMappings.Add("Tipo_Remesa", "Tipo_Remesa")
            tableMapping.ColumnMappings.Add("Aplicar_Tarifa_En_Venta", "Aplicar_Tarifa_En_Venta")
            tableMapping.ColumnMappings.Add("Albaranes_No_Valorados", "Albaranes_No_Valorados")
            tableMapping.ColumnMappings.Add("Cliente_Modificado", "Cliente_Modificado")
            tableMapping.ColumnMappings.Add("Aplicar_Ofertas_En_TPV", "Aplicar_Ofertas_En_TPV")
            tableMapping.ColumnMappings.Add("Tarifa_Cliente", "Tarifa_Cliente")
            tableMapping.ColumnMappings.Add("Serie_Venta_Tpv", "Serie_Venta_Tpv")
            tableMapping.ColumnMappings.Add("Opcion_Documentos_Tpv", "Opcion_Documentos_Tpv")
            tableMapping.ColumnMappings.Add("Relaciones_Publicas", "Relaciones_Publicas")
            tableMapping.ColumnMappings.Add("ClienteDePago_EnTicketsPendientes", "ClienteDePago_EnTicketsPendientes")
            tableMapping.ColumnMappings.Add("Ruta_Foto", "Ruta_Foto")
            tableMapping.ColumnMappings.Add("Fecha_Nacimiento", "Fecha_Nacimiento")
            tableMapping.ColumnMappings.Add("Hombre_Mujer", "Hombre_Mujer")
            tableMapping.ColumnMappings.Add("Recordatorio_Fecha1", "Recordatorio_Fecha1")
            tableMapping.ColumnMappings.Add("Recordatorio_Fecha2", "Recordatorio_Fecha2")
            tableMapping.ColumnMappings.Add("Recordatorio_Fecha3", "Recordatorio_Fecha3")
            tableMapping.ColumnMappings.Add("Recordatorio_Descripcion1", "Recordatorio_Descripcion1")
            tableMapping.ColumnMappings.Add("Recordatorio_Descripcion2", "Recordatorio_Descripcion2")
            tableMapping.ColumnMappings.Add("Recordatorio_Descripcion3", "Recordatorio_Descripcion3")
            tableMapping.ColumnMappings.Add("Recordatorio_Dia1", "Recordatorio_Dia1")
            tableMapping.ColumnMappings.Add("Recordatorio_Dia2", "Recordatorio_Dia2")
            tableMapping.ColumnMappings.Add("Recordatorio_Dia3", "Recordatorio_Dia3")
            tableMapping.ColumnMappings.Add("Recordatorio_DescDia1", "Recordatorio_DescDia1")
            tableMapping.ColumnMappings.Add("Recordatorio_DescDia2", "Recordatorio_DescDia2")
            tableMapping.ColumnMappings.Add("Recordatorio_DescDia3", "Recordatorio_DescDia3")
            tableMapping.ColumnMappings.Add("Recordatorio_DiaMes1", "Recordatorio_DiaMes1")
            tableMapping.ColumnMappings.Add("Recordatorio_DiaMes2", "Recordatorio_DiaMes2")
            tableMapping.ColumnMappings.Add("Recordatorio_DiaMes3", "Recordatorio_DiaMes3")
            tableMapping.ColumnMappings.Add("Recordatorio_DiaMes4", "Recordatorio_DiaMes4")
            tableMapping.ColumnMappings.Add("Recordatorio_DiaMes5", "Recordatorio_DiaMes5")
            tableMapping.ColumnMappings.Add("Recordatorio_DiaMes6", "Recordatorio_DiaMes6")
            tableMapping.ColumnMappings.Add("Recordatorio_DescDiaMes1", "Recordatorio_DescDiaMes1")
            tableMapping.ColumnMappings.Add("Recordatorio_DescDiaMes2", "Recordatorio_DescDiaMes2")
            tableMapping.ColumnMappings.Add("Recordatorio_DescDiaMes3", "Recordatorio_DescDiaMes3")
            tableMapping.ColumnMappings.Add("Ficha_Entrada1", "Ficha_Entrada1")
            tableMapping.ColumnMappings.Add("Ficha_Entrada2", "Ficha_Entrada2")
            tableMapping.ColumnMappings.Add("Ficha_Entrada3", "Ficha_Entrada3")
            tableMapping.ColumnMappings.Add("Ficha_Entrada4", "Ficha_Entrada4")
            tableMapping.ColumnMappings.Add("Ficha_Entrada5", "Ficha_Entrada5")
            tableMapping.ColumnMappings.Add("Enviar_Email_Publicidad", "Enviar_Email_Publicidad")
            tableMapping.ColumnMappings.Add("Puntos_Fusion", "Puntos_Fusion")
            tableMapping.ColumnMappings.Add("Fecha_Fusion", "Fecha_Fusion")
            tableMapping.ColumnMappings.Add("Deshabilitar_Sin_Empleado", "Deshabilitar_Sin_Empleado")
            tableMapping.ColumnMappings.Add("Importe_Cobrado_Albaranes", "Importe_Cobrado_Albaranes")
            tableMapping.ColumnMappings.Add("SEPA_BIC", "SEPA_BIC")
            tableMapping.ColumnMappings.Add("SEPA_Estado_Recibos", "SEPA_Estado_Recibos")
            tableMapping.ColumnMappings.Add("SEPA_IBAM_Anterior", "SEPA_IBAM_Anterior")
            tableMapping.ColumnMappings.Add("SEPA_Cta_Corriente_Anterior", "SEPA_Cta_Corriente_Anterior")
            tableMapping.ColumnMappings.Add("SEPA_Notificar_Cambio_Cuenta", "SEPA_Notificar_Cambio_Cuenta")
            tableMapping.ColumnMappings.Add("SEPA_Notificar_cambio_Banco", "SEPA_Notificar_cambio_Banco")
            tableMapping.ColumnMappings.Add("SEPA_Codigo_Mandato", "SEPA_Codigo_Mandato")
            tableMapping.ColumnMappings.Add("SEPA_Fecha_Mandato", "SEPA_Fecha_Mandato")
            tableMapping.ColumnMappings.Add("SEPA_Comunicar_Ref_Mandato", "SEPA_Comunicar_Ref_Mandato")
            tableMapping.ColumnMappings.Add("SEPA_Codigo_Pais", "SEPA_Codigo_Pais")
            tableMapping.ColumnMappings.Add("Codigo_Pulsera", "Codigo_Pulsera")
            tableMapping.ColumnMappings.Add("AvisosEnAlbaranes", "AvisosEnAlbaranes")
            tableMapping.ColumnMappings.Add("Codigo_Calle_SDO", "Codigo_Calle_SDO")
            tableMapping.ColumnMappings.Add("Numero_SDO", "Numero_SDO")
            tableMapping.ColumnMappings.Add("Codigo_Calle_Envio_SDO", "Codigo_Calle_Envio_SDO")
            tableMapping.ColumnMappings.Add("Direccion_Envio_SDO", "Direccion_Envio_SDO")
            tableMapping.ColumnMappings.Add("Numero_Envio_SDO", "Numero_Envio_SDO")
            tableMapping.ColumnMappings.Add("Codigo_Postal_Envio_SDO", "Codigo_Postal_Envio_SDO")
            tableMapping.ColumnMappings.Add("Poblacion_Envio_SDO", "Poblacion_Envio_SDO")
            tableMapping.ColumnMappings.Add("Tel_Fijo_Envio_SDO", "Tel_Fijo_Envio_SDO")
            tableMapping.ColumnMappings.Add("Tel_Movil_Envio_SDO", "Tel_Movil_Envio_SDO")
            tableMapping.ColumnMappings.Add("Entrega_Cliente_SDO", "Entrega_Cliente_SDO")
            tableMapping.ColumnMappings.Add("Nota_Ultimo_Pedido1_SDO", "Nota_Ultimo_Pedido1_SDO")
            tableMapping.ColumnMappings.Add("Nota_Ultimo_Pedido2_SDO", "Nota_Ultimo_Pedido2_SDO")
            tableMapping.ColumnMappings.Add("Nota_Ultimo_Pedido3_SDO", "Nota_Ultimo_Pedido3_SDO")
            tableMapping.ColumnMappings.Add("Nota_Ultimo_Pedido4_SDO", "Nota_Ultimo_Pedido4_SDO")
            tableMapping.ColumnMappings.Add("Tipo_Ultimo_Consumo_SDO", "Tipo_Ultimo_Consumo_SDO")
            tableMapping.ColumnMappings.Add("Numero_Ultimo_Consumo_SDO", "Numero_Ultimo_Consumo_SDO")
            tableMapping.ColumnMappings.Add("Terminal_Ultimo_Consumo_SDO", "Terminal_Ultimo_Consumo_SDO")
            tableMapping.ColumnMappings.Add("Fecha_Ultimo_Consumo_SDO", "Fecha_Ultimo_Consumo_SDO")
            tableMapping.ColumnMappings.Add("Importe_Ultimo_Consumo_SDO", "Importe_Ultimo_Consumo_SDO")
            tableMapping.ColumnMappings.Add("Total_Ventas_Mes_SDO", "Total_Ventas_Mes_SDO")
            tableMapping.ColumnMappings.Add("Numero_Ventas_Mes_SDO", "Numero_Ventas_Mes_SDO")
            tableMapping.ColumnMappings.Add("Mes_Ventas_SDO", "Mes_Ventas_SDO")
            tableMapping.ColumnMappings.Add("Total_ventas_Anyo_SDO", "Total_ventas_Anyo_SDO")
            tableMapping.ColumnMappings.Add("Numero_Ventas_Anyo_SDO", "Numero_Ventas_Anyo_SDO")
            tableMapping.ColumnMappings.Add("Anyo_Ventas_SDO", "Anyo_Ventas_SDO")
            tableMapping.ColumnMappings.Add("Total_Ventas_SDO", "Total_Ventas_SDO")
            tableMapping.ColumnMappings.Add("Numero_Ventas_SDO", "Numero_Ventas_SDO")
            tableMapping.ColumnMappings.Add("Serie_Venta_Tpv2", "Serie_Venta_Tpv2")
            tableMapping.ColumnMappings.Add("Serie_Venta_Tpv3", "Serie_Venta_Tpv3")
            tableMapping.ColumnMappings.Add("Perfil_Plus", "Perfil_Plus")
            tableMapping.ColumnMappings.Add("Fecha_CaducidadTarjeta", "Fecha_CaducidadTarjeta")
            tableMapping.ColumnMappings.Add("SubTarjeta_Activa", "SubTarjeta_Activa")
            tableMapping.ColumnMappings.Add("Cliente_Inactivo", "Cliente_Inactivo")
            tableMapping.ColumnMappings.Add("Motivo_Cliente_Inactivo", "Motivo_Cliente_Inactivo")
            tableMapping.ColumnMappings.Add("Numero_Identificacion_Local_TarjetasPrepago", "Numero_Identificacion_Local_TarjetasPrepago")
            tableMapping.ColumnMappings.Add("TipoDocumento_Cliente", "TipoDocumento_Cliente")
            tableMapping.ColumnMappings.Add("CodigoAlternativoCliente", "CodigoAlternativoCliente")
            tableMapping.ColumnMappings.Add("Serie_Ultimo_Consumo_SDO", "Serie_Ultimo_Consumo_SDO")
            tableMapping.ColumnMappings.Add("CodigoPaisResidencia_Cliente", "CodigoPaisResidencia_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Fiscal_Largo", "Nombre_Fiscal_Largo")
            tableMapping.ColumnMappings.Add("BloquearCargaTarjetaPrepago_EnVending", "BloquearCargaTarjetaPrepago_EnVending")
            tableMapping.ColumnMappings.Add("_Alias", "_Alias")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Clientes] WHERE (([Codigo] = @Original_Codigo) AND ([Nombre_Fiscal] = @Original_Nombre_Fiscal) AND ([Nombre_Comercial] = @Original_Nombre_Comercial) AND ([Alias] = @Original_Alias) AND ([Direccion] = @Original_Direccion) AND ([Codigo_Postal] = @Original_Codigo_Postal) AND ([Poblacion] = @Original_Poblacion) AND ([Provincia] = @Original_Provincia) AND ([Tel_Fijo] = @Original_Tel_Fijo) AND ([Tel_Movil] = @Original_Tel_Movil) AND ([Nif] = @Original_Nif) AND ([E_Mail] = @Original_E_Mail) AND ([Observaciones] = @Original_Observaciones) AND ([Descuento] = @Original_Descuento) AND ([Cliente_Habitual] = @Original_Cliente_Habitual) AND ([Tipo_Precio] = @Original_Tipo_Precio) AND ([Forma_Pago] = @Original_Forma_Pago) AND ([Recargo_Equiv] = @Original_Recargo_Equiv) AND ([Dia_Pago1] = @Original_Dia_Pago1) AND ([Dia_Pago2] = @Original_Dia_Pago2) AND ([Cuenta_Corriente] = @Original_Cuenta_Corriente) AND ([Credito] = @Original_Credito) AND ([Facturar_Desde_Tpv_Que_Hacer] = @Original_Facturar_Desde_Tpv_Que_Hacer) AND ([Terminal_Facturar] = @Original_Terminal_Facturar) AND ([Pedir_Cobro_Facturar_Tpv] = @Original_Pedir_Cobro_Facturar_Tpv) AND ([Imp_Pendiente_Cobrar] = @Original_Imp_Pendiente_Cobrar) AND ([Imp_Pendiente_Facturar] = @Original_Imp_Pendiente_Facturar) AND ([Total_Credito_Pendiente] = @Original_Total_Credito_Pendiente) AND ([Imp_Max_Credito] = @Original_Imp_Max_Credito) AND ([Avisar_Credito_Superado] = @Original_Avisar_Credito_Superado) AND ([No_Pend_Si_Credito_Superado] = @Original_No_Pend_Si_Credito_Superado) AND ([Emitir_Fra_Por_Empleado] = @Original_Emitir_Fra_Por_Empleado) AND ([Cuenta_PGC] = @Original_Cuenta_PGC) AND ([Bloquear_Si_Credito_Superado] = @Original_Bloquear_Si_Credito_Superado) AND ([Bloquear_Ventas] = @Original_Bloquear_Ventas) AND ([Codigo_Agencia_Transporte] = @Original_Codigo_Agencia_Transporte) AND ([Codigo_Postal_Envio] = @Original_Codigo_Postal_Envio) AND ([Codigo_Postal_Trazabilidad] = @Original_Codigo_Postal_Trazabilidad) AND ([Dias_Vto_Vacaciones1] = @Original_Dias_Vto_Vacaciones1) AND ([Dias_Vto_Vacaciones2] = @Original_Dias_Vto_Vacaciones2) AND ([Dias_Vto_Vacaciones3] = @Original_Dias_Vto_Vacaciones3) AND ([Dias_Vto_Vacaciones4] = @Original_Dias_Vto_Vacaciones4) AND ([Direccion1_Envio] = @Original_Direccion1_Envio) AND ([Direccion2] = @Original_Direccion2) AND ([Direccion2_Envio] = @Original_Direccion2_Envio) AND ([Direccion_Banco] = @Original_Direccion_Banco) AND ([Direccion_Trazabilidad] = @Original_Direccion_Trazabilidad) AND ([EMail_Banco] = @Original_EMail_Banco) AND ([EMail_Envio] = @Original_EMail_Envio) AND ([EMail_Trazabilidad] = @Original_EMail_Trazabilidad) AND ([En_Vacaciones_No_Albaranes] = @Original_En_Vacaciones_No_Albaranes) AND ([En_Vacaciones_No_Facturas] = @Original_En_Vacaciones_No_Facturas) AND ([En_Vacaciones_No_Pedidos] = @Original_En_Vacaciones_No_Pedidos) AND ([Fax] = @Original_Fax) AND ([Fax_Envio] = @Original_Fax_Envio) AND ([Fecha_Alta] = @Original_Fecha_Alta) AND ([Fecha_Final_Bloqueo] = @Original_Fecha_Final_Bloqueo) AND ([Fecha_Final_Vacaciones1] = @Original_Fecha_Final_Vacaciones1) AND ([Fecha_Final_Vacaciones2] = @Original_Fecha_Final_Vacaciones2) AND ([Fecha_Final_Vacaciones3] = @Original_Fecha_Final_Vacaciones3) AND ([Fecha_Final_Vacaciones4] = @Original_Fecha_Final_Vacaciones4) AND ([Fecha_Inicio_Bloqueo] = @Original_Fecha_Inicio_Bloqueo) AND ([Fecha_Inicio_Vacaciones1] = @Original_Fecha_Inicio_Vacaciones1) AND ([Fecha_Inicio_Vacaciones2] = @Original_Fecha_Inicio_Vacaciones2) AND ([Fecha_Inicio_Vacaciones3] = @Original_Fecha_Inicio_Vacaciones3) AND ([Fecha_Inicio_Vacaciones4] = @Original_Fecha_Inicio_Vacaciones4) AND ([Fecha_Vto_Vacaciones1] = @Original_Fecha_Vto_Vacaciones1) AND ([Fecha_Vto_Vacaciones2] = @Original_Fecha_Vto_Vacaciones2) AND ([Fecha_Vto_Vacaciones3] = @Original_Fecha_Vto_Vacaciones3) AND ([Fecha_Vto_Vacaciones4] = @Original_Fecha_Vto_Vacaciones4) AND ([Forma_Envio] = @Original_Forma_Envio) AND ([Importe_Pendiente_Albaranes] = @Original_Importe_Pendiente_Albaranes) AND ([Importe_Pendiente_Facturas] = @Original_Importe_Pendiente_Facturas) AND ([Importe_Pendiente_Pedidos] = @Original_Importe_Pendiente_Pedidos) AND ([Inicio_Cta_IBAN] = @Original_Inicio_Cta_IBAN) AND ([Minimo_A_Facturar] = @Original_Minimo_A_Facturar) AND ([Motivo_Bloqueo] = @Original_Motivo_Bloqueo) AND ([Nombre_Banco] = @Original_Nombre_Banco) AND ([Num_Copias_Fra] = @Original_Num_Copias_Fra) AND ([Poblacion_Banco] = @Original_Poblacion_Banco) AND ([Poblacion_Envio] = @Original_Poblacion_Envio) AND ([Poblacion_Trazabilidad] = @Original_Poblacion_Trazabilidad) AND ([Porcen_Comision] = @Original_Porcen_Comision) AND ([Porcen_Retencion] = @Original_Porcen_Retencion) AND ([Provincia_Envio] = @Original_Provincia_Envio) AND ([Representante] = @Original_Representante) AND ([Responsable_Trazabilidad] = @Original_Responsable_Trazabilidad) AND ([Retencion] = @Original_Retencion) AND ([Telefono1_Envio] = @Original_Telefono1_Envio) AND ([Telefono1_Trazabilidad] = @Original_Telefono1_Trazabilidad) AND ([Telefono2] = @Original_Telefono2) AND ([Telefono2_Envio] = @Original_Telefono2_Envio) AND ([Telefono2_Trazabilidad] = @Original_Telefono2_Trazabilidad) AND ([Telefono_Banco] = @Original_Telefono_Banco) AND ([Total_Credito_Disponible] = @Original_Total_Credito_Disponible) AND ([Una_Fra_Por_Albaran] = @Original_Una_Fra_Por_Albaran) AND ([Web] = @Original_Web) AND ([Zona] = @Original_Zona) AND ([Codigo_Iva] = @Original_Codigo_Iva) AND ([NoEnviar_Documentacion_Email] = @Original_NoEnviar_Documentacion_Email) AND ([Pais] = @Original_Pais) AND ([Persona_QueEfectua_BloqueoVentas] = @Original_Persona_QueEfectua_BloqueoVentas) AND ([Porcen_Retencion_Comercial] = @Original_Porcen_Retencion_Comercial) AND ([RiesgoEnEmpresaDeCredito] = @Original_RiesgoEnEmpresaDeCredito) AND ([Tipo_Cliente] = @Original_Tipo_Cliente) AND ([Tipo_Remesa] = @Original_Tipo_Remesa) AND ([Tpv_QueTarifaAplicar] = @Original_Tpv_QueTarifaAplicar) AND ([UnaFra_Por_Delegacion] = @Original_UnaFra_Por_Delegacion) AND ([UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion] = @Original_UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion) AND ([Aplicar_Tarifa_En_Venta] = @Original_Aplicar_Tarifa_En_Venta) AND ([Albaranes_No_Valorados] = @Original_Albaranes_No_Valorados) AND ([Aplicar_Ofertas_En_TPV] = @Original_Aplicar_Ofertas_En_TPV) AND ([Cliente_Modificado] = @Original_Cliente_Modificado) AND ([Tarifa_Cliente] = @Original_Tarifa_Cliente) AND ([Opcion_Documentos_Tpv] = @Original_Opcion_Documentos_Tpv) AND ([Serie_Venta_Tpv] = @Original_Serie_Venta_Tpv) AND ([Relaciones_Publicas] = @Original_Relaciones_Publicas) AND ([ClienteDePago_EnTicketsPendientes] = @Original_ClienteDePago_EnTicketsPendientes) AND ([Fecha_Nacimiento] = @Original_Fecha_Nacimiento) AND ([Ficha_Entrada1] = @Original_Ficha_Entrada1) AND ([Ficha_Entrada2] = @Original_Ficha_Entrada2) AND ([Ficha_Entrada3] = @Original_Ficha_Entrada3) AND ([Ficha_Entrada4] = @Original_Ficha_Entrada4) AND ([Ficha_Entrada5] = @Original_Ficha_Entrada5) AND ([Hombre_Mujer] = @Original_Hombre_Mujer) AND ([Recordatorio_DescDia1] = @Original_Recordatorio_DescDia1) AND ([Recordatorio_DescDia2] = @Original_Recordatorio_DescDia2) AND ([Recordatorio_DescDia3] = @Original_Recordatorio_DescDia3) AND ([Recordatorio_DescDiaMes1] = @Original_Recordatorio_DescDiaMes1) AND ([Recordatorio_DescDiaMes2] = @Original_Recordatorio_DescDiaMes2) AND ([Recordatorio_DescDiaMes3] = @Original_Recordatorio_DescDiaMes3) AND ([Recordatorio_Descripcion1] = @Original_Recordatorio_Descripcion1) AND ([Recordatorio_Descripcion2] = @Original_Recordatorio_Descripcion2) AND ([Recordatorio_Descripcion3] = @Original_Recordatorio_Descripcion3) AND ([Recordatorio_Dia1] = @Original_Recordatorio_Dia1) AND ([Recordatorio_Dia2] = @Original_Recordatorio_Dia2) AND ([Recordatorio_Dia3] = @Original_Recordatorio_Dia3) AND ([Recordatorio_DiaMes1] = @Original_Recordatorio_DiaMes1) AND ([Recordatorio_DiaMes2] = @Original_Recordatorio_DiaMes2) AND ([Recordatorio_DiaMes3] = @Original_Recordatorio_DiaMes3) AND ([Recordatorio_DiaMes4] = @Original_Recordatorio_DiaMes4) AND ([Recordatorio_DiaMes5] = @Original_Recordatorio_DiaMes5) AND ([Recordatorio_DiaMes6] = @Original_Recordatorio_DiaMes6) AND ([Recordatorio_Fecha1] = @Original_Recordatorio_Fecha1) AND ([Recordatorio_Fecha2] = @Original_Recordatorio_Fecha2) AND ([Recordatorio_Fecha3] = @Original_Recordatorio_Fecha3) AND ([Ruta_Foto] = @Original_Ruta_Foto) AND ([Enviar_Email_Publicidad] = @Original_Enviar_Email_Publicidad) AND ([Fecha_Fusion] = @Original_Fecha_Fusion) AND ([Puntos_Fusion] = @Original_Puntos_Fusion) AND ([Deshabilitar_Sin_Empleado] = @Original_Deshabilitar_Sin_Empleado) AND ([Importe_Cobrado_Albaranes] = @Original_Importe_Cobrado_Albaranes) AND ([SEPA_BIC] = @Original_SEPA_BIC) AND ([SEPA_Estado_Recibos] = @Original_SEPA_Estado_Recibos) AND ([SEPA_IBAM_Anterior] = @Original_SEPA_IBAM_Anterior) AND ([SEPA_Cta_Corriente_Anterior] = @Original_SEPA_Cta_Corriente_Anterior) AND ([SEPA_Notificar_Cambio_Cuenta] = @Original_SEPA_Notificar_Cambio_Cuenta) AND ([SEPA_Notificar_cambio_Banco] = @Original_SEPA_Notificar_cambio_Banco) AND ([SEPA_Codigo_Mandato] = @Original_SEPA_Codigo_Mandato) AND ([SEPA_Fecha_Mandato] = @Original_SEPA_Fecha_Mandato) AND ([SEPA_Comunicar_Ref_Mandato] = @Original_SEPA_Comunicar_Ref_Mandato) AND ([SEPA_Codigo_Pais] = @Original_SEPA_Codigo_Pais) AND ([Codigo_Pulsera] = @Original_Codigo_Pulsera) AND ([AvisosEnAlbaranes] = @Original_AvisosEnAlbaranes) AND ([Codigo_Calle_SDO] = @Original_Codigo_Calle_SDO) AND ([Numero_SDO] = @Original_Numero_SDO) AND ([Codigo_Calle_Envio_SDO] = @Original_Codigo_Calle_Envio_SDO) AND ([Direccion_Envio_SDO] = @Original_Direccion_Envio_SDO) AND ([Numero_Envio_SDO] = @Original_Numero_Envio_SDO) AND ([Codigo_Postal_Envio_SDO] = @Original_Codigo_Postal_Envio_SDO) AND ([Poblacion_Envio_SDO] = @Original_Poblacion_Envio_SDO) AND ([Tel_Fijo_Envio_SDO] = @Original_Tel_Fijo_Envio_SDO) AND ([Tel_Movil_Envio_SDO] = @Original_Tel_Movil_Envio_SDO) AND ([Entrega_Cliente_SDO] = @Original_Entrega_Cliente_SDO) AND ([Nota_Ultimo_Pedido1_SDO] = @Original_Nota_Ultimo_Pedido1_SDO) AND ([Nota_Ultimo_Pedido2_SDO] = @Original_Nota_Ultimo_Pedido2_SDO) AND ([Nota_Ultimo_Pedido3_SDO] = @Original_Nota_Ultimo_Pedido3_SDO) AND ([Nota_Ultimo_Pedido4_SDO] = @Original_Nota_Ultimo_Pedido4_SDO) AND ([Tipo_Ultimo_Consumo_SDO] = @Original_Tipo_Ultimo_Consumo_SDO) AND ([Numero_Ultimo_Consumo_SDO] = @Original_Numero_Ultimo_Consumo_SDO) AND ([Terminal_Ultimo_Consumo_SDO] = @Original_Terminal_Ultimo_Consumo_SDO) AND ([Fecha_Ultimo_Consumo_SDO] = @Original_Fecha_Ultimo_Consumo_SDO) AND ([Importe_Ultimo_Consumo_SDO] = @Original_Importe_Ultimo_Consumo_SDO) AND ([Total_Ventas_Mes_SDO] = @Original_Total_Ventas_Mes_SDO) AND ([Numero_Ventas_Mes_SDO] = @Original_Numero_Ventas_Mes_SDO) AND ([Mes_Ventas_SDO] = @Original_Mes_Ventas_SDO) AND ([Total_ventas_Anyo_SDO] = @Original_Total_ventas_Anyo_SDO) AND ([Numero_Ventas_Anyo_SDO] = @Original_Numero_Ventas_Anyo_SDO) AND ([Anyo_Ventas_SDO] = @Original_Anyo_Ventas_SDO) AND ([Total_Ventas_SDO] = @Original_Total_Ventas_SDO) AND ([Numero_Ventas_SDO] = @Original_Numero_Ventas_SDO) AND ([Serie_Venta_Tpv2] = @Original_Serie_Venta_Tpv2) AND ([Serie_Venta_Tpv3] = @Original_Serie_Venta_Tpv3) AND ([Perfil_Plus] = @Original_Perfil_Plus) AND ([Fecha_CaducidadTarjeta] = @Original_Fecha_CaducidadTarjeta) AND ([SubTarjeta_Activa] = @Original_SubTarjeta_Activa) AND ([Cliente_Inactivo] = @Original_Cliente_Inactivo) AND ([Motivo_Cliente_Inactivo] = @Original_Motivo_Cliente_Inactivo) AND ([Numero_Identificacion_Local_TarjetasPrepago] = @Original_Numero_Identificacion_Local_TarjetasPrepago) AND ([TipoDocumento_Cliente] = @Original_TipoDocumento_Cliente) AND ([CodigoAlternativoCliente] = @Original_CodigoAlternativoCliente) AND ([Serie_Ultimo_Consumo_SDO] = @Original_Serie_Ultimo_Consumo_SDO) AND ([CodigoPaisResidencia_Cliente] = @Original_CodigoPaisResidencia_Cliente) AND ([Nombre_Fiscal_Largo] = @Original_Nombre_Fiscal_Largo) AND ([BloquearCargaTarjetaPrepago_EnVending] = @Original_BloquearCargaTarjetaPrepago_EnVending))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Alias", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Alias", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cliente_Habitual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cliente_Habitual", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recargo_Equiv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recargo_Equiv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dia_Pago1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dia_Pago1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dia_Pago2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dia_Pago2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Credito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Credito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Facturar_Desde_Tpv_Que_Hacer", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturar_Desde_Tpv_Que_Hacer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Facturar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Facturar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Cobro_Facturar_Tpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Cobro_Facturar_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Pendiente_Cobrar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Pendiente_Cobrar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Pendiente_Facturar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Pendiente_Facturar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Credito_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Credito_Pendiente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Max_Credito", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Max_Credito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Avisar_Credito_Superado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Credito_Superado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Pend_Si_Credito_Superado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Pend_Si_Credito_Superado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Emitir_Fra_Por_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emitir_Fra_Por_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta_PGC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloquear_Si_Credito_Superado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloquear_Si_Credito_Superado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bloquear_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloquear_Ventas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Agencia_Transporte", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Agencia_Transporte", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Vto_Vacaciones1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Vto_Vacaciones1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Vto_Vacaciones2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Vto_Vacaciones2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Vto_Vacaciones3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Vto_Vacaciones3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dias_Vto_Vacaciones4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Vto_Vacaciones4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion1_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion2_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Banco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMail_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Banco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMail_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EMail_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_En_Vacaciones_No_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "En_Vacaciones_No_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_En_Vacaciones_No_Facturas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "En_Vacaciones_No_Facturas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_En_Vacaciones_No_Pedidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "En_Vacaciones_No_Pedidos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fax_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Alta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Alta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final_Bloqueo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Bloqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final_Vacaciones1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Vacaciones1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final_Vacaciones2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Vacaciones2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final_Vacaciones3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Vacaciones3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Final_Vacaciones4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Vacaciones4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicio_Bloqueo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Bloqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicio_Vacaciones1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Vacaciones1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicio_Vacaciones2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Vacaciones2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicio_Vacaciones3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Vacaciones3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Inicio_Vacaciones4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Vacaciones4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Vto_Vacaciones1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto_Vacaciones1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Vto_Vacaciones2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto_Vacaciones2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Vto_Vacaciones3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto_Vacaciones3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Vto_Vacaciones4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto_Vacaciones4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pendiente_Albaranes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Pendiente_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pendiente_Facturas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Pendiente_Facturas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Pendiente_Pedidos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Pendiente_Pedidos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Minimo_A_Facturar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Minimo_A_Facturar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Bloqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Num_Copias_Fra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Copias_Fra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Banco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Comision", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Porcen_Comision", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Retencion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Porcen_Retencion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Provincia_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Representante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Responsable_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Responsable_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Retencion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retencion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono1_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono1_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono2_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2_Envio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono2_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2_Trazabilidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Telefono_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Banco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Credito_Disponible", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Credito_Disponible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Una_Fra_Por_Albaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Una_Fra_Por_Albaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Web", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Zona", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zona", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoEnviar_Documentacion_Email", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoEnviar_Documentacion_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pais", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Persona_QueEfectua_BloqueoVentas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Persona_QueEfectua_BloqueoVentas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Porcen_Retencion_Comercial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Porcen_Retencion_Comercial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RiesgoEnEmpresaDeCredito", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RiesgoEnEmpresaDeCredito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Remesa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tpv_QueTarifaAplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpv_QueTarifaAplicar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UnaFra_Por_Delegacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnaFra_Por_Delegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_Tarifa_En_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Tarifa_En_Venta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Albaranes_No_Valorados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_No_Valorados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aplicar_Ofertas_En_TPV", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Ofertas_En_TPV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cliente_Modificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cliente_Modificado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tarifa_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tarifa_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_Documentos_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_Documentos_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Venta_Tpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Venta_Tpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Relaciones_Publicas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Relaciones_Publicas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ClienteDePago_EnTicketsPendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClienteDePago_EnTicketsPendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Nacimiento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Nacimiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ficha_Entrada1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ficha_Entrada2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ficha_Entrada3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ficha_Entrada4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ficha_Entrada5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hombre_Mujer", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hombre_Mujer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DescDia1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDia1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DescDia2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDia2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DescDia3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDia3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DescDiaMes1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDiaMes1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DescDiaMes2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDiaMes2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DescDiaMes3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDiaMes3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Descripcion1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Descripcion2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Descripcion3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Dia1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Dia1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Dia2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Dia2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Dia3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Dia3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DiaMes1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DiaMes2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DiaMes3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DiaMes4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DiaMes5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_DiaMes6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Fecha1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Fecha1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Fecha2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Fecha2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recordatorio_Fecha3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Fecha3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ruta_Foto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Foto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Email_Publicidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Email_Publicidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Fusion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Fusion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Puntos_Fusion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Fusion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Deshabilitar_Sin_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deshabilitar_Sin_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Cobrado_Albaranes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Cobrado_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_BIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_Estado_Recibos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Estado_Recibos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_IBAM_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_IBAM_Anterior", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_Cta_Corriente_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Cta_Corriente_Anterior", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_Notificar_Cambio_Cuenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Notificar_Cambio_Cuenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_Notificar_cambio_Banco", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Notificar_cambio_Banco", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_Codigo_Mandato", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Codigo_Mandato", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_Fecha_Mandato", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Fecha_Mandato", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_Comunicar_Ref_Mandato", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Comunicar_Ref_Mandato", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SEPA_Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Codigo_Pais", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisosEnAlbaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisosEnAlbaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Calle_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Calle_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Calle_Envio_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Calle_Envio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Envio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Envio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Postal_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Envio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Poblacion_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Envio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Fijo_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo_Envio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tel_Movil_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil_Envio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrega_Cliente_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrega_Cliente_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido1_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido1_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido2_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido2_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido3_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido3_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nota_Ultimo_Pedido4_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido4_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Importe_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas_Mes_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas_Mes_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas_Mes_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Ventas_Mes_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mes_Ventas_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mes_Ventas_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_ventas_Anyo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_ventas_Anyo_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas_Anyo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Ventas_Anyo_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Anyo_Ventas_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anyo_Ventas_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Total_Ventas_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Ventas_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Ventas_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Venta_Tpv2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Venta_Tpv2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Venta_Tpv3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Venta_Tpv3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha_CaducidadTarjeta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_CaducidadTarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SubTarjeta_Activa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTarjeta_Activa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cliente_Inactivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cliente_Inactivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo_Cliente_Inactivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Cliente_Inactivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Identificacion_Local_TarjetasPrepago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Identificacion_Local_TarjetasPrepago", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoAlternativoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAlternativoCliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BloquearCargaTarjetaPrepago_EnVending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearCargaTarjetaPrepago_EnVending", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Clientes] ([Codigo], [Nombre_Fiscal], [Nombre_Comercial], [_Alias], [Direccion], [Codigo_Postal], [Poblacion], [Provincia], [Tel_Fijo], [Tel_Movil], [Nif], [E_Mail], [Observaciones], [Descuento], [Cliente_Habitual], [Tipo_Precio], [Forma_Pago], [Recargo_Equiv], [Dia_Pago1], [Dia_Pago2], [Cuenta_Corriente], [Credito], [Facturar_Desde_Tpv_Que_Hacer], [Terminal_Facturar], [Pedir_Cobro_Facturar_Tpv], [Imp_Pendiente_Cobrar], [Imp_Pendiente_Facturar], [Total_Credito_Pendiente], [Imp_Max_Credito], [Avisar_Credito_Superado], [No_Pend_Si_Credito_Superado], [Emitir_Fra_Por_Empleado], [Cuenta_PGC], [Bloquear_Si_Credito_Superado], [Bloquear_Ventas], [Codigo_Agencia_Transporte], [Codigo_Postal_Envio], [Codigo_Postal_Trazabilidad], [Dias_Vto_Vacaciones1], [Dias_Vto_Vacaciones2], [Dias_Vto_Vacaciones3], [Dias_Vto_Vacaciones4], [Direccion1_Envio], [Direccion2], [Direccion2_Envio], [Direccion_Banco], [Direccion_Trazabilidad], [EMail_Banco], [EMail_Envio], [EMail_Trazabilidad], [En_Vacaciones_No_Albaranes], [En_Vacaciones_No_Facturas], [En_Vacaciones_No_Pedidos], [Fax], [Fax_Envio], [Fecha_Alta], [Fecha_Final_Bloqueo], [Fecha_Final_Vacaciones1], [Fecha_Final_Vacaciones2], [Fecha_Final_Vacaciones3], [Fecha_Final_Vacaciones4], [Fecha_Inicio_Bloqueo], [Fecha_Inicio_Vacaciones1], [Fecha_Inicio_Vacaciones2], [Fecha_Inicio_Vacaciones3], [Fecha_Inicio_Vacaciones4], [Fecha_Vto_Vacaciones1], [Fecha_Vto_Vacaciones2], [Fecha_Vto_Vacaciones3], [Fecha_Vto_Vacaciones4], [Forma_Envio], [Importe_Pendiente_Albaranes], [Importe_Pendiente_Facturas], [Importe_Pendiente_Pedidos], [Inicio_Cta_IBAN], [Minimo_A_Facturar], [Motivo_Bloqueo], [Nombre_Banco], [Num_Copias_Fra], [Poblacion_Banco], [Poblacion_Envio], [Poblacion_Trazabilidad], [Porcen_Comision], [Porcen_Retencion], [Provincia_Envio], [Representante], [Responsable_Trazabilidad], [Retencion], [Telefono1_Envio], [Telefono1_Trazabilidad], [Telefono2], [Telefono2_Envio], [Telefono2_Trazabilidad], [Telefono_Banco], [Total_Credito_Disponible], [Una_Fra_Por_Albaran], [Web], [Zona], [Codigo_Iva], [NoEnviar_Documentacion_Email], [Pais], [Persona_QueEfectua_BloqueoVentas], [Porcen_Retencion_Comercial], [RiesgoEnEmpresaDeCredito], [Tipo_Cliente], [Tipo_Remesa], [Tpv_QueTarifaAplicar], [UnaFra_Por_Delegacion], [UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion], [Aplicar_Tarifa_En_Venta], [Albaranes_No_Valorados], [Aplicar_Ofertas_En_TPV], [Cliente_Modificado], [Tarifa_Cliente], [Opcion_Documentos_Tpv], [Serie_Venta_Tpv], [Relaciones_Publicas], [ClienteDePago_EnTicketsPendientes], [Fecha_Nacimiento], [Ficha_Entrada1], [Ficha_Entrada2], [Ficha_Entrada3], [Ficha_Entrada4], [Ficha_Entrada5], [Hombre_Mujer], [Recordatorio_DescDia1], [Recordatorio_DescDia2], [Recordatorio_DescDia3], [Recordatorio_DescDiaMes1], [Recordatorio_DescDiaMes2], [Recordatorio_DescDiaMes3], [Recordatorio_Descripcion1], [Recordatorio_Descripcion2], [Recordatorio_Descripcion3], [Recordatorio_Dia1], [Recordatorio_Dia2], [Recordatorio_Dia3], [Recordatorio_DiaMes1], [Recordatorio_DiaMes2], [Recordatorio_DiaMes3], [Recordatorio_DiaMes4], [Recordatorio_DiaMes5], [Recordatorio_DiaMes6], [Recordatorio_Fecha1], [Recordatorio_Fecha2], [Recordatorio_Fecha3], [Ruta_Foto], [Enviar_Email_Publicidad], [Fecha_Fusion], [Puntos_Fusion], [Deshabilitar_Sin_Empleado], [Importe_Cobrado_Albaranes], [SEPA_BIC], [SEPA_Estado_Recibos], [SEPA_IBAM_Anterior], [SEPA_Cta_Corriente_Anterior], [SEPA_Notificar_Cambio_Cuenta], [SEPA_Notificar_cambio_Banco], [SEPA_Codigo_Mandato], [SEPA_Fecha_Mandato], [SEPA_Comunicar_Ref_Mandato], [SEPA_Codigo_Pais], [Codigo_Pulsera], [AvisosEnAlbaranes], [Codigo_Calle_SDO], [Numero_SDO], [Codigo_Calle_Envio_SDO], [Direccion_Envio_SDO], [Numero_Envio_SDO], [Codigo_Postal_Envio_SDO], [Poblacion_Envio_SDO], [Tel_Fijo_Envio_SDO], [Tel_Movil_Envio_SDO], [Entrega_Cliente_SDO], [Nota_Ultimo_Pedido1_SDO], [Nota_Ultimo_Pedido2_SDO], [Nota_Ultimo_Pedido3_SDO], [Nota_Ultimo_Pedido4_SDO], [Tipo_Ultimo_Consumo_SDO], [Numero_Ultimo_Consumo_SDO], [Terminal_Ultimo_Consumo_SDO], [Fecha_Ultimo_Consumo_SDO], [Importe_Ultimo_Consumo_SDO], [Total_Ventas_Mes_SDO], [Numero_Ventas_Mes_SDO], [Mes_Ventas_SDO], [Total_ventas_Anyo_SDO], [Numero_Ventas_Anyo_SDO], [Anyo_Ventas_SDO], [Total_Ventas_SDO], [Numero_Ventas_SDO], [Serie_Venta_Tpv2], [Serie_Venta_Tpv3], [Perfil_Plus], [Fecha_CaducidadTarjeta], [SubTarjeta_Activa], [Cliente_Inactivo], [Motivo_Cliente_Inactivo], [Numero_Identificacion_Local_TarjetasPrepago], [TipoDocumento_Cliente], [CodigoAlternativoCliente], [Serie_Ultimo_Consumo_SDO], [CodigoPaisResidencia_Cliente], [Nombre_Fiscal_Largo], [BloquearCargaTarjetaPrepago_EnVending]) VALUES (@Codigo, @Nombre_Fiscal, @Nombre_Comercial, @_Alias, @Direccion, @Codigo_Postal, @Poblacion, @Provincia, @Tel_Fijo, @Tel_Movil, @Nif, @E_Mail, @Observaciones, @Descuento, @Cliente_Habitual, @Tipo_Precio, @Forma_Pago, @Recargo_Equiv, @Dia_Pago1, @Dia_Pago2, @Cuenta_Corriente, @Credito, @Facturar_Desde_Tpv_Que_Hacer, @Terminal_Facturar, @Pedir_Cobro_Facturar_Tpv, @Imp_Pendiente_Cobrar, @Imp_Pendiente_Facturar, @Total_Credito_Pendiente, @Imp_Max_Credito, @Avisar_Credito_Superado, @No_Pend_Si_Credito_Superado, @Emitir_Fra_Por_Empleado, @Cuenta_PGC, @Bloquear_Si_Credito_Superado, @Bloquear_Ventas, @Codigo_Agencia_Transporte, @Codigo_Postal_Envio, @Codigo_Postal_Trazabilidad, @Dias_Vto_Vacaciones1, @Dias_Vto_Vacaciones2, @Dias_Vto_Vacaciones3, @Dias_Vto_Vacaciones4, @Direccion1_Envio, @Direccion2, @Direccion2_Envio, @Direccion_Banco, @Direccion_Trazabilidad, @EMail_Banco, @EMail_Envio, @EMail_Trazabilidad, @En_Vacaciones_No_Albaranes, @En_Vacaciones_No_Facturas, @En_Vacaciones_No_Pedidos, @Fax, @Fax_Envio, @Fecha_Alta, @Fecha_Final_Bloqueo, @Fecha_Final_Vacaciones1, @Fecha_Final_Vacaciones2, @Fecha_Final_Vacaciones3, @Fecha_Final_Vacaciones4, @Fecha_Inicio_Bloqueo, @Fecha_Inicio_Vacaciones1, @Fecha_Inicio_Vacaciones2, @Fecha_Inicio_Vacaciones3, @Fecha_Inicio_Vacaciones4, @Fecha_Vto_Vacaciones1, @Fecha_Vto_Vacaciones2, @Fecha_Vto_Vacaciones3, @Fecha_Vto_Vacaciones4, @Forma_Envio, @Importe_Pendiente_Albaranes, @Importe_Pendiente_Facturas, @Importe_Pendiente_Pedidos, @Inicio_Cta_IBAN, @Minimo_A_Facturar, @Motivo_Bloqueo, @Nombre_Banco, @Num_Copias_Fra, @Poblacion_Banco, @Poblacion_Envio, @Poblacion_Trazabilidad, @Porcen_Comision, @Porcen_Retencion, @Provincia_Envio, @Representante, @Responsable_Trazabilidad, @Retencion, @Telefono1_Envio, @Telefono1_Trazabilidad, @Telefono2, @Telefono2_Envio, @Telefono2_Trazabilidad, @Telefono_Banco, @Total_Credito_Disponible, @Una_Fra_Por_Albaran, @Web, @Zona, @Codigo_Iva, @NoEnviar_Documentacion_Email, @Pais, @Persona_QueEfectua_BloqueoVentas, @Porcen_Retencion_Comercial, @RiesgoEnEmpresaDeCredito, @Tipo_Cliente, @Tipo_Remesa, @Tpv_QueTarifaAplicar, @UnaFra_Por_Delegacion, @UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion, @Aplicar_Tarifa_En_Venta, @Albaranes_No_Valorados, @Aplicar_Ofertas_En_TPV, @Cliente_Modificado, @Tarifa_Cliente, @Opcion_Documentos_Tpv, @Serie_Venta_Tpv, @Relaciones_Publicas, @ClienteDePago_EnTicketsPendientes, @Fecha_Nacimiento, @Ficha_Entrada1, @Ficha_Entrada2, @Ficha_Entrada3, @Ficha_Entrada4, @Ficha_Entrada5, @Hombre_Mujer, @Recordatorio_DescDia1, @Recordatorio_DescDia2, @Recordatorio_DescDia3, @Recordatorio_DescDiaMes1, @Recordatorio_DescDiaMes2, @Recordatorio_DescDiaMes3, @Recordatorio_Descripcion1, @Recordatorio_Descripcion2, @Recordatorio_Descripcion3, @Recordatorio_Dia1, @Recordatorio_Dia2, @Recordatorio_Dia3, @Recordatorio_DiaMes1, @Recordatorio_DiaMes2, @Recordatorio_DiaMes3, @Recordatorio_DiaMes4, @Recordatorio_DiaMes5, @Recordatorio_DiaMes6, @Recordatorio_Fecha1, @Recordatorio_Fecha2, @Recordatorio_Fecha3, @Ruta_Foto, @Enviar_Email_Publicidad, @Fecha_Fusion, @Puntos_Fusion, @Deshabilitar_Sin_Empleado, @Importe_Cobrado_Albaranes, @SEPA_BIC, @SEPA_Estado_Recibos, @SEPA_IBAM_Anterior, @SEPA_Cta_Corriente_Anterior, @SEPA_Notificar_Cambio_Cuenta, @SEPA_Notificar_cambio_Banco, @SEPA_Codigo_Mandato, @SEPA_Fecha_Mandato, @SEPA_Comunicar_Ref_Mandato, @SEPA_Codigo_Pais, @Codigo_Pulsera, @AvisosEnAlbaranes, @Codigo_Calle_SDO, @Numero_SDO, @Codigo_Calle_Envio_SDO, @Direccion_Envio_SDO, @Numero_Envio_SDO, @Codigo_Postal_Envio_SDO, @Poblacion_Envio_SDO, @Tel_Fijo_Envio_SDO, @Tel_Movil_Envio_SDO, @Entrega_Cliente_SDO, @Nota_Ultimo_Pedido1_SDO, @Nota_Ultimo_Pedido2_SDO, @Nota_Ultimo_Pedido3_SDO, @Nota_Ultimo_Pedido4_SDO, @Tipo_Ultimo_Consumo_SDO, @Numero_Ultimo_Consumo_SDO, @Terminal_Ultimo_Consumo_SDO, @Fecha_Ultimo_Consumo_SDO, @Importe_Ultimo_Consumo_SDO, @Total_Ventas_Mes_SDO, @Numero_Ventas_Mes_SDO, @Mes_Ventas_SDO, @Total_ventas_Anyo_SDO, @Numero_Ventas_Anyo_SDO, @Anyo_Ventas_SDO, @Total_Ventas_SDO, @Numero_Ventas_SDO, @Serie_Venta_Tpv2, @Serie_Venta_Tpv3, @Perfil_Plus, @Fecha_CaducidadTarjeta, @SubTarjeta_Activa, @Cliente_Inactivo, @Motivo_Cliente_Inactivo, @Numero_Identificacion_Local_TarjetasPrepago, @TipoDocumento_Cliente, @CodigoAlternativoCliente, @Serie_Ultimo_Consumo_SDO, @CodigoPaisResidencia_Cliente, @Nombre_Fiscal_Largo, @BloquearCargaTarjetaPrepago_EnVending)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fiscal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Comercial", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@_Alias", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "_Alias", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Fijo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Movil", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@E_Mail", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "E_Mail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Observaciones", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Observaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cliente_Habitual", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cliente_Habitual", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recargo_Equiv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recargo_Equiv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dia_Pago1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dia_Pago1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dia_Pago2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dia_Pago2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_Corriente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_Corriente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Credito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Credito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Facturar_Desde_Tpv_Que_Hacer", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Facturar_Desde_Tpv_Que_Hacer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Facturar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Facturar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Cobro_Facturar_Tpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Cobro_Facturar_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Pendiente_Cobrar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Pendiente_Cobrar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Pendiente_Facturar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Pendiente_Facturar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Credito_Pendiente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Credito_Pendiente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Max_Credito", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Max_Credito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Avisar_Credito_Superado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Avisar_Credito_Superado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Pend_Si_Credito_Superado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Pend_Si_Credito_Superado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Emitir_Fra_Por_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Emitir_Fra_Por_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta_PGC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta_PGC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloquear_Si_Credito_Superado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloquear_Si_Credito_Superado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bloquear_Ventas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bloquear_Ventas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Agencia_Transporte", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Agencia_Transporte", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Vto_Vacaciones1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Vto_Vacaciones1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Vto_Vacaciones2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Vto_Vacaciones2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Vto_Vacaciones3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Vto_Vacaciones3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dias_Vto_Vacaciones4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dias_Vto_Vacaciones4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion1_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion1_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion2_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion2_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Banco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMail_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Banco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMail_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EMail_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EMail_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@En_Vacaciones_No_Albaranes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "En_Vacaciones_No_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@En_Vacaciones_No_Facturas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "En_Vacaciones_No_Facturas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@En_Vacaciones_No_Pedidos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "En_Vacaciones_No_Pedidos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fax", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fax_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fax_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Alta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Alta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final_Bloqueo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Bloqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final_Vacaciones1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Vacaciones1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final_Vacaciones2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Vacaciones2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final_Vacaciones3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Vacaciones3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Final_Vacaciones4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Final_Vacaciones4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicio_Bloqueo", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Bloqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicio_Vacaciones1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Vacaciones1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicio_Vacaciones2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Vacaciones2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicio_Vacaciones3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Vacaciones3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Inicio_Vacaciones4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Inicio_Vacaciones4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Vto_Vacaciones1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto_Vacaciones1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Vto_Vacaciones2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto_Vacaciones2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Vto_Vacaciones3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto_Vacaciones3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Vto_Vacaciones4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Vto_Vacaciones4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Pendiente_Albaranes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Pendiente_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Pendiente_Facturas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Pendiente_Facturas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Pendiente_Pedidos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Pendiente_Pedidos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Inicio_Cta_IBAN", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Inicio_Cta_IBAN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Minimo_A_Facturar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Minimo_A_Facturar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Bloqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Banco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Num_Copias_Fra", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Num_Copias_Fra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Banco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Comision", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Porcen_Comision", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Retencion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Porcen_Retencion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Provincia_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Provincia_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Representante", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Representante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Responsable_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Responsable_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Retencion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retencion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono1_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono1_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono1_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono2_Envio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2_Envio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono2_Trazabilidad", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono2_Trazabilidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Telefono_Banco", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Telefono_Banco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Credito_Disponible", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Credito_Disponible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Una_Fra_Por_Albaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Una_Fra_Por_Albaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Web", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Web", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Zona", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Zona", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Iva", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoEnviar_Documentacion_Email", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoEnviar_Documentacion_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pais", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Persona_QueEfectua_BloqueoVentas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Persona_QueEfectua_BloqueoVentas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Porcen_Retencion_Comercial", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Porcen_Retencion_Comercial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RiesgoEnEmpresaDeCredito", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RiesgoEnEmpresaDeCredito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Remesa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Remesa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tpv_QueTarifaAplicar", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tpv_QueTarifaAplicar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnaFra_Por_Delegacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UnaFra_Por_Delegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_Tarifa_En_Venta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Tarifa_En_Venta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Albaranes_No_Valorados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Albaranes_No_Valorados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aplicar_Ofertas_En_TPV", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aplicar_Ofertas_En_TPV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cliente_Modificado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cliente_Modificado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tarifa_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tarifa_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_Documentos_Tpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_Documentos_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Venta_Tpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Venta_Tpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Relaciones_Publicas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Relaciones_Publicas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClienteDePago_EnTicketsPendientes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ClienteDePago_EnTicketsPendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Nacimiento", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Nacimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ficha_Entrada1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ficha_Entrada2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ficha_Entrada3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ficha_Entrada4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ficha_Entrada5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ficha_Entrada5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hombre_Mujer", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hombre_Mujer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DescDia1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDia1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DescDia2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDia2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DescDia3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDia3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DescDiaMes1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDiaMes1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DescDiaMes2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDiaMes2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DescDiaMes3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DescDiaMes3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Descripcion1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Descripcion1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Descripcion2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Descripcion2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Descripcion3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Descripcion3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Dia1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Dia1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Dia2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Dia2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Dia3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Dia3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DiaMes1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DiaMes2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DiaMes3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DiaMes4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DiaMes5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_DiaMes6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_DiaMes6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Fecha1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Fecha1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Fecha2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Fecha2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recordatorio_Fecha3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recordatorio_Fecha3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ruta_Foto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ruta_Foto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Email_Publicidad", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Email_Publicidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Fusion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Fusion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Puntos_Fusion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Puntos_Fusion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deshabilitar_Sin_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Deshabilitar_Sin_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Cobrado_Albaranes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Cobrado_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_BIC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_BIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_Estado_Recibos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Estado_Recibos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_IBAM_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_IBAM_Anterior", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_Cta_Corriente_Anterior", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Cta_Corriente_Anterior", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_Notificar_Cambio_Cuenta", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Notificar_Cambio_Cuenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_Notificar_cambio_Banco", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Notificar_cambio_Banco", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_Codigo_Mandato", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Codigo_Mandato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_Fecha_Mandato", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Fecha_Mandato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_Comunicar_Ref_Mandato", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Comunicar_Ref_Mandato", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SEPA_Codigo_Pais", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SEPA_Codigo_Pais", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Pulsera", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Pulsera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisosEnAlbaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisosEnAlbaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Calle_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Calle_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Calle_Envio_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Calle_Envio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Envio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Envio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Postal_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Postal_Envio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Poblacion_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Poblacion_Envio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Fijo_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Fijo_Envio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tel_Movil_Envio_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tel_Movil_Envio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrega_Cliente_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrega_Cliente_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido1_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido1_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido2_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido2_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido3_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido3_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nota_Ultimo_Pedido4_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nota_Ultimo_Pedido4_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Importe_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Importe_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas_Mes_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas_Mes_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas_Mes_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Ventas_Mes_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mes_Ventas_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mes_Ventas_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_ventas_Anyo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_ventas_Anyo_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas_Anyo_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Ventas_Anyo_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Anyo_Ventas_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Anyo_Ventas_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Total_Ventas_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Total_Ventas_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Ventas_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Ventas_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Venta_Tpv2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Venta_Tpv2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Venta_Tpv3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Venta_Tpv3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha_CaducidadTarjeta", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha_CaducidadTarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SubTarjeta_Activa", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SubTarjeta_Activa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cliente_Inactivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cliente_Inactivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo_Cliente_Inactivo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Cliente_Inactivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Identificacion_Local_TarjetasPrepago", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Identificacion_Local_TarjetasPrepago", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumento_Cliente", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumento_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoAlternativoCliente", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoAlternativoCliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Ultimo_Consumo_SDO", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Ultimo_Consumo_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoPaisResidencia_Cliente", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoPaisResidencia_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Fiscal_Largo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Fiscal_Largo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloquearCargaTarjetaPrepago_EnVending", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearCargaTarjetaPrepago_EnVending", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As DsClientes.ClientesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        Public Overloads Overridable Function GetData() As DsClientes.ClientesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsClientes.ClientesDataTable = New DsClientes.ClientesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As DsClientes.ClientesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As DsClientes) As Integer
            Return Me.Adapter.Update(dataSet, "Clientes")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    Partial Public Class Tpv_ClientesTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Overloads Overridable Function Update(ByVal dataTable As DsClientes.Tpv_ClientesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataSet As DsClientes) As Integer
            Return Me.Adapter.Update(dataSet, "Tpv_Clientes")
        End Function

        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function

        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
End Namespace

