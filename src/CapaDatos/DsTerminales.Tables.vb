Option Strict Off
Option Explicit On

' Typed DataSet DsTerminales: the members, row classes and events that the
' designer pieces name, written in the designer's
' own shape from the columns the pieces and the table adapters declare.

Partial Public Class DsTerminales

    Private tableTerminales As TerminalesDataTable

    Private tableTerminalesSeries As TerminalesSeriesDataTable

    Private tableTerminales_HoraFeliz As Terminales_HoraFelizDataTable

    Private tableTerminales_Impresoras_Auxiliares As Terminales_Impresoras_AuxiliaresDataTable

    Private tableTerminalesTipoPrecio As TerminalesTipoPrecioDataTable

    Private tableTerminalesEmpleados As TerminalesEmpleadosDataTable

    Private tableTerminalesBloqueosAperturaCaja As TerminalesBloqueosAperturaCajaDataTable

    Private tableTerminales_ExtraParams As Terminales_ExtraParamsDataTable

    Private relationFK_TerminalesEmpleados_Terminales As Global.System.Data.DataRelation

    Private relationFK_Terminales_HoraFeliz_Terminales As Global.System.Data.DataRelation

    Private relationFK_Terminales_Impresoras_Auxiliares_Terminales As Global.System.Data.DataRelation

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
    Public ReadOnly Property Terminales() As TerminalesDataTable
        Get
            Return Me.tableTerminales
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TerminalesSeries() As TerminalesSeriesDataTable
        Get
            Return Me.tableTerminalesSeries
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Terminales_HoraFeliz() As Terminales_HoraFelizDataTable
        Get
            Return Me.tableTerminales_HoraFeliz
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Terminales_Impresoras_Auxiliares() As Terminales_Impresoras_AuxiliaresDataTable
        Get
            Return Me.tableTerminales_Impresoras_Auxiliares
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TerminalesTipoPrecio() As TerminalesTipoPrecioDataTable
        Get
            Return Me.tableTerminalesTipoPrecio
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TerminalesEmpleados() As TerminalesEmpleadosDataTable
        Get
            Return Me.tableTerminalesEmpleados
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TerminalesBloqueosAperturaCaja() As TerminalesBloqueosAperturaCajaDataTable
        Get
            Return Me.tableTerminalesBloqueosAperturaCaja
        End Get
    End Property

    <Global.System.ComponentModel.Browsable(false), Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Terminales_ExtraParams() As Terminales_ExtraParamsDataTable
        Get
            Return Me.tableTerminales_ExtraParams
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
        Dim cln As DsTerminales = CType(MyBase.Clone,DsTerminales)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTerminales = CType(MyBase.Tables("Terminales"),TerminalesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminales) Is Nothing) Then
                Me.tableTerminales.InitVars
            End If
        End If
        Me.tableTerminalesSeries = CType(MyBase.Tables("TerminalesSeries"),TerminalesSeriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminalesSeries) Is Nothing) Then
                Me.tableTerminalesSeries.InitVars
            End If
        End If
        Me.tableTerminales_HoraFeliz = CType(MyBase.Tables("Terminales_HoraFeliz"),Terminales_HoraFelizDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminales_HoraFeliz) Is Nothing) Then
                Me.tableTerminales_HoraFeliz.InitVars
            End If
        End If
        Me.tableTerminales_Impresoras_Auxiliares = CType(MyBase.Tables("Terminales_Impresoras_Auxiliares"),Terminales_Impresoras_AuxiliaresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminales_Impresoras_Auxiliares) Is Nothing) Then
                Me.tableTerminales_Impresoras_Auxiliares.InitVars
            End If
        End If
        Me.tableTerminalesTipoPrecio = CType(MyBase.Tables("TerminalesTipoPrecio"),TerminalesTipoPrecioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminalesTipoPrecio) Is Nothing) Then
                Me.tableTerminalesTipoPrecio.InitVars
            End If
        End If
        Me.tableTerminalesEmpleados = CType(MyBase.Tables("TerminalesEmpleados"),TerminalesEmpleadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminalesEmpleados) Is Nothing) Then
                Me.tableTerminalesEmpleados.InitVars
            End If
        End If
        Me.tableTerminalesBloqueosAperturaCaja = CType(MyBase.Tables("TerminalesBloqueosAperturaCaja"),TerminalesBloqueosAperturaCajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminalesBloqueosAperturaCaja) Is Nothing) Then
                Me.tableTerminalesBloqueosAperturaCaja.InitVars
            End If
        End If
        Me.tableTerminales_ExtraParams = CType(MyBase.Tables("Terminales_ExtraParams"),Terminales_ExtraParamsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTerminales_ExtraParams) Is Nothing) Then
                Me.tableTerminales_ExtraParams.InitVars
            End If
        End If
        Me.relationFK_TerminalesEmpleados_Terminales = Me.Relations("FK_TerminalesEmpleados_Terminales")
        Me.relationFK_Terminales_HoraFeliz_Terminales = Me.Relations("FK_Terminales_HoraFeliz_Terminales")
        Me.relationFK_Terminales_Impresoras_Auxiliares_Terminales = Me.Relations("FK_Terminales_Impresoras_Auxiliares_Terminales")
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "DsTerminales"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DsTerminales.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTerminales = New TerminalesDataTable()
        MyBase.Tables.Add(Me.tableTerminales)
        Me.tableTerminalesSeries = New TerminalesSeriesDataTable()
        MyBase.Tables.Add(Me.tableTerminalesSeries)
        Me.tableTerminales_HoraFeliz = New Terminales_HoraFelizDataTable()
        MyBase.Tables.Add(Me.tableTerminales_HoraFeliz)
        Me.tableTerminales_Impresoras_Auxiliares = New Terminales_Impresoras_AuxiliaresDataTable()
        MyBase.Tables.Add(Me.tableTerminales_Impresoras_Auxiliares)
        Me.tableTerminalesTipoPrecio = New TerminalesTipoPrecioDataTable()
        MyBase.Tables.Add(Me.tableTerminalesTipoPrecio)
        Me.tableTerminalesEmpleados = New TerminalesEmpleadosDataTable()
        MyBase.Tables.Add(Me.tableTerminalesEmpleados)
        Me.tableTerminalesBloqueosAperturaCaja = New TerminalesBloqueosAperturaCajaDataTable()
        MyBase.Tables.Add(Me.tableTerminalesBloqueosAperturaCaja)
        Me.tableTerminales_ExtraParams = New Terminales_ExtraParamsDataTable()
        MyBase.Tables.Add(Me.tableTerminales_ExtraParams)
        Me.relationFK_TerminalesEmpleados_Terminales = New Global.System.Data.DataRelation("FK_TerminalesEmpleados_Terminales", New Global.System.Data.DataColumn() {Me.tableTerminales.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTerminalesEmpleados.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_TerminalesEmpleados_Terminales)
        Me.relationFK_Terminales_HoraFeliz_Terminales = New Global.System.Data.DataRelation("FK_Terminales_HoraFeliz_Terminales", New Global.System.Data.DataColumn() {Me.tableTerminales.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTerminales_HoraFeliz.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Terminales_HoraFeliz_Terminales)
        Me.relationFK_Terminales_Impresoras_Auxiliares_Terminales = New Global.System.Data.DataRelation("FK_Terminales_Impresoras_Auxiliares_Terminales", New Global.System.Data.DataColumn() {Me.tableTerminales.CodigoColumn}, New Global.System.Data.DataColumn() {Me.tableTerminales_Impresoras_Auxiliares.CodigoColumn}, false)
        Me.Relations.Add(Me.relationFK_Terminales_Impresoras_Auxiliares_Terminales)
    End Sub

    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    Public Delegate Sub TerminalesRowChangeEventHandler(ByVal sender As Object, ByVal e As TerminalesRowChangeEvent)

    Public Delegate Sub TerminalesSeriesRowChangeEventHandler(ByVal sender As Object, ByVal e As TerminalesSeriesRowChangeEvent)

    Public Delegate Sub Terminales_HoraFelizRowChangeEventHandler(ByVal sender As Object, ByVal e As Terminales_HoraFelizRowChangeEvent)

    Public Delegate Sub Terminales_Impresoras_AuxiliaresRowChangeEventHandler(ByVal sender As Object, ByVal e As Terminales_Impresoras_AuxiliaresRowChangeEvent)

    Public Delegate Sub TerminalesTipoPrecioRowChangeEventHandler(ByVal sender As Object, ByVal e As TerminalesTipoPrecioRowChangeEvent)

    Public Delegate Sub TerminalesEmpleadosRowChangeEventHandler(ByVal sender As Object, ByVal e As TerminalesEmpleadosRowChangeEvent)

    Public Delegate Sub TerminalesBloqueosAperturaCajaRowChangeEventHandler(ByVal sender As Object, ByVal e As TerminalesBloqueosAperturaCajaRowChangeEvent)

    Public Delegate Sub Terminales_ExtraParamsRowChangeEventHandler(ByVal sender As Object, ByVal e As Terminales_ExtraParamsRowChangeEvent)

    Partial Public Class TerminalesDataTable

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodigo_Local As Global.System.Data.DataColumn

        Private columnAlmacen_Salida As Global.System.Data.DataColumn

        Private columnCodigo_Comunicaciones As Global.System.Data.DataColumn

        Private columnCodigo_TerminalComunicaciones As Global.System.Data.DataColumn

        Private columnDireccion_Mail_Propio As Global.System.Data.DataColumn

        Private columnImpresora_Comprobante_Tic_Aparc As Global.System.Data.DataColumn

        Private columnDiseno_Comprobante_Tic_Aparc As Global.System.Data.DataColumn

        Private columnForma_Pago1 As Global.System.Data.DataColumn

        Private columnForma_Pago2 As Global.System.Data.DataColumn

        Private columnForma_Pago3 As Global.System.Data.DataColumn

        Private columnForma_Pago4 As Global.System.Data.DataColumn

        Private columnForma_Pago5 As Global.System.Data.DataColumn

        Private columnForma_Pago6 As Global.System.Data.DataColumn

        Private columnForma_Pago7 As Global.System.Data.DataColumn

        Private columnForma_Pago8 As Global.System.Data.DataColumn

        Private columnForma_Pago9 As Global.System.Data.DataColumn

        Private columnForma_Pago10 As Global.System.Data.DataColumn

        Private columnImpresora_Cajon As Global.System.Data.DataColumn

        Private columnImpresora_Informes As Global.System.Data.DataColumn

        Private columnImpresora_Display As Global.System.Data.DataColumn

        Private columnPerfil_Plus As Global.System.Data.DataColumn

        Private columnDescuento As Global.System.Data.DataColumn

        Private columnTipo_Precio_Personal As Global.System.Data.DataColumn

        Private columnCamarero_Defecto As Global.System.Data.DataColumn

        Private columnSalon_Defecto As Global.System.Data.DataColumn

        Private columnMaxiPantalla_Defecto As Global.System.Data.DataColumn

        Private columnDesactivar_Combinado_Auto As Global.System.Data.DataColumn

        Private columnNoDesactivar_Combinado_AL_Cerrar_Ticket As Global.System.Data.DataColumn

        Private columnVisualizar_Camarero_Comanda As Global.System.Data.DataColumn

        Private columnVisualizar_Nivel_Comandas As Global.System.Data.DataColumn

        Private columnCamarerosTerminal_CamarerosGeneral As Global.System.Data.DataColumn

        Private columnSistema_Acsesos As Global.System.Data.DataColumn

        Private columnPago_Directo As Global.System.Data.DataColumn

        Private columnEmpleado_Grafico As Global.System.Data.DataColumn

        Private columnImp_Aviso_Caja1 As Global.System.Data.DataColumn

        Private columnImp_Aviso_Caja2 As Global.System.Data.DataColumn

        Private columnImp_Aviso_Caja3 As Global.System.Data.DataColumn

        Private columnMejor_Precio_Cliente As Global.System.Data.DataColumn

        Private columnPedir_Comensales As Global.System.Data.DataColumn

        Private columnCantidad_Sola As Global.System.Data.DataColumn

        Private columnAparca_Tic_Empleado As Global.System.Data.DataColumn

        Private columnComent_Tic_Aparcados As Global.System.Data.DataColumn

        Private columnImprimir_Comprobante_Aparcar As Global.System.Data.DataColumn

        Private columnActivar_Menus_Auto As Global.System.Data.DataColumn

        Private columnActivar_FastFood_Auto As Global.System.Data.DataColumn

        Private columnEnviar_Recaudacion_Cierre_Dia As Global.System.Data.DataColumn

        Private columnExportar_Datos_Cierre_Dia As Global.System.Data.DataColumn

        Private columnCodigo_Plantilla_Export_Datos As Global.System.Data.DataColumn

        Private columnComentario_Repeticiones_TicFac As Global.System.Data.DataColumn

        Private columnNumero_Max_Repeticiones_TicFac As Global.System.Data.DataColumn

        Private columnTexto_Emision_Comprobante As Global.System.Data.DataColumn

        Private columnTexto_Display_Linea_Inicial1 As Global.System.Data.DataColumn

        Private columnTexto_Display_Linea_Inicial2 As Global.System.Data.DataColumn

        Private columnTexto_Display_Cortesia_Linea1 As Global.System.Data.DataColumn

        Private columnTexto_Display_Cortesia_Linea2 As Global.System.Data.DataColumn

        Private columnTexto_Display_Linea_Final1 As Global.System.Data.DataColumn

        Private columnTexto_Display_Linea_Final2 As Global.System.Data.DataColumn

        Private columnTiempo_Display_Mensaje_Cortesia As Global.System.Data.DataColumn

        Private columnActivar_Fondo_Espera As Global.System.Data.DataColumn

        Private columnFondo_Espera_Salon_Imagen As Global.System.Data.DataColumn

        Private columnFondo_Espera_Tiempo_Activacion As Global.System.Data.DataColumn

        Private columnFondo_Espera_Ruta_Imagen As Global.System.Data.DataColumn

        Private columnTiempo_Bloqueo_Automatico As Global.System.Data.DataColumn

        Private columnPassword_Bloqueo As Global.System.Data.DataColumn

        Private columnActivar_Segunda_Pantalla As Global.System.Data.DataColumn

        Private columnImprimir_Ticket As Global.System.Data.DataColumn

        Private columnImpresora_Auxiliar As Global.System.Data.DataColumn

        Private columnImpresion_Cocina_En_Todas_Las_Impresoras As Global.System.Data.DataColumn

        Private columnImp_Aux_AgruparPLUS As Global.System.Data.DataColumn

        Private columnDestacar_Articulos_En_Cocina As Global.System.Data.DataColumn

        Private columnRecuperar_Empleado_Ultima_Linea As Global.System.Data.DataColumn

        Private columnNo_Permitir_Cambio_Empleado_Por_Operacion As Global.System.Data.DataColumn

        Private columnControl_Empleados As Global.System.Data.DataColumn

        Private columnEntrada_Deposito As Global.System.Data.DataColumn

        Private columnNo_Cerrar_Turno_Si_Mesa_Con_Saldo As Global.System.Data.DataColumn

        Private columnNo_Cerrar_Turno_Si_Tickets_Aparcados As Global.System.Data.DataColumn

        Private columnInformes_Nombre_Empresa As Global.System.Data.DataColumn

        Private columnInformes_Direccion As Global.System.Data.DataColumn

        Private columnInformes_Poblacion As Global.System.Data.DataColumn

        Private columnInformes_Nif As Global.System.Data.DataColumn

        Private columnActivar_HoraFeliz As Global.System.Data.DataColumn

        Private columnActivar_Diseno_Barra As Global.System.Data.DataColumn

        Private columnDiseno_Barra As Global.System.Data.DataColumn

        Private columnUtilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy As Global.System.Data.DataColumn

        Private columnUtilizar_Conf_ImpAux_DeSalones_Para_Handys As Global.System.Data.DataColumn

        Private columnAlRecuperar_TicAparcado As Global.System.Data.DataColumn

        Private columnReferencia_TicAparcado As Global.System.Data.DataColumn

        Private columnActualizar_Almacen_En_Cierre As Global.System.Data.DataColumn

        Private columnApagar_Ordenador As Global.System.Data.DataColumn

        Private columnEnviar_Datos_Por_Red_AlCierre As Global.System.Data.DataColumn

        Private columnCodigo_Plantilla_Red As Global.System.Data.DataColumn

        Private columnEnviar_Datos_Comunicaciones_Cierre As Global.System.Data.DataColumn

        Private columnCodigo_Plantilla_Com As Global.System.Data.DataColumn

        Private columnNo_Enviar_Roturas_Generar_Fichero As Global.System.Data.DataColumn

        Private columnInformes_Codigo_Desc As Global.System.Data.DataColumn

        Private columnHora_Informes As Global.System.Data.DataColumn

        Private columnNumeracion_Informes As Global.System.Data.DataColumn

        Private columnCon_Suplementos As Global.System.Data.DataColumn

        Private columnCon_Dto_Linea As Global.System.Data.DataColumn

        Private columnPeticion_Cambio As Global.System.Data.DataColumn

        Private columnTipo_Agrupacion As Global.System.Data.DataColumn

        Private columnDepar_Defecto_Suplementos As Global.System.Data.DataColumn

        Private columnTipo_Precio_Regalo As Global.System.Data.DataColumn

        Private columnOmitirPrecio_ActivarDosxUno As Global.System.Data.DataColumn

        Private columnTipo_Precio_SDO As Global.System.Data.DataColumn

        Private columnForma_Pago_Directo_Tarjeta As Global.System.Data.DataColumn

        Private columnPeticion_Cambio_Mesas As Global.System.Data.DataColumn

        Private columnPedir_Motivo_Abonos As Global.System.Data.DataColumn

        Private columnPedir_Motivo_Anulaciones As Global.System.Data.DataColumn

        Private columnEmpleados_Solo_Con_Dispositivo As Global.System.Data.DataColumn

        Private columnNumeracion_Vales As Global.System.Data.DataColumn

        Private columnDiseno_Vales As Global.System.Data.DataColumn

        Private columnSerie_Albaranes As Global.System.Data.DataColumn

        Private columnTicket_Regalo_Tda As Global.System.Data.DataColumn

        Private columnNombre_Precio1 As Global.System.Data.DataColumn

        Private columnNombre_Precio2 As Global.System.Data.DataColumn

        Private columnNombre_Precio3 As Global.System.Data.DataColumn

        Private columnNombre_Precio4 As Global.System.Data.DataColumn

        Private columnNombre_Precio5 As Global.System.Data.DataColumn

        Private columnMotivo_Regularizacion As Global.System.Data.DataColumn

        Private columnServidorSQLCAT As Global.System.Data.DataColumn

        Private columnOpcionesAvanCAT As Global.System.Data.DataColumn

        Private columnInstanciaSQLCAT As Global.System.Data.DataColumn

        Private columnUsuarioCAT As Global.System.Data.DataColumn

        Private columnPasswordCAT As Global.System.Data.DataColumn

        Private columnServidorSQLTAC As Global.System.Data.DataColumn

        Private columnOpcionesAvanTAC As Global.System.Data.DataColumn

        Private columnInstanciaSQLTAC As Global.System.Data.DataColumn

        Private columnUsuarioTAC As Global.System.Data.DataColumn

        Private columnPasswordTAC As Global.System.Data.DataColumn

        Private columnVisualizacionDisplayPeso As Global.System.Data.DataColumn

        Private columnCodigo_Segunda_Pantalla As Global.System.Data.DataColumn

        Private columnModo_Balanza As Global.System.Data.DataColumn

        Private columnMantener_PrecioManual_Barra As Global.System.Data.DataColumn

        Private columnMantener_PrecioManual_Salon As Global.System.Data.DataColumn

        Private columnTipo_Precio_Entradas As Global.System.Data.DataColumn

        Private columnDisenyo_Entradas As Global.System.Data.DataColumn

        Private columnDisenyo_Consumicion As Global.System.Data.DataColumn

        Private columnEntradas_Para_Todos_Terminales As Global.System.Data.DataColumn

        Private columnLunes_HoraInicial As Global.System.Data.DataColumn

        Private columnLunes_horaFinal As Global.System.Data.DataColumn

        Private columnMartes_HoraInicial As Global.System.Data.DataColumn

        Private columnMartes_HoraFinal As Global.System.Data.DataColumn

        Private columnMiercoles_HoraInicial As Global.System.Data.DataColumn

        Private columnMiercoles_HoraFinal As Global.System.Data.DataColumn

        Private columnJueves_HoraInicial As Global.System.Data.DataColumn

        Private columnJueves_HoraFinal As Global.System.Data.DataColumn

        Private columnViernes_HoraInicial As Global.System.Data.DataColumn

        Private columnViernes_HoraFinal As Global.System.Data.DataColumn

        Private columnSabado_HoraInicial As Global.System.Data.DataColumn

        Private columnSabado_HoraFinal As Global.System.Data.DataColumn

        Private columnDomingo_HoraInicial As Global.System.Data.DataColumn

        Private columnDomingo_HoraFinal As Global.System.Data.DataColumn

        Private columnEnviar_Recaudacion_PorEmail_AlCierre As Global.System.Data.DataColumn

        Private columnCodigo_Config_Email As Global.System.Data.DataColumn

        Private columnEmail_Destinatario As Global.System.Data.DataColumn

        Private columnTexto_Consumicion As Global.System.Data.DataColumn

        Private columnDiseno_Guardarropa As Global.System.Data.DataColumn

        Private columnTipo_Impresion_Informes As Global.System.Data.DataColumn

        Private columnOpcion_PuestaACero_Perchas As Global.System.Data.DataColumn

        Private columnOpcion_PuestaACero_Consumiciones As Global.System.Data.DataColumn

        Private columnRepartidor_PorDefecto As Global.System.Data.DataColumn

        Private columnDiseno_Bonos As Global.System.Data.DataColumn

        Private columnPeticion_FPEnTicketsSDO As Global.System.Data.DataColumn

        Private columnNumero_Max_Repeticiones_Justificantes As Global.System.Data.DataColumn

        Private columnDiseno_ChequeRegalo As Global.System.Data.DataColumn

        Private columnDevoluIVA As Global.System.Data.DataColumn

        Private columnImpresora_Pedidos_Almacen As Global.System.Data.DataColumn

        Private columnForzar_Cliente_Empleado As Global.System.Data.DataColumn

        Private columnTerminal_Bloqueado As Global.System.Data.DataColumn

        Private columnMotivo_Bloqueo As Global.System.Data.DataColumn

        Private columnAvisarSiClienteConTicketsPendientes As Global.System.Data.DataColumn

        Private columnImpresora_DocumentosGestion As Global.System.Data.DataColumn

        Private columnBorrarDisplayDespuesDeTicket As Global.System.Data.DataColumn

        Private columnOpcion_AnularApuntesCaja As Global.System.Data.DataColumn

        Private columnImp_Aux_GenerarCambioAlModificarUnidades As Global.System.Data.DataColumn

        Private columnPedir_Motivo_Invitaciones As Global.System.Data.DataColumn

        Private columnTerminalMasterCaja As Global.System.Data.DataColumn

        Private columnVending_TipoCierre As Global.System.Data.DataColumn

        Private columnVending_HoraCierreAutomatico As Global.System.Data.DataColumn

        Private columnPerfil_SuTurno As Global.System.Data.DataColumn

        Private columnDiseno_Encargos As Global.System.Data.DataColumn

        Private columnEsperar_Avisos_Jalsavelnda As Global.System.Data.DataColumn

        Private columnDiseno_Avisos_Cocina As Global.System.Data.DataColumn

        Private columnEnviar_Datos_Comunicaciones_Cierre_Turno As Global.System.Data.DataColumn

        Private columnEnviar_Datos_Red_Cierre_Turno As Global.System.Data.DataColumn

        Private columnSalon_Utilizable1 As Global.System.Data.DataColumn

        Private columnSalon_Utilizable2 As Global.System.Data.DataColumn

        Private columnSalon_Utilizable3 As Global.System.Data.DataColumn

        Private columnSalon_Utilizable4 As Global.System.Data.DataColumn

        Private columnSalon_Utilizable5 As Global.System.Data.DataColumn

        Private columnTrabajar_ConTodosLosSalones As Global.System.Data.DataColumn

        Private columnMultiseleccion_Lineas As Global.System.Data.DataColumn

        Private columnImpAux_Imprimir_Aviso_Traspaso As Global.System.Data.DataColumn

        Private columnImpAux_Diseno_Aviso_Traspaso As Global.System.Data.DataColumn

        Private columnPerfil_ColoresTPV As Global.System.Data.DataColumn

        Private columnVisualizarOpcion_EnviosEmail As Global.System.Data.DataColumn

        Private columnObligatorio_EntrarComensales As Global.System.Data.DataColumn

        Private columnTipoOrdenacion_Empleados As Global.System.Data.DataColumn

        Private columnPedir_Motivo_AnulacionesComprobante As Global.System.Data.DataColumn

        Private columnPedir_Motivo_AnulacionesCocina As Global.System.Data.DataColumn

        Private columnImpAux_Imprimir_BaseFF As Global.System.Data.DataColumn

        Private columnTipoOrdenacion_ImpAux As Global.System.Data.DataColumn

        Private columnAlmacen_Salida_Comandas_Externas As Global.System.Data.DataColumn

        Private columnPedir_Cod_Informativo As Global.System.Data.DataColumn

        Private columnAsignar_CPCli_A_CodInformativo As Global.System.Data.DataColumn

        Private columnCerrar_Sin_Imprimir As Global.System.Data.DataColumn

        Private columnConCliente_PermitirFacSim As Global.System.Data.DataColumn

        Private columnConCliente_PermitirAlbaran As Global.System.Data.DataColumn

        Private columnConCliente_PermitirFacAlbaran As Global.System.Data.DataColumn

        Private columnNumDias_AbrirCaja As Global.System.Data.DataColumn

        Private columnBloquearAperturaSiDiasSuperiores As Global.System.Data.DataColumn

        Private columnImpAux_TipoRecepcionAvisosMonitor As Global.System.Data.DataColumn

        Private columnMonitorDeEntrega_Activo As Global.System.Data.DataColumn

        Private columnDireccion_MonitorDeEntrega As Global.System.Data.DataColumn

        Private columnAvisoBarra_MonitorDeEntrega As Global.System.Data.DataColumn

        Private columnAvisoMesas_MonitorDeEntrega As Global.System.Data.DataColumn

        Private columnFormaPago_ParaErrores As Global.System.Data.DataColumn

        Private columnOpcionParaCerrarAlCobrar As Global.System.Data.DataColumn

        Private columnAbrirCajonDespuesDeCerrar As Global.System.Data.DataColumn

        Private columnPuertoSQLCAT As Global.System.Data.DataColumn

        Private columnTipoConexionSQLCAT As Global.System.Data.DataColumn

        Private columnPuertoSQLTAC As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Terminales"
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

        Public ReadOnly Property Codigo_LocalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Local
            End Get
        End Property

        Public ReadOnly Property Almacen_SalidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen_Salida
            End Get
        End Property

        Public ReadOnly Property Codigo_ComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Comunicaciones
            End Get
        End Property

        Public ReadOnly Property Codigo_TerminalComunicacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_TerminalComunicaciones
            End Get
        End Property

        Public ReadOnly Property Direccion_Mail_PropioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_Mail_Propio
            End Get
        End Property

        Public ReadOnly Property Impresora_Comprobante_Tic_AparcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Comprobante_Tic_Aparc
            End Get
        End Property

        Public ReadOnly Property Diseno_Comprobante_Tic_AparcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Comprobante_Tic_Aparc
            End Get
        End Property

        Public ReadOnly Property Forma_Pago1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago1
            End Get
        End Property

        Public ReadOnly Property Forma_Pago2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago2
            End Get
        End Property

        Public ReadOnly Property Forma_Pago3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago3
            End Get
        End Property

        Public ReadOnly Property Forma_Pago4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago4
            End Get
        End Property

        Public ReadOnly Property Forma_Pago5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago5
            End Get
        End Property

        Public ReadOnly Property Forma_Pago6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago6
            End Get
        End Property

        Public ReadOnly Property Forma_Pago7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago7
            End Get
        End Property

        Public ReadOnly Property Forma_Pago8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago8
            End Get
        End Property

        Public ReadOnly Property Forma_Pago9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago9
            End Get
        End Property

        Public ReadOnly Property Forma_Pago10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago10
            End Get
        End Property

        Public ReadOnly Property Impresora_CajonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Cajon
            End Get
        End Property

        Public ReadOnly Property Impresora_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Informes
            End Get
        End Property

        Public ReadOnly Property Impresora_DisplayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Display
            End Get
        End Property

        Public ReadOnly Property Perfil_PlusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_Plus
            End Get
        End Property

        Public ReadOnly Property DescuentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescuento
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_PersonalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Personal
            End Get
        End Property

        Public ReadOnly Property Camarero_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarero_Defecto
            End Get
        End Property

        Public ReadOnly Property Salon_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Defecto
            End Get
        End Property

        Public ReadOnly Property MaxiPantalla_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxiPantalla_Defecto
            End Get
        End Property

        Public ReadOnly Property Desactivar_Combinado_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesactivar_Combinado_Auto
            End Get
        End Property

        Public ReadOnly Property NoDesactivar_Combinado_AL_Cerrar_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoDesactivar_Combinado_AL_Cerrar_Ticket
            End Get
        End Property

        Public ReadOnly Property Visualizar_Camarero_ComandaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizar_Camarero_Comanda
            End Get
        End Property

        Public ReadOnly Property Visualizar_Nivel_ComandasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizar_Nivel_Comandas
            End Get
        End Property

        Public ReadOnly Property CamarerosTerminal_CamarerosGeneralColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCamarerosTerminal_CamarerosGeneral
            End Get
        End Property

        Public ReadOnly Property Sistema_AcsesosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSistema_Acsesos
            End Get
        End Property

        Public ReadOnly Property Pago_DirectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPago_Directo
            End Get
        End Property

        Public ReadOnly Property Empleado_GraficoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleado_Grafico
            End Get
        End Property

        Public ReadOnly Property Imp_Aviso_Caja1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aviso_Caja1
            End Get
        End Property

        Public ReadOnly Property Imp_Aviso_Caja2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aviso_Caja2
            End Get
        End Property

        Public ReadOnly Property Imp_Aviso_Caja3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aviso_Caja3
            End Get
        End Property

        Public ReadOnly Property Mejor_Precio_ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMejor_Precio_Cliente
            End Get
        End Property

        Public ReadOnly Property Pedir_ComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Comensales
            End Get
        End Property

        Public ReadOnly Property Cantidad_SolaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidad_Sola
            End Get
        End Property

        Public ReadOnly Property Aparca_Tic_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAparca_Tic_Empleado
            End Get
        End Property

        Public ReadOnly Property Coment_Tic_AparcadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComent_Tic_Aparcados
            End Get
        End Property

        Public ReadOnly Property Imprimir_Comprobante_AparcarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimir_Comprobante_Aparcar
            End Get
        End Property

        Public ReadOnly Property Activar_Menus_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Menus_Auto
            End Get
        End Property

        Public ReadOnly Property Activar_FastFood_AutoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_FastFood_Auto
            End Get
        End Property

        Public ReadOnly Property Enviar_Recaudacion_Cierre_DiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Recaudacion_Cierre_Dia
            End Get
        End Property

        Public ReadOnly Property Exportar_Datos_Cierre_DiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExportar_Datos_Cierre_Dia
            End Get
        End Property

        Public ReadOnly Property Codigo_Plantilla_Export_DatosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Plantilla_Export_Datos
            End Get
        End Property

        Public ReadOnly Property Comentario_Repeticiones_TicFacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComentario_Repeticiones_TicFac
            End Get
        End Property

        Public ReadOnly Property Numero_Max_Repeticiones_TicFacColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Max_Repeticiones_TicFac
            End Get
        End Property

        Public ReadOnly Property Texto_Emision_ComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Emision_Comprobante
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Linea_Inicial1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Linea_Inicial1
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Linea_Inicial2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Linea_Inicial2
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Cortesia_Linea1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Cortesia_Linea1
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Cortesia_Linea2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Cortesia_Linea2
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Linea_Final1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Linea_Final1
            End Get
        End Property

        Public ReadOnly Property Texto_Display_Linea_Final2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Display_Linea_Final2
            End Get
        End Property

        Public ReadOnly Property Tiempo_Display_Mensaje_CortesiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempo_Display_Mensaje_Cortesia
            End Get
        End Property

        Public ReadOnly Property Activar_Fondo_EsperaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Fondo_Espera
            End Get
        End Property

        Public ReadOnly Property Fondo_Espera_Salon_ImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondo_Espera_Salon_Imagen
            End Get
        End Property

        Public ReadOnly Property Fondo_Espera_Tiempo_ActivacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondo_Espera_Tiempo_Activacion
            End Get
        End Property

        Public ReadOnly Property Fondo_Espera_Ruta_ImagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFondo_Espera_Ruta_Imagen
            End Get
        End Property

        Public ReadOnly Property Tiempo_Bloqueo_AutomaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTiempo_Bloqueo_Automatico
            End Get
        End Property

        Public ReadOnly Property Password_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword_Bloqueo
            End Get
        End Property

        Public ReadOnly Property Activar_Segunda_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Segunda_Pantalla
            End Get
        End Property

        Public ReadOnly Property Imprimir_TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImprimir_Ticket
            End Get
        End Property

        Public ReadOnly Property Impresora_AuxiliarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Auxiliar
            End Get
        End Property

        Public ReadOnly Property Impresion_Cocina_En_Todas_Las_ImpresorasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresion_Cocina_En_Todas_Las_Impresoras
            End Get
        End Property

        Public ReadOnly Property Imp_Aux_AgruparPLUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aux_AgruparPLUS
            End Get
        End Property

        Public ReadOnly Property Destacar_Articulos_En_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestacar_Articulos_En_Cocina
            End Get
        End Property

        Public ReadOnly Property Recuperar_Empleado_Ultima_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecuperar_Empleado_Ultima_Linea
            End Get
        End Property

        Public ReadOnly Property No_Permitir_Cambio_Empleado_Por_OperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Permitir_Cambio_Empleado_Por_Operacion
            End Get
        End Property

        Public ReadOnly Property Control_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControl_Empleados
            End Get
        End Property

        Public ReadOnly Property Entrada_DepositoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntrada_Deposito
            End Get
        End Property

        Public ReadOnly Property No_Cerrar_Turno_Si_Mesa_Con_SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Cerrar_Turno_Si_Mesa_Con_Saldo
            End Get
        End Property

        Public ReadOnly Property No_Cerrar_Turno_Si_Tickets_AparcadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Cerrar_Turno_Si_Tickets_Aparcados
            End Get
        End Property

        Public ReadOnly Property Informes_Nombre_EmpresaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Nombre_Empresa
            End Get
        End Property

        Public ReadOnly Property Informes_DireccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Direccion
            End Get
        End Property

        Public ReadOnly Property Informes_PoblacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Poblacion
            End Get
        End Property

        Public ReadOnly Property Informes_NifColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Nif
            End Get
        End Property

        Public ReadOnly Property Activar_HoraFelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_HoraFeliz
            End Get
        End Property

        Public ReadOnly Property Activar_Diseno_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActivar_Diseno_Barra
            End Get
        End Property

        Public ReadOnly Property Diseno_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Barra
            End Get
        End Property

        Public ReadOnly Property Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy
            End Get
        End Property

        Public ReadOnly Property Utilizar_Conf_ImpAux_DeSalones_Para_HandysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUtilizar_Conf_ImpAux_DeSalones_Para_Handys
            End Get
        End Property

        Public ReadOnly Property AlRecuperar_TicAparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlRecuperar_TicAparcado
            End Get
        End Property

        Public ReadOnly Property Referencia_TicAparcadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferencia_TicAparcado
            End Get
        End Property

        Public ReadOnly Property Actualizar_Almacen_En_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActualizar_Almacen_En_Cierre
            End Get
        End Property

        Public ReadOnly Property Apagar_OrdenadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApagar_Ordenador
            End Get
        End Property

        Public ReadOnly Property Enviar_Datos_Por_Red_AlCierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Datos_Por_Red_AlCierre
            End Get
        End Property

        Public ReadOnly Property Codigo_Plantilla_RedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Plantilla_Red
            End Get
        End Property

        Public ReadOnly Property Enviar_Datos_Comunicaciones_CierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Datos_Comunicaciones_Cierre
            End Get
        End Property

        Public ReadOnly Property Codigo_Plantilla_ComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Plantilla_Com
            End Get
        End Property

        Public ReadOnly Property No_Enviar_Roturas_Generar_FicheroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNo_Enviar_Roturas_Generar_Fichero
            End Get
        End Property

        Public ReadOnly Property Informes_Codigo_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInformes_Codigo_Desc
            End Get
        End Property

        Public ReadOnly Property Hora_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Informes
            End Get
        End Property

        Public ReadOnly Property Numeracion_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeracion_Informes
            End Get
        End Property

        Public ReadOnly Property Con_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Suplementos
            End Get
        End Property

        Public ReadOnly Property Con_Dto_LineaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCon_Dto_Linea
            End Get
        End Property

        Public ReadOnly Property Peticion_CambioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_Cambio
            End Get
        End Property

        Public ReadOnly Property Tipo_AgrupacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Agrupacion
            End Get
        End Property

        Public ReadOnly Property Depar_Defecto_SuplementosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepar_Defecto_Suplementos
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_RegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Regalo
            End Get
        End Property

        Public ReadOnly Property OmitirPrecio_ActivarDosxUnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOmitirPrecio_ActivarDosxUno
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_SDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_SDO
            End Get
        End Property

        Public ReadOnly Property Forma_Pago_Directo_TarjetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForma_Pago_Directo_Tarjeta
            End Get
        End Property

        Public ReadOnly Property Peticion_Cambio_MesasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_Cambio_Mesas
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_AbonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_Abonos
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_AnulacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_Anulaciones
            End Get
        End Property

        Public ReadOnly Property Empleados_Solo_Con_DispositivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpleados_Solo_Con_Dispositivo
            End Get
        End Property

        Public ReadOnly Property Numeracion_ValesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeracion_Vales
            End Get
        End Property

        Public ReadOnly Property Diseno_ValesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Vales
            End Get
        End Property

        Public ReadOnly Property Serie_AlbaranesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie_Albaranes
            End Get
        End Property

        Public ReadOnly Property Ticket_Regalo_TdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicket_Regalo_Tda
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio1
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio2
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio3
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio4
            End Get
        End Property

        Public ReadOnly Property Nombre_Precio5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre_Precio5
            End Get
        End Property

        Public ReadOnly Property Motivo_RegularizacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo_Regularizacion
            End Get
        End Property

        Public ReadOnly Property ServidorSQLCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorSQLCAT
            End Get
        End Property

        Public ReadOnly Property OpcionesAvanCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcionesAvanCAT
            End Get
        End Property

        Public ReadOnly Property InstanciaSQLCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanciaSQLCAT
            End Get
        End Property

        Public ReadOnly Property UsuarioCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioCAT
            End Get
        End Property

        Public ReadOnly Property PasswordCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordCAT
            End Get
        End Property

        Public ReadOnly Property ServidorSQLTACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnServidorSQLTAC
            End Get
        End Property

        Public ReadOnly Property OpcionesAvanTACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcionesAvanTAC
            End Get
        End Property

        Public ReadOnly Property InstanciaSQLTACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanciaSQLTAC
            End Get
        End Property

        Public ReadOnly Property UsuarioTACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsuarioTAC
            End Get
        End Property

        Public ReadOnly Property PasswordTACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasswordTAC
            End Get
        End Property

        Public ReadOnly Property VisualizacionDisplayPesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizacionDisplayPeso
            End Get
        End Property

        Public ReadOnly Property Codigo_Segunda_PantallaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Segunda_Pantalla
            End Get
        End Property

        Public ReadOnly Property Modo_BalanzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModo_Balanza
            End Get
        End Property

        Public ReadOnly Property Mantener_PrecioManual_BarraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMantener_PrecioManual_Barra
            End Get
        End Property

        Public ReadOnly Property Mantener_PrecioManual_SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMantener_PrecioManual_Salon
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio_EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio_Entradas
            End Get
        End Property

        Public ReadOnly Property Disenyo_EntradasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_Entradas
            End Get
        End Property

        Public ReadOnly Property Disenyo_ConsumicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisenyo_Consumicion
            End Get
        End Property

        Public ReadOnly Property Entradas_Para_Todos_TerminalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntradas_Para_Todos_Terminales
            End Get
        End Property

        Public ReadOnly Property Lunes_HoraInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunes_HoraInicial
            End Get
        End Property

        Public ReadOnly Property Lunes_horaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLunes_horaFinal
            End Get
        End Property

        Public ReadOnly Property Martes_HoraInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMartes_HoraInicial
            End Get
        End Property

        Public ReadOnly Property Martes_HoraFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMartes_HoraFinal
            End Get
        End Property

        Public ReadOnly Property Miercoles_HoraInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiercoles_HoraInicial
            End Get
        End Property

        Public ReadOnly Property Miercoles_HoraFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiercoles_HoraFinal
            End Get
        End Property

        Public ReadOnly Property Jueves_HoraInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJueves_HoraInicial
            End Get
        End Property

        Public ReadOnly Property Jueves_HoraFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJueves_HoraFinal
            End Get
        End Property

        Public ReadOnly Property Viernes_HoraInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViernes_HoraInicial
            End Get
        End Property

        Public ReadOnly Property Viernes_HoraFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnViernes_HoraFinal
            End Get
        End Property

        Public ReadOnly Property Sabado_HoraInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSabado_HoraInicial
            End Get
        End Property

        Public ReadOnly Property Sabado_HoraFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSabado_HoraFinal
            End Get
        End Property

        Public ReadOnly Property Domingo_HoraInicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomingo_HoraInicial
            End Get
        End Property

        Public ReadOnly Property Domingo_HoraFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDomingo_HoraFinal
            End Get
        End Property

        Public ReadOnly Property Enviar_Recaudacion_PorEmail_AlCierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Recaudacion_PorEmail_AlCierre
            End Get
        End Property

        Public ReadOnly Property Codigo_Config_EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Config_Email
            End Get
        End Property

        Public ReadOnly Property Email_DestinatarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail_Destinatario
            End Get
        End Property

        Public ReadOnly Property Texto_ConsumicionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTexto_Consumicion
            End Get
        End Property

        Public ReadOnly Property Diseno_GuardarropaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Guardarropa
            End Get
        End Property

        Public ReadOnly Property Tipo_Impresion_InformesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Impresion_Informes
            End Get
        End Property

        Public ReadOnly Property Opcion_PuestaACero_PerchasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_PuestaACero_Perchas
            End Get
        End Property

        Public ReadOnly Property Opcion_PuestaACero_ConsumicionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_PuestaACero_Consumiciones
            End Get
        End Property

        Public ReadOnly Property Repartidor_PorDefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRepartidor_PorDefecto
            End Get
        End Property

        Public ReadOnly Property Diseno_BonosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Bonos
            End Get
        End Property

        Public ReadOnly Property Peticion_FPEnTicketsSDOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeticion_FPEnTicketsSDO
            End Get
        End Property

        Public ReadOnly Property Numero_Max_Repeticiones_JustificantesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Max_Repeticiones_Justificantes
            End Get
        End Property

        Public ReadOnly Property Diseno_ChequeRegaloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_ChequeRegalo
            End Get
        End Property

        Public ReadOnly Property DevoluIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDevoluIVA
            End Get
        End Property

        Public ReadOnly Property Impresora_Pedidos_AlmacenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_Pedidos_Almacen
            End Get
        End Property

        Public ReadOnly Property Forzar_Cliente_EmpleadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForzar_Cliente_Empleado
            End Get
        End Property

        Public ReadOnly Property Terminal_BloqueadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminal_Bloqueado
            End Get
        End Property

        Public ReadOnly Property Motivo_BloqueoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMotivo_Bloqueo
            End Get
        End Property

        Public ReadOnly Property AvisarSiClienteConTicketsPendientesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisarSiClienteConTicketsPendientes
            End Get
        End Property

        Public ReadOnly Property Impresora_DocumentosGestionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora_DocumentosGestion
            End Get
        End Property

        Public ReadOnly Property BorrarDisplayDespuesDeTicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorrarDisplayDespuesDeTicket
            End Get
        End Property

        Public ReadOnly Property Opcion_AnularApuntesCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcion_AnularApuntesCaja
            End Get
        End Property

        Public ReadOnly Property Imp_Aux_GenerarCambioAlModificarUnidadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImp_Aux_GenerarCambioAlModificarUnidades
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_InvitacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_Invitaciones
            End Get
        End Property

        Public ReadOnly Property TerminalMasterCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerminalMasterCaja
            End Get
        End Property

        Public ReadOnly Property Vending_TipoCierreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVending_TipoCierre
            End Get
        End Property

        Public ReadOnly Property Vending_HoraCierreAutomaticoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVending_HoraCierreAutomatico
            End Get
        End Property

        Public ReadOnly Property Perfil_SuTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_SuTurno
            End Get
        End Property

        Public ReadOnly Property Diseno_EncargosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Encargos
            End Get
        End Property

        Public ReadOnly Property Esperar_Avisos_JalsavelndaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsperar_Avisos_Jalsavelnda
            End Get
        End Property

        Public ReadOnly Property Diseno_Avisos_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno_Avisos_Cocina
            End Get
        End Property

        Public ReadOnly Property Enviar_Datos_Comunicaciones_Cierre_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Datos_Comunicaciones_Cierre_Turno
            End Get
        End Property

        Public ReadOnly Property Enviar_Datos_Red_Cierre_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnviar_Datos_Red_Cierre_Turno
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable1
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable2
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable3
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable4
            End Get
        End Property

        Public ReadOnly Property Salon_Utilizable5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon_Utilizable5
            End Get
        End Property

        Public ReadOnly Property Trabajar_ConTodosLosSalonesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrabajar_ConTodosLosSalones
            End Get
        End Property

        Public ReadOnly Property Multiseleccion_LineasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultiseleccion_Lineas
            End Get
        End Property

        Public ReadOnly Property ImpAux_Imprimir_Aviso_TraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_Imprimir_Aviso_Traspaso
            End Get
        End Property

        Public ReadOnly Property ImpAux_Diseno_Aviso_TraspasoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_Diseno_Aviso_Traspaso
            End Get
        End Property

        Public ReadOnly Property Perfil_ColoresTPVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPerfil_ColoresTPV
            End Get
        End Property

        Public ReadOnly Property VisualizarOpcion_EnviosEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVisualizarOpcion_EnviosEmail
            End Get
        End Property

        Public ReadOnly Property Obligatorio_EntrarComensalesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObligatorio_EntrarComensales
            End Get
        End Property

        Public ReadOnly Property TipoOrdenacion_EmpleadosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOrdenacion_Empleados
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_AnulacionesComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_AnulacionesComprobante
            End Get
        End Property

        Public ReadOnly Property Pedir_Motivo_AnulacionesCocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Motivo_AnulacionesCocina
            End Get
        End Property

        Public ReadOnly Property ImpAux_Imprimir_BaseFFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_Imprimir_BaseFF
            End Get
        End Property

        Public ReadOnly Property TipoOrdenacion_ImpAuxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoOrdenacion_ImpAux
            End Get
        End Property

        Public ReadOnly Property Almacen_Salida_Comandas_ExternasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlmacen_Salida_Comandas_Externas
            End Get
        End Property

        Public ReadOnly Property Pedir_Cod_InformativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPedir_Cod_Informativo
            End Get
        End Property

        Public ReadOnly Property Asignar_CPCli_A_CodInformativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsignar_CPCli_A_CodInformativo
            End Get
        End Property

        Public ReadOnly Property Cerrar_Sin_ImprimirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCerrar_Sin_Imprimir
            End Get
        End Property

        Public ReadOnly Property ConCliente_PermitirFacSimColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConCliente_PermitirFacSim
            End Get
        End Property

        Public ReadOnly Property ConCliente_PermitirAlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConCliente_PermitirAlbaran
            End Get
        End Property

        Public ReadOnly Property ConCliente_PermitirFacAlbaranColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConCliente_PermitirFacAlbaran
            End Get
        End Property

        Public ReadOnly Property NumDias_AbrirCajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumDias_AbrirCaja
            End Get
        End Property

        Public ReadOnly Property BloquearAperturaSiDiasSuperioresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloquearAperturaSiDiasSuperiores
            End Get
        End Property

        Public ReadOnly Property ImpAux_TipoRecepcionAvisosMonitorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpAux_TipoRecepcionAvisosMonitor
            End Get
        End Property

        Public ReadOnly Property MonitorDeEntrega_ActivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonitorDeEntrega_Activo
            End Get
        End Property

        Public ReadOnly Property Direccion_MonitorDeEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDireccion_MonitorDeEntrega
            End Get
        End Property

        Public ReadOnly Property AvisoBarra_MonitorDeEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisoBarra_MonitorDeEntrega
            End Get
        End Property

        Public ReadOnly Property AvisoMesas_MonitorDeEntregaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvisoMesas_MonitorDeEntrega
            End Get
        End Property

        Public ReadOnly Property FormaPago_ParaErroresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaPago_ParaErrores
            End Get
        End Property

        Public ReadOnly Property OpcionParaCerrarAlCobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcionParaCerrarAlCobrar
            End Get
        End Property

        Public ReadOnly Property AbrirCajonDespuesDeCerrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbrirCajonDespuesDeCerrar
            End Get
        End Property

        Public ReadOnly Property PuertoSQLCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoSQLCAT
            End Get
        End Property

        Public ReadOnly Property TipoConexionSQLCATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoConexionSQLCAT
            End Get
        End Property

        Public ReadOnly Property PuertoSQLTACColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPuertoSQLTAC
            End Get
        End Property

        Public Function NewTerminalesRow() As TerminalesRow
            Return CType(Me.NewRow,TerminalesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TerminalesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TerminalesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TerminalesRowChanged(Me, New TerminalesRowChangeEvent(CType(e.Row,TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TerminalesRowChanging(Me, New TerminalesRowChangeEvent(CType(e.Row,TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TerminalesRowDeleted(Me, New TerminalesRowChangeEvent(CType(e.Row,TerminalesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TerminalesRowDeleting(Me, New TerminalesRowChangeEvent(CType(e.Row,TerminalesRow), e.Action))
        End Sub

        Public Sub RemoveTerminalesRow(ByVal row As TerminalesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TerminalesRow
        Inherits Global.System.Data.DataRow

        Private tableTerminales As TerminalesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminales = CType(Me.Table,TerminalesDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.CodigoColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.DescripcionColumn) = value
            End Set
        End Property

        Public Property Codigo_Local() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Codigo_LocalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Local' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Codigo_LocalColumn) = value
            End Set
        End Property

        Public Property Almacen_Salida() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Almacen_SalidaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen_Salida' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Almacen_SalidaColumn) = value
            End Set
        End Property

        Public Property Codigo_Comunicaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Codigo_ComunicacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Comunicaciones' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Codigo_ComunicacionesColumn) = value
            End Set
        End Property

        Public Property Codigo_TerminalComunicaciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Codigo_TerminalComunicacionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_TerminalComunicaciones' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Codigo_TerminalComunicacionesColumn) = value
            End Set
        End Property

        Public Property Direccion_Mail_Propio() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Direccion_Mail_PropioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_Mail_Propio' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Direccion_Mail_PropioColumn) = value
            End Set
        End Property

        Public Property Impresora_Comprobante_Tic_Aparc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Impresora_Comprobante_Tic_AparcColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Comprobante_Tic_Aparc' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Impresora_Comprobante_Tic_AparcColumn) = value
            End Set
        End Property

        Public Property Diseno_Comprobante_Tic_Aparc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_Comprobante_Tic_AparcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Comprobante_Tic_Aparc' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_Comprobante_Tic_AparcColumn) = value
            End Set
        End Property

        Public Property Forma_Pago1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago1' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago1Column) = value
            End Set
        End Property

        Public Property Forma_Pago2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago2' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago2Column) = value
            End Set
        End Property

        Public Property Forma_Pago3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago3' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago3Column) = value
            End Set
        End Property

        Public Property Forma_Pago4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago4' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago4Column) = value
            End Set
        End Property

        Public Property Forma_Pago5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago5' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago5Column) = value
            End Set
        End Property

        Public Property Forma_Pago6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago6' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago6Column) = value
            End Set
        End Property

        Public Property Forma_Pago7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago7' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago7Column) = value
            End Set
        End Property

        Public Property Forma_Pago8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago8' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago8Column) = value
            End Set
        End Property

        Public Property Forma_Pago9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago9' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago9Column) = value
            End Set
        End Property

        Public Property Forma_Pago10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago10' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago10Column) = value
            End Set
        End Property

        Public Property Impresora_Cajon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Impresora_CajonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Cajon' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Impresora_CajonColumn) = value
            End Set
        End Property

        Public Property Impresora_Informes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Impresora_InformesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Informes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Impresora_InformesColumn) = value
            End Set
        End Property

        Public Property Impresora_Display() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Impresora_DisplayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Display' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Impresora_DisplayColumn) = value
            End Set
        End Property

        Public Property Perfil_Plus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Perfil_PlusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_Plus' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Perfil_PlusColumn) = value
            End Set
        End Property

        Public Property Descuento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.DescuentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descuento' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.DescuentoColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Personal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Tipo_Precio_PersonalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Personal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Tipo_Precio_PersonalColumn) = value
            End Set
        End Property

        Public Property Camarero_Defecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Camarero_DefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Camarero_Defecto' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Camarero_DefectoColumn) = value
            End Set
        End Property

        Public Property Salon_Defecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Salon_DefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Defecto' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Salon_DefectoColumn) = value
            End Set
        End Property

        Public Property MaxiPantalla_Defecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.MaxiPantalla_DefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxiPantalla_Defecto' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.MaxiPantalla_DefectoColumn) = value
            End Set
        End Property

        Public Property Desactivar_Combinado_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Desactivar_Combinado_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desactivar_Combinado_Auto' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Desactivar_Combinado_AutoColumn) = value
            End Set
        End Property

        Public Property NoDesactivar_Combinado_AL_Cerrar_Ticket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.NoDesactivar_Combinado_AL_Cerrar_TicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoDesactivar_Combinado_AL_Cerrar_Ticket' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.NoDesactivar_Combinado_AL_Cerrar_TicketColumn) = value
            End Set
        End Property

        Public Property Visualizar_Camarero_Comanda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Visualizar_Camarero_ComandaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizar_Camarero_Comanda' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Visualizar_Camarero_ComandaColumn) = value
            End Set
        End Property

        Public Property Visualizar_Nivel_Comandas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Visualizar_Nivel_ComandasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Visualizar_Nivel_Comandas' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Visualizar_Nivel_ComandasColumn) = value
            End Set
        End Property

        Public Property CamarerosTerminal_CamarerosGeneral() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.CamarerosTerminal_CamarerosGeneralColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CamarerosTerminal_CamarerosGeneral' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.CamarerosTerminal_CamarerosGeneralColumn) = value
            End Set
        End Property

        Public Property Sistema_Acsesos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Sistema_AcsesosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sistema_Acsesos' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Sistema_AcsesosColumn) = value
            End Set
        End Property

        Public Property Pago_Directo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Pago_DirectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pago_Directo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Pago_DirectoColumn) = value
            End Set
        End Property

        Public Property Empleado_Grafico() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Empleado_GraficoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado_Grafico' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Empleado_GraficoColumn) = value
            End Set
        End Property

        Public Property Imp_Aviso_Caja1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Imp_Aviso_Caja1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aviso_Caja1' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Imp_Aviso_Caja1Column) = value
            End Set
        End Property

        Public Property Imp_Aviso_Caja2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Imp_Aviso_Caja2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aviso_Caja2' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Imp_Aviso_Caja2Column) = value
            End Set
        End Property

        Public Property Imp_Aviso_Caja3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Imp_Aviso_Caja3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aviso_Caja3' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Imp_Aviso_Caja3Column) = value
            End Set
        End Property

        Public Property Mejor_Precio_Cliente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Mejor_Precio_ClienteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mejor_Precio_Cliente' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Mejor_Precio_ClienteColumn) = value
            End Set
        End Property

        Public Property Pedir_Comensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Pedir_ComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Comensales' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Pedir_ComensalesColumn) = value
            End Set
        End Property

        Public Property Cantidad_Sola() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Cantidad_SolaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cantidad_Sola' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Cantidad_SolaColumn) = value
            End Set
        End Property

        Public Property Aparca_Tic_Empleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Aparca_Tic_EmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Aparca_Tic_Empleado' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Aparca_Tic_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Coment_Tic_Aparcados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Coment_Tic_AparcadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coment_Tic_Aparcados' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Coment_Tic_AparcadosColumn) = value
            End Set
        End Property

        Public Property Imprimir_Comprobante_Aparcar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Imprimir_Comprobante_AparcarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imprimir_Comprobante_Aparcar' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Imprimir_Comprobante_AparcarColumn) = value
            End Set
        End Property

        Public Property Activar_Menus_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Activar_Menus_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Menus_Auto' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Activar_Menus_AutoColumn) = value
            End Set
        End Property

        Public Property Activar_FastFood_Auto() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Activar_FastFood_AutoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_FastFood_Auto' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Activar_FastFood_AutoColumn) = value
            End Set
        End Property

        Public Property Enviar_Recaudacion_Cierre_Dia() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Enviar_Recaudacion_Cierre_DiaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Recaudacion_Cierre_Dia' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Enviar_Recaudacion_Cierre_DiaColumn) = value
            End Set
        End Property

        Public Property Exportar_Datos_Cierre_Dia() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Exportar_Datos_Cierre_DiaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exportar_Datos_Cierre_Dia' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Exportar_Datos_Cierre_DiaColumn) = value
            End Set
        End Property

        Public Property Codigo_Plantilla_Export_Datos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Codigo_Plantilla_Export_DatosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Plantilla_Export_Datos' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Codigo_Plantilla_Export_DatosColumn) = value
            End Set
        End Property

        Public Property Comentario_Repeticiones_TicFac() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Comentario_Repeticiones_TicFacColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Comentario_Repeticiones_TicFac' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Comentario_Repeticiones_TicFacColumn) = value
            End Set
        End Property

        Public Property Numero_Max_Repeticiones_TicFac() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Numero_Max_Repeticiones_TicFacColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Max_Repeticiones_TicFac' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Numero_Max_Repeticiones_TicFacColumn) = value
            End Set
        End Property

        Public Property Texto_Emision_Comprobante() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Texto_Emision_ComprobanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Emision_Comprobante' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Texto_Emision_ComprobanteColumn) = value
            End Set
        End Property

        Public Property Texto_Display_Linea_Inicial1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Texto_Display_Linea_Inicial1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Linea_Inicial1' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Texto_Display_Linea_Inicial1Column) = value
            End Set
        End Property

        Public Property Texto_Display_Linea_Inicial2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Texto_Display_Linea_Inicial2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Linea_Inicial2' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Texto_Display_Linea_Inicial2Column) = value
            End Set
        End Property

        Public Property Texto_Display_Cortesia_Linea1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Texto_Display_Cortesia_Linea1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Cortesia_Linea1' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Texto_Display_Cortesia_Linea1Column) = value
            End Set
        End Property

        Public Property Texto_Display_Cortesia_Linea2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Texto_Display_Cortesia_Linea2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Cortesia_Linea2' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Texto_Display_Cortesia_Linea2Column) = value
            End Set
        End Property

        Public Property Texto_Display_Linea_Final1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Texto_Display_Linea_Final1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Linea_Final1' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Texto_Display_Linea_Final1Column) = value
            End Set
        End Property

        Public Property Texto_Display_Linea_Final2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Texto_Display_Linea_Final2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Display_Linea_Final2' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Texto_Display_Linea_Final2Column) = value
            End Set
        End Property

        Public Property Tiempo_Display_Mensaje_Cortesia() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Tiempo_Display_Mensaje_CortesiaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tiempo_Display_Mensaje_Cortesia' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Tiempo_Display_Mensaje_CortesiaColumn) = value
            End Set
        End Property

        Public Property Activar_Fondo_Espera() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Activar_Fondo_EsperaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Fondo_Espera' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Activar_Fondo_EsperaColumn) = value
            End Set
        End Property

        Public Property Fondo_Espera_Salon_Imagen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Fondo_Espera_Salon_ImagenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fondo_Espera_Salon_Imagen' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Fondo_Espera_Salon_ImagenColumn) = value
            End Set
        End Property

        Public Property Fondo_Espera_Tiempo_Activacion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Fondo_Espera_Tiempo_ActivacionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fondo_Espera_Tiempo_Activacion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Fondo_Espera_Tiempo_ActivacionColumn) = value
            End Set
        End Property

        Public Property Fondo_Espera_Ruta_Imagen() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Fondo_Espera_Ruta_ImagenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fondo_Espera_Ruta_Imagen' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Fondo_Espera_Ruta_ImagenColumn) = value
            End Set
        End Property

        Public Property Tiempo_Bloqueo_Automatico() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Tiempo_Bloqueo_AutomaticoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tiempo_Bloqueo_Automatico' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Tiempo_Bloqueo_AutomaticoColumn) = value
            End Set
        End Property

        Public Property Password_Bloqueo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Password_BloqueoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Password_Bloqueo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Password_BloqueoColumn) = value
            End Set
        End Property

        Public Property Activar_Segunda_Pantalla() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Activar_Segunda_PantallaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Segunda_Pantalla' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Activar_Segunda_PantallaColumn) = value
            End Set
        End Property

        Public Property Imprimir_Ticket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Imprimir_TicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imprimir_Ticket' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Imprimir_TicketColumn) = value
            End Set
        End Property

        Public Property Impresora_Auxiliar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Impresora_AuxiliarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Auxiliar' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Impresora_AuxiliarColumn) = value
            End Set
        End Property

        Public Property Impresion_Cocina_En_Todas_Las_Impresoras() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Impresion_Cocina_En_Todas_Las_ImpresorasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresion_Cocina_En_Todas_Las_Impresoras' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Impresion_Cocina_En_Todas_Las_ImpresorasColumn) = value
            End Set
        End Property

        Public Property Imp_Aux_AgruparPLUS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Imp_Aux_AgruparPLUSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aux_AgruparPLUS' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Imp_Aux_AgruparPLUSColumn) = value
            End Set
        End Property

        Public Property Destacar_Articulos_En_Cocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Destacar_Articulos_En_CocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Destacar_Articulos_En_Cocina' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Destacar_Articulos_En_CocinaColumn) = value
            End Set
        End Property

        Public Property Recuperar_Empleado_Ultima_Linea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Recuperar_Empleado_Ultima_LineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Recuperar_Empleado_Ultima_Linea' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Recuperar_Empleado_Ultima_LineaColumn) = value
            End Set
        End Property

        Public Property No_Permitir_Cambio_Empleado_Por_Operacion() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.No_Permitir_Cambio_Empleado_Por_OperacionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Permitir_Cambio_Empleado_Por_Operacion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.No_Permitir_Cambio_Empleado_Por_OperacionColumn) = value
            End Set
        End Property

        Public Property Control_Empleados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Control_EmpleadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Control_Empleados' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Control_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Entrada_Deposito() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Entrada_DepositoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entrada_Deposito' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Entrada_DepositoColumn) = value
            End Set
        End Property

        Public Property No_Cerrar_Turno_Si_Mesa_Con_Saldo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.No_Cerrar_Turno_Si_Mesa_Con_SaldoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Cerrar_Turno_Si_Mesa_Con_Saldo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.No_Cerrar_Turno_Si_Mesa_Con_SaldoColumn) = value
            End Set
        End Property

        Public Property No_Cerrar_Turno_Si_Tickets_Aparcados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.No_Cerrar_Turno_Si_Tickets_AparcadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Cerrar_Turno_Si_Tickets_Aparcados' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.No_Cerrar_Turno_Si_Tickets_AparcadosColumn) = value
            End Set
        End Property

        Public Property Informes_Nombre_Empresa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Informes_Nombre_EmpresaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Nombre_Empresa' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Informes_Nombre_EmpresaColumn) = value
            End Set
        End Property

        Public Property Informes_Direccion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Informes_DireccionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Direccion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Informes_DireccionColumn) = value
            End Set
        End Property

        Public Property Informes_Poblacion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Informes_PoblacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Poblacion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Informes_PoblacionColumn) = value
            End Set
        End Property

        Public Property Informes_Nif() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Informes_NifColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Nif' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Informes_NifColumn) = value
            End Set
        End Property

        Public Property Activar_HoraFeliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Activar_HoraFelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_HoraFeliz' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Activar_HoraFelizColumn) = value
            End Set
        End Property

        Public Property Activar_Diseno_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Activar_Diseno_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Activar_Diseno_Barra' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Activar_Diseno_BarraColumn) = value
            End Set
        End Property

        Public Property Diseno_Barra() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_BarraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Barra' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_BarraColumn) = value
            End Set
        End Property

        Public Property Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandyColumn) = value
            End Set
        End Property

        Public Property Utilizar_Conf_ImpAux_DeSalones_Para_Handys() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Utilizar_Conf_ImpAux_DeSalones_Para_HandysColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Utilizar_Conf_ImpAux_DeSalones_Para_Handys' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Utilizar_Conf_ImpAux_DeSalones_Para_HandysColumn) = value
            End Set
        End Property

        Public Property AlRecuperar_TicAparcado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.AlRecuperar_TicAparcadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlRecuperar_TicAparcado' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.AlRecuperar_TicAparcadoColumn) = value
            End Set
        End Property

        Public Property Referencia_TicAparcado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Referencia_TicAparcadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referencia_TicAparcado' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Referencia_TicAparcadoColumn) = value
            End Set
        End Property

        Public Property Actualizar_Almacen_En_Cierre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Actualizar_Almacen_En_CierreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actualizar_Almacen_En_Cierre' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Actualizar_Almacen_En_CierreColumn) = value
            End Set
        End Property

        Public Property Apagar_Ordenador() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Apagar_OrdenadorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Apagar_Ordenador' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Apagar_OrdenadorColumn) = value
            End Set
        End Property

        Public Property Enviar_Datos_Por_Red_AlCierre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Enviar_Datos_Por_Red_AlCierreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Datos_Por_Red_AlCierre' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Enviar_Datos_Por_Red_AlCierreColumn) = value
            End Set
        End Property

        Public Property Codigo_Plantilla_Red() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Codigo_Plantilla_RedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Plantilla_Red' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Codigo_Plantilla_RedColumn) = value
            End Set
        End Property

        Public Property Enviar_Datos_Comunicaciones_Cierre() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Enviar_Datos_Comunicaciones_CierreColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Datos_Comunicaciones_Cierre' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Enviar_Datos_Comunicaciones_CierreColumn) = value
            End Set
        End Property

        Public Property Codigo_Plantilla_Com() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Codigo_Plantilla_ComColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Plantilla_Com' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Codigo_Plantilla_ComColumn) = value
            End Set
        End Property

        Public Property No_Enviar_Roturas_Generar_Fichero() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.No_Enviar_Roturas_Generar_FicheroColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Enviar_Roturas_Generar_Fichero' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.No_Enviar_Roturas_Generar_FicheroColumn) = value
            End Set
        End Property

        Public Property Informes_Codigo_Desc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Informes_Codigo_DescColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Informes_Codigo_Desc' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Informes_Codigo_DescColumn) = value
            End Set
        End Property

        Public Property Hora_Informes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Hora_InformesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Informes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Hora_InformesColumn) = value
            End Set
        End Property

        Public Property Numeracion_Informes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Numeracion_InformesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numeracion_Informes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Numeracion_InformesColumn) = value
            End Set
        End Property

        Public Property Con_Suplementos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Con_SuplementosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_Suplementos' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Con_SuplementosColumn) = value
            End Set
        End Property

        Public Property Con_Dto_Linea() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Con_Dto_LineaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Con_Dto_Linea' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Con_Dto_LineaColumn) = value
            End Set
        End Property

        Public Property Peticion_Cambio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Peticion_CambioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_Cambio' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Peticion_CambioColumn) = value
            End Set
        End Property

        Public Property Tipo_Agrupacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Tipo_AgrupacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Agrupacion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Tipo_AgrupacionColumn) = value
            End Set
        End Property

        Public Property Depar_Defecto_Suplementos() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Depar_Defecto_SuplementosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Depar_Defecto_Suplementos' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Depar_Defecto_SuplementosColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Regalo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Tipo_Precio_RegaloColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Regalo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Tipo_Precio_RegaloColumn) = value
            End Set
        End Property

        Public Property OmitirPrecio_ActivarDosxUno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.OmitirPrecio_ActivarDosxUnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OmitirPrecio_ActivarDosxUno' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.OmitirPrecio_ActivarDosxUnoColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_SDO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Tipo_Precio_SDOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_SDO' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Tipo_Precio_SDOColumn) = value
            End Set
        End Property

        Public Property Forma_Pago_Directo_Tarjeta() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forma_Pago_Directo_TarjetaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forma_Pago_Directo_Tarjeta' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forma_Pago_Directo_TarjetaColumn) = value
            End Set
        End Property

        Public Property Peticion_Cambio_Mesas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Peticion_Cambio_MesasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_Cambio_Mesas' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Peticion_Cambio_MesasColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_Abonos() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Pedir_Motivo_AbonosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_Abonos' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Pedir_Motivo_AbonosColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_Anulaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Pedir_Motivo_AnulacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_Anulaciones' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Pedir_Motivo_AnulacionesColumn) = value
            End Set
        End Property

        Public Property Empleados_Solo_Con_Dispositivo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Empleados_Solo_Con_DispositivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleados_Solo_Con_Dispositivo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Empleados_Solo_Con_DispositivoColumn) = value
            End Set
        End Property

        Public Property Numeracion_Vales() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Numeracion_ValesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numeracion_Vales' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Numeracion_ValesColumn) = value
            End Set
        End Property

        Public Property Diseno_Vales() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_ValesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Vales' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_ValesColumn) = value
            End Set
        End Property

        Public Property Serie_Albaranes() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Serie_AlbaranesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie_Albaranes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Serie_AlbaranesColumn) = value
            End Set
        End Property

        Public Property Ticket_Regalo_Tda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Ticket_Regalo_TdaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ticket_Regalo_Tda' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Ticket_Regalo_TdaColumn) = value
            End Set
        End Property

        Public Property Nombre_Precio1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Nombre_Precio1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio1' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Nombre_Precio1Column) = value
            End Set
        End Property

        Public Property Nombre_Precio2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Nombre_Precio2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio2' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Nombre_Precio2Column) = value
            End Set
        End Property

        Public Property Nombre_Precio3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Nombre_Precio3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio3' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Nombre_Precio3Column) = value
            End Set
        End Property

        Public Property Nombre_Precio4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Nombre_Precio4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio4' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Nombre_Precio4Column) = value
            End Set
        End Property

        Public Property Nombre_Precio5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Nombre_Precio5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nombre_Precio5' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Nombre_Precio5Column) = value
            End Set
        End Property

        Public Property Motivo_Regularizacion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Motivo_RegularizacionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo_Regularizacion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Motivo_RegularizacionColumn) = value
            End Set
        End Property

        Public Property ServidorSQLCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ServidorSQLCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorSQLCAT' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ServidorSQLCATColumn) = value
            End Set
        End Property

        Public Property OpcionesAvanCAT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.OpcionesAvanCATColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpcionesAvanCAT' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.OpcionesAvanCATColumn) = value
            End Set
        End Property

        Public Property InstanciaSQLCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.InstanciaSQLCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanciaSQLCAT' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.InstanciaSQLCATColumn) = value
            End Set
        End Property

        Public Property UsuarioCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.UsuarioCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioCAT' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.UsuarioCATColumn) = value
            End Set
        End Property

        Public Property PasswordCAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.PasswordCATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordCAT' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.PasswordCATColumn) = value
            End Set
        End Property

        Public Property ServidorSQLTAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ServidorSQLTACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServidorSQLTAC' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ServidorSQLTACColumn) = value
            End Set
        End Property

        Public Property OpcionesAvanTAC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.OpcionesAvanTACColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpcionesAvanTAC' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.OpcionesAvanTACColumn) = value
            End Set
        End Property

        Public Property InstanciaSQLTAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.InstanciaSQLTACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanciaSQLTAC' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.InstanciaSQLTACColumn) = value
            End Set
        End Property

        Public Property UsuarioTAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.UsuarioTACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UsuarioTAC' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.UsuarioTACColumn) = value
            End Set
        End Property

        Public Property PasswordTAC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.PasswordTACColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasswordTAC' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.PasswordTACColumn) = value
            End Set
        End Property

        Public Property VisualizacionDisplayPeso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.VisualizacionDisplayPesoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisualizacionDisplayPeso' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.VisualizacionDisplayPesoColumn) = value
            End Set
        End Property

        Public Property Codigo_Segunda_Pantalla() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Codigo_Segunda_PantallaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Segunda_Pantalla' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Codigo_Segunda_PantallaColumn) = value
            End Set
        End Property

        Public Property Modo_Balanza() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Modo_BalanzaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modo_Balanza' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Modo_BalanzaColumn) = value
            End Set
        End Property

        Public Property Mantener_PrecioManual_Barra() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Mantener_PrecioManual_BarraColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mantener_PrecioManual_Barra' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Mantener_PrecioManual_BarraColumn) = value
            End Set
        End Property

        Public Property Mantener_PrecioManual_Salon() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Mantener_PrecioManual_SalonColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mantener_PrecioManual_Salon' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Mantener_PrecioManual_SalonColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio_Entradas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Tipo_Precio_EntradasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio_Entradas' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Tipo_Precio_EntradasColumn) = value
            End Set
        End Property

        Public Property Disenyo_Entradas() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Disenyo_EntradasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_Entradas' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Disenyo_EntradasColumn) = value
            End Set
        End Property

        Public Property Disenyo_Consumicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Disenyo_ConsumicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Disenyo_Consumicion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Disenyo_ConsumicionColumn) = value
            End Set
        End Property

        Public Property Entradas_Para_Todos_Terminales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Entradas_Para_Todos_TerminalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Entradas_Para_Todos_Terminales' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Entradas_Para_Todos_TerminalesColumn) = value
            End Set
        End Property

        Public Property Lunes_HoraInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Lunes_HoraInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lunes_HoraInicial' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Lunes_HoraInicialColumn) = value
            End Set
        End Property

        Public Property Lunes_horaFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Lunes_horaFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lunes_horaFinal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Lunes_horaFinalColumn) = value
            End Set
        End Property

        Public Property Martes_HoraInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Martes_HoraInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Martes_HoraInicial' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Martes_HoraInicialColumn) = value
            End Set
        End Property

        Public Property Martes_HoraFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Martes_HoraFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Martes_HoraFinal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Martes_HoraFinalColumn) = value
            End Set
        End Property

        Public Property Miercoles_HoraInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Miercoles_HoraInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miercoles_HoraInicial' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Miercoles_HoraInicialColumn) = value
            End Set
        End Property

        Public Property Miercoles_HoraFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Miercoles_HoraFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Miercoles_HoraFinal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Miercoles_HoraFinalColumn) = value
            End Set
        End Property

        Public Property Jueves_HoraInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Jueves_HoraInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jueves_HoraInicial' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Jueves_HoraInicialColumn) = value
            End Set
        End Property

        Public Property Jueves_HoraFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Jueves_HoraFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jueves_HoraFinal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Jueves_HoraFinalColumn) = value
            End Set
        End Property

        Public Property Viernes_HoraInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Viernes_HoraInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Viernes_HoraInicial' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Viernes_HoraInicialColumn) = value
            End Set
        End Property

        Public Property Viernes_HoraFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Viernes_HoraFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Viernes_HoraFinal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Viernes_HoraFinalColumn) = value
            End Set
        End Property

        Public Property Sabado_HoraInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Sabado_HoraInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sabado_HoraInicial' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Sabado_HoraInicialColumn) = value
            End Set
        End Property

        Public Property Sabado_HoraFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Sabado_HoraFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sabado_HoraFinal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Sabado_HoraFinalColumn) = value
            End Set
        End Property

        Public Property Domingo_HoraInicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Domingo_HoraInicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Domingo_HoraInicial' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Domingo_HoraInicialColumn) = value
            End Set
        End Property

        Public Property Domingo_HoraFinal() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Domingo_HoraFinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Domingo_HoraFinal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Domingo_HoraFinalColumn) = value
            End Set
        End Property

        Public Property Enviar_Recaudacion_PorEmail_AlCierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Enviar_Recaudacion_PorEmail_AlCierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Recaudacion_PorEmail_AlCierre' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Enviar_Recaudacion_PorEmail_AlCierreColumn) = value
            End Set
        End Property

        Public Property Codigo_Config_Email() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Codigo_Config_EmailColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Config_Email' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Codigo_Config_EmailColumn) = value
            End Set
        End Property

        Public Property Email_Destinatario() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Email_DestinatarioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Email_Destinatario' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Email_DestinatarioColumn) = value
            End Set
        End Property

        Public Property Texto_Consumicion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Texto_ConsumicionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Texto_Consumicion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Texto_ConsumicionColumn) = value
            End Set
        End Property

        Public Property Diseno_Guardarropa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_GuardarropaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Guardarropa' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_GuardarropaColumn) = value
            End Set
        End Property

        Public Property Tipo_Impresion_Informes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Tipo_Impresion_InformesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Impresion_Informes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Tipo_Impresion_InformesColumn) = value
            End Set
        End Property

        Public Property Opcion_PuestaACero_Perchas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Opcion_PuestaACero_PerchasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_PuestaACero_Perchas' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Opcion_PuestaACero_PerchasColumn) = value
            End Set
        End Property

        Public Property Opcion_PuestaACero_Consumiciones() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Opcion_PuestaACero_ConsumicionesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_PuestaACero_Consumiciones' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Opcion_PuestaACero_ConsumicionesColumn) = value
            End Set
        End Property

        Public Property Repartidor_PorDefecto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Repartidor_PorDefectoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Repartidor_PorDefecto' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Repartidor_PorDefectoColumn) = value
            End Set
        End Property

        Public Property Diseno_Bonos() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_BonosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Bonos' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_BonosColumn) = value
            End Set
        End Property

        Public Property Peticion_FPEnTicketsSDO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Peticion_FPEnTicketsSDOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Peticion_FPEnTicketsSDO' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Peticion_FPEnTicketsSDOColumn) = value
            End Set
        End Property

        Public Property Numero_Max_Repeticiones_Justificantes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Numero_Max_Repeticiones_JustificantesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Numero_Max_Repeticiones_Justificantes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Numero_Max_Repeticiones_JustificantesColumn) = value
            End Set
        End Property

        Public Property Diseno_ChequeRegalo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_ChequeRegaloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_ChequeRegalo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_ChequeRegaloColumn) = value
            End Set
        End Property

        Public Property DevoluIVA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.DevoluIVAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DevoluIVA' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.DevoluIVAColumn) = value
            End Set
        End Property

        Public Property Impresora_Pedidos_Almacen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Impresora_Pedidos_AlmacenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_Pedidos_Almacen' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Impresora_Pedidos_AlmacenColumn) = value
            End Set
        End Property

        Public Property Forzar_Cliente_Empleado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Forzar_Cliente_EmpleadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Forzar_Cliente_Empleado' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Forzar_Cliente_EmpleadoColumn) = value
            End Set
        End Property

        Public Property Terminal_Bloqueado() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Terminal_BloqueadoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal_Bloqueado' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Terminal_BloqueadoColumn) = value
            End Set
        End Property

        Public Property Motivo_Bloqueo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Motivo_BloqueoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Motivo_Bloqueo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Motivo_BloqueoColumn) = value
            End Set
        End Property

        Public Property AvisarSiClienteConTicketsPendientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.AvisarSiClienteConTicketsPendientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisarSiClienteConTicketsPendientes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.AvisarSiClienteConTicketsPendientesColumn) = value
            End Set
        End Property

        Public Property Impresora_DocumentosGestion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Impresora_DocumentosGestionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora_DocumentosGestion' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Impresora_DocumentosGestionColumn) = value
            End Set
        End Property

        Public Property BorrarDisplayDespuesDeTicket() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.BorrarDisplayDespuesDeTicketColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BorrarDisplayDespuesDeTicket' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.BorrarDisplayDespuesDeTicketColumn) = value
            End Set
        End Property

        Public Property Opcion_AnularApuntesCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Opcion_AnularApuntesCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Opcion_AnularApuntesCaja' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Opcion_AnularApuntesCajaColumn) = value
            End Set
        End Property

        Public Property Imp_Aux_GenerarCambioAlModificarUnidades() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Imp_Aux_GenerarCambioAlModificarUnidadesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Imp_Aux_GenerarCambioAlModificarUnidades' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Imp_Aux_GenerarCambioAlModificarUnidadesColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_Invitaciones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Pedir_Motivo_InvitacionesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_Invitaciones' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Pedir_Motivo_InvitacionesColumn) = value
            End Set
        End Property

        Public Property TerminalMasterCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.TerminalMasterCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalMasterCaja' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.TerminalMasterCajaColumn) = value
            End Set
        End Property

        Public Property Vending_TipoCierre() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Vending_TipoCierreColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vending_TipoCierre' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Vending_TipoCierreColumn) = value
            End Set
        End Property

        Public Property Vending_HoraCierreAutomatico() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Vending_HoraCierreAutomaticoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vending_HoraCierreAutomatico' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Vending_HoraCierreAutomaticoColumn) = value
            End Set
        End Property

        Public Property Perfil_SuTurno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Perfil_SuTurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_SuTurno' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Perfil_SuTurnoColumn) = value
            End Set
        End Property

        Public Property Diseno_Encargos() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_EncargosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Encargos' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_EncargosColumn) = value
            End Set
        End Property

        Public Property Esperar_Avisos_Jalsavelnda() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Esperar_Avisos_JalsavelndaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Esperar_Avisos_Jalsavelnda' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Esperar_Avisos_JalsavelndaColumn) = value
            End Set
        End Property

        Public Property Diseno_Avisos_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_Avisos_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_Avisos_Cocina' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_Avisos_CocinaColumn) = value
            End Set
        End Property

        Public Property Enviar_Datos_Comunicaciones_Cierre_Turno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Enviar_Datos_Comunicaciones_Cierre_TurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Datos_Comunicaciones_Cierre_Turno' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Enviar_Datos_Comunicaciones_Cierre_TurnoColumn) = value
            End Set
        End Property

        Public Property Enviar_Datos_Red_Cierre_Turno() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Enviar_Datos_Red_Cierre_TurnoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Enviar_Datos_Red_Cierre_Turno' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Enviar_Datos_Red_Cierre_TurnoColumn) = value
            End Set
        End Property

        Public Property Salon_Utilizable1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Salon_Utilizable1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable1' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Salon_Utilizable1Column) = value
            End Set
        End Property

        Public Property Salon_Utilizable2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Salon_Utilizable2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable2' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Salon_Utilizable2Column) = value
            End Set
        End Property

        Public Property Salon_Utilizable3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Salon_Utilizable3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable3' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Salon_Utilizable3Column) = value
            End Set
        End Property

        Public Property Salon_Utilizable4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Salon_Utilizable4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable4' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Salon_Utilizable4Column) = value
            End Set
        End Property

        Public Property Salon_Utilizable5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Salon_Utilizable5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon_Utilizable5' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Salon_Utilizable5Column) = value
            End Set
        End Property

        Public Property Trabajar_ConTodosLosSalones() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Trabajar_ConTodosLosSalonesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trabajar_ConTodosLosSalones' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Trabajar_ConTodosLosSalonesColumn) = value
            End Set
        End Property

        Public Property Multiseleccion_Lineas() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Multiseleccion_LineasColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Multiseleccion_Lineas' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Multiseleccion_LineasColumn) = value
            End Set
        End Property

        Public Property ImpAux_Imprimir_Aviso_Traspaso() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ImpAux_Imprimir_Aviso_TraspasoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_Imprimir_Aviso_Traspaso' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ImpAux_Imprimir_Aviso_TraspasoColumn) = value
            End Set
        End Property

        Public Property ImpAux_Diseno_Aviso_Traspaso() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ImpAux_Diseno_Aviso_TraspasoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_Diseno_Aviso_Traspaso' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ImpAux_Diseno_Aviso_TraspasoColumn) = value
            End Set
        End Property

        Public Property Perfil_ColoresTPV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Perfil_ColoresTPVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Perfil_ColoresTPV' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Perfil_ColoresTPVColumn) = value
            End Set
        End Property

        Public Property VisualizarOpcion_EnviosEmail() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.VisualizarOpcion_EnviosEmailColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisualizarOpcion_EnviosEmail' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.VisualizarOpcion_EnviosEmailColumn) = value
            End Set
        End Property

        Public Property Obligatorio_EntrarComensales() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Obligatorio_EntrarComensalesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obligatorio_EntrarComensales' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Obligatorio_EntrarComensalesColumn) = value
            End Set
        End Property

        Public Property TipoOrdenacion_Empleados() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.TipoOrdenacion_EmpleadosColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoOrdenacion_Empleados' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.TipoOrdenacion_EmpleadosColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_AnulacionesComprobante() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Pedir_Motivo_AnulacionesComprobanteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_AnulacionesComprobante' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Pedir_Motivo_AnulacionesComprobanteColumn) = value
            End Set
        End Property

        Public Property Pedir_Motivo_AnulacionesCocina() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Pedir_Motivo_AnulacionesCocinaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Motivo_AnulacionesCocina' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Pedir_Motivo_AnulacionesCocinaColumn) = value
            End Set
        End Property

        Public Property ImpAux_Imprimir_BaseFF() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ImpAux_Imprimir_BaseFFColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_Imprimir_BaseFF' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ImpAux_Imprimir_BaseFFColumn) = value
            End Set
        End Property

        Public Property TipoOrdenacion_ImpAux() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.TipoOrdenacion_ImpAuxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoOrdenacion_ImpAux' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.TipoOrdenacion_ImpAuxColumn) = value
            End Set
        End Property

        Public Property Almacen_Salida_Comandas_Externas() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Almacen_Salida_Comandas_ExternasColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Almacen_Salida_Comandas_Externas' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Almacen_Salida_Comandas_ExternasColumn) = value
            End Set
        End Property

        Public Property Pedir_Cod_Informativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Pedir_Cod_InformativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pedir_Cod_Informativo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Pedir_Cod_InformativoColumn) = value
            End Set
        End Property

        Public Property Asignar_CPCli_A_CodInformativo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Asignar_CPCli_A_CodInformativoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Asignar_CPCli_A_CodInformativo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Asignar_CPCli_A_CodInformativoColumn) = value
            End Set
        End Property

        Public Property Cerrar_Sin_Imprimir() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Cerrar_Sin_ImprimirColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cerrar_Sin_Imprimir' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Cerrar_Sin_ImprimirColumn) = value
            End Set
        End Property

        Public Property ConCliente_PermitirFacSim() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ConCliente_PermitirFacSimColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConCliente_PermitirFacSim' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ConCliente_PermitirFacSimColumn) = value
            End Set
        End Property

        Public Property ConCliente_PermitirAlbaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ConCliente_PermitirAlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConCliente_PermitirAlbaran' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ConCliente_PermitirAlbaranColumn) = value
            End Set
        End Property

        Public Property ConCliente_PermitirFacAlbaran() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ConCliente_PermitirFacAlbaranColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ConCliente_PermitirFacAlbaran' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ConCliente_PermitirFacAlbaranColumn) = value
            End Set
        End Property

        Public Property NumDias_AbrirCaja() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.NumDias_AbrirCajaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumDias_AbrirCaja' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.NumDias_AbrirCajaColumn) = value
            End Set
        End Property

        Public Property BloquearAperturaSiDiasSuperiores() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.BloquearAperturaSiDiasSuperioresColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloquearAperturaSiDiasSuperiores' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.BloquearAperturaSiDiasSuperioresColumn) = value
            End Set
        End Property

        Public Property ImpAux_TipoRecepcionAvisosMonitor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ImpAux_TipoRecepcionAvisosMonitorColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_TipoRecepcionAvisosMonitor' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ImpAux_TipoRecepcionAvisosMonitorColumn) = value
            End Set
        End Property

        Public Property MonitorDeEntrega_Activo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.MonitorDeEntrega_ActivoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MonitorDeEntrega_Activo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.MonitorDeEntrega_ActivoColumn) = value
            End Set
        End Property

        Public Property Direccion_MonitorDeEntrega() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Direccion_MonitorDeEntregaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direccion_MonitorDeEntrega' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Direccion_MonitorDeEntregaColumn) = value
            End Set
        End Property

        Public Property AvisoBarra_MonitorDeEntrega() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.AvisoBarra_MonitorDeEntregaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisoBarra_MonitorDeEntrega' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.AvisoBarra_MonitorDeEntregaColumn) = value
            End Set
        End Property

        Public Property AvisoMesas_MonitorDeEntrega() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.AvisoMesas_MonitorDeEntregaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvisoMesas_MonitorDeEntrega' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.AvisoMesas_MonitorDeEntregaColumn) = value
            End Set
        End Property

        Public Property FormaPago_ParaErrores() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.FormaPago_ParaErroresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormaPago_ParaErrores' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.FormaPago_ParaErroresColumn) = value
            End Set
        End Property

        Public Property OpcionParaCerrarAlCobrar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.OpcionParaCerrarAlCobrarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpcionParaCerrarAlCobrar' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.OpcionParaCerrarAlCobrarColumn) = value
            End Set
        End Property

        Public Property AbrirCajonDespuesDeCerrar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.AbrirCajonDespuesDeCerrarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AbrirCajonDespuesDeCerrar' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.AbrirCajonDespuesDeCerrarColumn) = value
            End Set
        End Property

        Public Property PuertoSQLCAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.PuertoSQLCATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoSQLCAT' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.PuertoSQLCATColumn) = value
            End Set
        End Property

        Public Property TipoConexionSQLCAT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.TipoConexionSQLCATColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoConexionSQLCAT' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.TipoConexionSQLCATColumn) = value
            End Set
        End Property

        Public Property PuertoSQLTAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.PuertoSQLTACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PuertoSQLTAC' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.PuertoSQLTACColumn) = value
            End Set
        End Property

        Public Property TipoConexionSQLTAC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.TipoConexionSQLTACColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoConexionSQLTAC' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.TipoConexionSQLTACColumn) = value
            End Set
        End Property

        Public Property DesactivarPagoDirectoConsumoPersonal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.DesactivarPagoDirectoConsumoPersonalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DesactivarPagoDirectoConsumoPersonal' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.DesactivarPagoDirectoConsumoPersonalColumn) = value
            End Set
        End Property

        Public Property No_Cerrar_Turno_Si_Tickets_SDO_Pendientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.No_Cerrar_Turno_Si_Tickets_SDO_PendientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Cerrar_Turno_Si_Tickets_SDO_Pendientes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.No_Cerrar_Turno_Si_Tickets_SDO_PendientesColumn) = value
            End Set
        End Property

        Public Property No_Cerrar_Dia_Si_Mesa_Con_Saldo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.No_Cerrar_Dia_Si_Mesa_Con_SaldoColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Cerrar_Dia_Si_Mesa_Con_Saldo' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.No_Cerrar_Dia_Si_Mesa_Con_SaldoColumn) = value
            End Set
        End Property

        Public Property No_Cerrar_Dias_Si_Tickets_Aparcados() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.No_Cerrar_Dias_Si_Tickets_AparcadosColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Cerrar_Dias_Si_Tickets_Aparcados' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.No_Cerrar_Dias_Si_Tickets_AparcadosColumn) = value
            End Set
        End Property

        Public Property No_Cerrar_Dia_Si_Tickets_SDO_Pendientes() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.No_Cerrar_Dia_Si_Tickets_SDO_PendientesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'No_Cerrar_Dia_Si_Tickets_SDO_Pendientes' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.No_Cerrar_Dia_Si_Tickets_SDO_PendientesColumn) = value
            End Set
        End Property

        Public Property VisualizarEtiquetaComprobanteEnTpv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.VisualizarEtiquetaComprobanteEnTpvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VisualizarEtiquetaComprobanteEnTpv' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.VisualizarEtiquetaComprobanteEnTpvColumn) = value
            End Set
        End Property

        Public Property ImpAux_PresupuestosTpv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.ImpAux_PresupuestosTpvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpAux_PresupuestosTpv' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.ImpAux_PresupuestosTpvColumn) = value
            End Set
        End Property

        Public Property Diseno_PresupuestosTpv() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales.Diseno_PresupuestosTpvColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno_PresupuestosTpv' in table 'Terminales' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales.Diseno_PresupuestosTpvColumn) = value
            End Set
        End Property
    End Class

    Public Class TerminalesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TerminalesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TerminalesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TerminalesRow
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

    Partial Public Class TerminalesSeriesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TerminalesSeriesRow)

        Private columnTerminal As Global.System.Data.DataColumn

        Private columnTipoMovimiento As Global.System.Data.DataColumn

        Private columnSerie As Global.System.Data.DataColumn

        Private columnImpresora As Global.System.Data.DataColumn

        Private columnImpresoraComprobante As Global.System.Data.DataColumn

        Private columnImpresoraOpcional As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TerminalesSeries"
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

        Public ReadOnly Property TipoMovimientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoMovimiento
            End Get
        End Property

        Public ReadOnly Property SerieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerie
            End Get
        End Property

        Public ReadOnly Property ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresora
            End Get
        End Property

        Public ReadOnly Property ImpresoraComprobanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresoraComprobante
            End Get
        End Property

        Public ReadOnly Property ImpresoraOpcionalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImpresoraOpcional
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TerminalesSeriesRow
            Get
                Return CType(Me.Rows(index),TerminalesSeriesRow)
            End Get
        End Property

        Public Event TerminalesSeriesRowChanging As TerminalesSeriesRowChangeEventHandler

        Public Event TerminalesSeriesRowChanged As TerminalesSeriesRowChangeEventHandler

        Public Event TerminalesSeriesRowDeleting As TerminalesSeriesRowChangeEventHandler

        Public Event TerminalesSeriesRowDeleted As TerminalesSeriesRowChangeEventHandler

        Public Overloads Sub AddTerminalesSeriesRow(ByVal row As TerminalesSeriesRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTerminalesSeriesRow(ByVal Terminal As Decimal, ByVal TipoMovimiento As Decimal, ByVal Serie As String, ByVal Impresora As Decimal, ByVal ImpresoraComprobante As Decimal, ByVal ImpresoraOpcional As Decimal) As TerminalesSeriesRow
            Dim rowTerminalesSeriesRow As TerminalesSeriesRow = CType(Me.NewRow,TerminalesSeriesRow)
            Dim columnValuesArray() As Object = New Object() {Terminal, TipoMovimiento, Serie, Impresora, ImpresoraComprobante, ImpresoraOpcional}
            rowTerminalesSeriesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminalesSeriesRow)
            Return rowTerminalesSeriesRow
        End Function

        Public Function FindByTerminalTipoMovimiento(ByVal Terminal As Decimal, ByVal TipoMovimiento As Decimal) As TerminalesSeriesRow
            Return CType(Me.Rows.Find(New Object() {Terminal, TipoMovimiento}),TerminalesSeriesRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TerminalesSeriesDataTable = CType(MyBase.Clone,TerminalesSeriesDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TerminalesSeriesDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnTerminal = MyBase.Columns("Terminal")
            Me.columnTipoMovimiento = MyBase.Columns("TipoMovimiento")
            Me.columnSerie = MyBase.Columns("Serie")
            Me.columnImpresora = MyBase.Columns("Impresora")
            Me.columnImpresoraComprobante = MyBase.Columns("ImpresoraComprobante")
            Me.columnImpresoraOpcional = MyBase.Columns("ImpresoraOpcional")
        End Sub

        Private Sub InitClass()
            Me.columnTerminal = New Global.System.Data.DataColumn("Terminal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminal)
            Me.columnTipoMovimiento = New Global.System.Data.DataColumn("TipoMovimiento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoMovimiento)
            Me.columnSerie = New Global.System.Data.DataColumn("Serie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerie)
            Me.columnImpresora = New Global.System.Data.DataColumn("Impresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresora)
            Me.columnImpresoraComprobante = New Global.System.Data.DataColumn("ImpresoraComprobante", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresoraComprobante)
            Me.columnImpresoraOpcional = New Global.System.Data.DataColumn("ImpresoraOpcional", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImpresoraOpcional)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTerminal, Me.columnTipoMovimiento}, true))
            Me.columnTerminal.AllowDBNull = false
            Me.columnTipoMovimiento.AllowDBNull = false
        End Sub

        Public Function NewTerminalesSeriesRow() As TerminalesSeriesRow
            Return CType(Me.NewRow,TerminalesSeriesRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TerminalesSeriesRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TerminalesSeriesRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TerminalesSeriesRowChanged(Me, New TerminalesSeriesRowChangeEvent(CType(e.Row,TerminalesSeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TerminalesSeriesRowChanging(Me, New TerminalesSeriesRowChangeEvent(CType(e.Row,TerminalesSeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TerminalesSeriesRowDeleted(Me, New TerminalesSeriesRowChangeEvent(CType(e.Row,TerminalesSeriesRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TerminalesSeriesRowDeleting(Me, New TerminalesSeriesRowChangeEvent(CType(e.Row,TerminalesSeriesRow), e.Action))
        End Sub

        Public Sub RemoveTerminalesSeriesRow(ByVal row As TerminalesSeriesRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TerminalesSeriesRow
        Inherits Global.System.Data.DataRow

        Private tableTerminalesSeries As TerminalesSeriesDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminalesSeries = CType(Me.Table,TerminalesSeriesDataTable)
        End Sub

        Public Property Terminal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesSeries.TerminalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Terminal' in table 'TerminalesSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesSeries.TerminalColumn) = value
            End Set
        End Property

        Public Property TipoMovimiento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesSeries.TipoMovimientoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TipoMovimiento' in table 'TerminalesSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesSeries.TipoMovimientoColumn) = value
            End Set
        End Property

        Public Property Serie() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesSeries.SerieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Serie' in table 'TerminalesSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesSeries.SerieColumn) = value
            End Set
        End Property

        Public Property Impresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesSeries.ImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Impresora' in table 'TerminalesSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesSeries.ImpresoraColumn) = value
            End Set
        End Property

        Public Property ImpresoraComprobante() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesSeries.ImpresoraComprobanteColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpresoraComprobante' in table 'TerminalesSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesSeries.ImpresoraComprobanteColumn) = value
            End Set
        End Property

        Public Property ImpresoraOpcional() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesSeries.ImpresoraOpcionalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImpresoraOpcional' in table 'TerminalesSeries' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesSeries.ImpresoraOpcionalColumn) = value
            End Set
        End Property

        Public Function IsTerminalNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesSeries.TerminalColumn)
        End Function
    End Class

    Public Class TerminalesSeriesRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TerminalesSeriesRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TerminalesSeriesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TerminalesSeriesRow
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

    Partial Public Class Terminales_HoraFelizDataTable
        Inherits Global.System.Data.TypedTableBase(Of Terminales_HoraFelizRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnTramo1_Hora1 As Global.System.Data.DataColumn

        Private columnTramo1_Hora2 As Global.System.Data.DataColumn

        Private columnTipo_Precio1 As Global.System.Data.DataColumn

        Private columnTramo2_Hora1 As Global.System.Data.DataColumn

        Private columnTramo2_Hora2 As Global.System.Data.DataColumn

        Private columnTipo_Precio2 As Global.System.Data.DataColumn

        Private columnTramo3_Hora1 As Global.System.Data.DataColumn

        Private columnTramo3_Hora2 As Global.System.Data.DataColumn

        Private columnTipo_Precio3 As Global.System.Data.DataColumn

        Private columnTramo4_Hora1 As Global.System.Data.DataColumn

        Private columnTramo4_Hora2 As Global.System.Data.DataColumn

        Private columnTipo_Precio4 As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Terminales_HoraFeliz"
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

        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property

        Public ReadOnly Property Tramo1_Hora1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramo1_Hora1
            End Get
        End Property

        Public ReadOnly Property Tramo1_Hora2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramo1_Hora2
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio1
            End Get
        End Property

        Public ReadOnly Property Tramo2_Hora1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramo2_Hora1
            End Get
        End Property

        Public ReadOnly Property Tramo2_Hora2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramo2_Hora2
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio2
            End Get
        End Property

        Public ReadOnly Property Tramo3_Hora1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramo3_Hora1
            End Get
        End Property

        Public ReadOnly Property Tramo3_Hora2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramo3_Hora2
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio3
            End Get
        End Property

        Public ReadOnly Property Tramo4_Hora1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramo4_Hora1
            End Get
        End Property

        Public ReadOnly Property Tramo4_Hora2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTramo4_Hora2
            End Get
        End Property

        Public ReadOnly Property Tipo_Precio4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio4
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Terminales_HoraFelizRow
            Get
                Return CType(Me.Rows(index),Terminales_HoraFelizRow)
            End Get
        End Property

        Public Event Terminales_HoraFelizRowChanging As Terminales_HoraFelizRowChangeEventHandler

        Public Event Terminales_HoraFelizRowChanged As Terminales_HoraFelizRowChangeEventHandler

        Public Event Terminales_HoraFelizRowDeleting As Terminales_HoraFelizRowChangeEventHandler

        Public Event Terminales_HoraFelizRowDeleted As Terminales_HoraFelizRowChangeEventHandler

        Public Overloads Sub AddTerminales_HoraFelizRow(ByVal row As Terminales_HoraFelizRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTerminales_HoraFelizRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String, ByVal Tramo1_Hora1 As Date, ByVal Tramo1_Hora2 As Date, ByVal Tipo_Precio1 As Decimal, ByVal Tramo2_Hora1 As Date, ByVal Tramo2_Hora2 As Date, ByVal Tipo_Precio2 As Decimal, ByVal Tramo3_Hora1 As Date, ByVal Tramo3_Hora2 As Date, ByVal Tipo_Precio3 As Decimal, ByVal Tramo4_Hora1 As Date, ByVal Tramo4_Hora2 As Date, ByVal Tipo_Precio4 As Decimal) As Terminales_HoraFelizRow
            Dim rowTerminales_HoraFelizRow As Terminales_HoraFelizRow = CType(Me.NewRow,Terminales_HoraFelizRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Descripcion, Tramo1_Hora1, Tramo1_Hora2, Tipo_Precio1, Tramo2_Hora1, Tramo2_Hora2, Tipo_Precio2, Tramo3_Hora1, Tramo3_Hora2, Tipo_Precio3, Tramo4_Hora1, Tramo4_Hora2, Tipo_Precio4}
            rowTerminales_HoraFelizRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminales_HoraFelizRow)
            Return rowTerminales_HoraFelizRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As Terminales_HoraFelizRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),Terminales_HoraFelizRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Terminales_HoraFelizDataTable = CType(MyBase.Clone,Terminales_HoraFelizDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Terminales_HoraFelizDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnTramo1_Hora1 = MyBase.Columns("Tramo1_Hora1")
            Me.columnTramo1_Hora2 = MyBase.Columns("Tramo1_Hora2")
            Me.columnTipo_Precio1 = MyBase.Columns("Tipo_Precio1")
            Me.columnTramo2_Hora1 = MyBase.Columns("Tramo2_Hora1")
            Me.columnTramo2_Hora2 = MyBase.Columns("Tramo2_Hora2")
            Me.columnTipo_Precio2 = MyBase.Columns("Tipo_Precio2")
            Me.columnTramo3_Hora1 = MyBase.Columns("Tramo3_Hora1")
            Me.columnTramo3_Hora2 = MyBase.Columns("Tramo3_Hora2")
            Me.columnTipo_Precio3 = MyBase.Columns("Tipo_Precio3")
            Me.columnTramo4_Hora1 = MyBase.Columns("Tramo4_Hora1")
            Me.columnTramo4_Hora2 = MyBase.Columns("Tramo4_Hora2")
            Me.columnTipo_Precio4 = MyBase.Columns("Tipo_Precio4")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnTramo1_Hora1 = New Global.System.Data.DataColumn("Tramo1_Hora1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTramo1_Hora1)
            Me.columnTramo1_Hora2 = New Global.System.Data.DataColumn("Tramo1_Hora2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTramo1_Hora2)
            Me.columnTipo_Precio1 = New Global.System.Data.DataColumn("Tipo_Precio1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio1)
            Me.columnTramo2_Hora1 = New Global.System.Data.DataColumn("Tramo2_Hora1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTramo2_Hora1)
            Me.columnTramo2_Hora2 = New Global.System.Data.DataColumn("Tramo2_Hora2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTramo2_Hora2)
            Me.columnTipo_Precio2 = New Global.System.Data.DataColumn("Tipo_Precio2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio2)
            Me.columnTramo3_Hora1 = New Global.System.Data.DataColumn("Tramo3_Hora1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTramo3_Hora1)
            Me.columnTramo3_Hora2 = New Global.System.Data.DataColumn("Tramo3_Hora2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTramo3_Hora2)
            Me.columnTipo_Precio3 = New Global.System.Data.DataColumn("Tipo_Precio3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio3)
            Me.columnTramo4_Hora1 = New Global.System.Data.DataColumn("Tramo4_Hora1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTramo4_Hora1)
            Me.columnTramo4_Hora2 = New Global.System.Data.DataColumn("Tramo4_Hora2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTramo4_Hora2)
            Me.columnTipo_Precio4 = New Global.System.Data.DataColumn("Tipo_Precio4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewTerminales_HoraFelizRow() As Terminales_HoraFelizRow
            Return CType(Me.NewRow,Terminales_HoraFelizRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Terminales_HoraFelizRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Terminales_HoraFelizRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Terminales_HoraFelizRowChanged(Me, New Terminales_HoraFelizRowChangeEvent(CType(e.Row,Terminales_HoraFelizRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Terminales_HoraFelizRowChanging(Me, New Terminales_HoraFelizRowChangeEvent(CType(e.Row,Terminales_HoraFelizRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Terminales_HoraFelizRowDeleted(Me, New Terminales_HoraFelizRowChangeEvent(CType(e.Row,Terminales_HoraFelizRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Terminales_HoraFelizRowDeleting(Me, New Terminales_HoraFelizRowChangeEvent(CType(e.Row,Terminales_HoraFelizRow), e.Action))
        End Sub

        Public Sub RemoveTerminales_HoraFelizRow(ByVal row As Terminales_HoraFelizRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Terminales_HoraFelizRow
        Inherits Global.System.Data.DataRow

        Private tableTerminales_HoraFeliz As Terminales_HoraFelizDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminales_HoraFeliz = CType(Me.Table,Terminales_HoraFelizDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_HoraFeliz.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Terminales_HoraFeliz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_HoraFeliz.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_HoraFeliz.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Terminales_HoraFeliz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_HoraFeliz.LineaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_HoraFeliz.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Terminales_HoraFeliz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_HoraFeliz.DescripcionColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_HoraFeliz.Tipo_Precio1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio1' in table 'Terminales_HoraFeliz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_HoraFeliz.Tipo_Precio1Column) = value
            End Set
        End Property

        Public Property Tipo_Precio2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_HoraFeliz.Tipo_Precio2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio2' in table 'Terminales_HoraFeliz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_HoraFeliz.Tipo_Precio2Column) = value
            End Set
        End Property

        Public Property Tipo_Precio3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_HoraFeliz.Tipo_Precio3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio3' in table 'Terminales_HoraFeliz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_HoraFeliz.Tipo_Precio3Column) = value
            End Set
        End Property

        Public Property Tipo_Precio4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_HoraFeliz.Tipo_Precio4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio4' in table 'Terminales_HoraFeliz' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_HoraFeliz.Tipo_Precio4Column) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTerminales_HoraFeliz.DescripcionColumn)
        End Function
    End Class

    Public Class Terminales_HoraFelizRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Terminales_HoraFelizRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Terminales_HoraFelizRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Terminales_HoraFelizRow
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

    Partial Public Class Terminales_Impresoras_AuxiliaresDataTable
        Inherits Global.System.Data.TypedTableBase(Of Terminales_Impresoras_AuxiliaresRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnSalon As Global.System.Data.DataColumn

        Private columnTipo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnDescripcion As Global.System.Data.DataColumn

        Private columnCodigo_Impresora As Global.System.Data.DataColumn

        Private columnDiseno As Global.System.Data.DataColumn

        Private columnRuta_Monitor_Cocina As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Terminales_Impresoras_Auxiliares"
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

        Public ReadOnly Property SalonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalon
            End Get
        End Property

        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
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

        Public ReadOnly Property Codigo_ImpresoraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo_Impresora
            End Get
        End Property

        Public ReadOnly Property DisenoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiseno
            End Get
        End Property

        Public ReadOnly Property Ruta_Monitor_CocinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRuta_Monitor_Cocina
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Terminales_Impresoras_AuxiliaresRow
            Get
                Return CType(Me.Rows(index),Terminales_Impresoras_AuxiliaresRow)
            End Get
        End Property

        Public Event Terminales_Impresoras_AuxiliaresRowChanging As Terminales_Impresoras_AuxiliaresRowChangeEventHandler

        Public Event Terminales_Impresoras_AuxiliaresRowChanged As Terminales_Impresoras_AuxiliaresRowChangeEventHandler

        Public Event Terminales_Impresoras_AuxiliaresRowDeleting As Terminales_Impresoras_AuxiliaresRowChangeEventHandler

        Public Event Terminales_Impresoras_AuxiliaresRowDeleted As Terminales_Impresoras_AuxiliaresRowChangeEventHandler

        Public Overloads Sub AddTerminales_Impresoras_AuxiliaresRow(ByVal row As Terminales_Impresoras_AuxiliaresRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTerminales_Impresoras_AuxiliaresRow(ByVal Codigo As Decimal, ByVal Salon As Decimal, ByVal Tipo As Decimal, ByVal Linea As Decimal, ByVal Descripcion As String, ByVal Codigo_Impresora As Decimal, ByVal Diseno As String, ByVal Ruta_Monitor_Cocina As String) As Terminales_Impresoras_AuxiliaresRow
            Dim rowTerminales_Impresoras_AuxiliaresRow As Terminales_Impresoras_AuxiliaresRow = CType(Me.NewRow,Terminales_Impresoras_AuxiliaresRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Salon, Tipo, Linea, Descripcion, Codigo_Impresora, Diseno, Ruta_Monitor_Cocina}
            rowTerminales_Impresoras_AuxiliaresRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminales_Impresoras_AuxiliaresRow)
            Return rowTerminales_Impresoras_AuxiliaresRow
        End Function

        Public Function FindByCodigoLineaSalonTipo(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Salon As Decimal, ByVal Tipo As Decimal) As Terminales_Impresoras_AuxiliaresRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea, Salon, Tipo}),Terminales_Impresoras_AuxiliaresRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Terminales_Impresoras_AuxiliaresDataTable = CType(MyBase.Clone,Terminales_Impresoras_AuxiliaresDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Terminales_Impresoras_AuxiliaresDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnSalon = MyBase.Columns("Salon")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnCodigo_Impresora = MyBase.Columns("Codigo_Impresora")
            Me.columnDiseno = MyBase.Columns("Diseno")
            Me.columnRuta_Monitor_Cocina = MyBase.Columns("Ruta_Monitor_Cocina")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnSalon = New Global.System.Data.DataColumn("Salon", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSalon)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnCodigo_Impresora = New Global.System.Data.DataColumn("Codigo_Impresora", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo_Impresora)
            Me.columnDiseno = New Global.System.Data.DataColumn("Diseno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiseno)
            Me.columnRuta_Monitor_Cocina = New Global.System.Data.DataColumn("Ruta_Monitor_Cocina", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRuta_Monitor_Cocina)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea, Me.columnSalon, Me.columnTipo}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
            Me.columnSalon.AllowDBNull = false
            Me.columnTipo.AllowDBNull = false
        End Sub

        Public Function NewTerminales_Impresoras_AuxiliaresRow() As Terminales_Impresoras_AuxiliaresRow
            Return CType(Me.NewRow,Terminales_Impresoras_AuxiliaresRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Terminales_Impresoras_AuxiliaresRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Terminales_Impresoras_AuxiliaresRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Terminales_Impresoras_AuxiliaresRowChanged(Me, New Terminales_Impresoras_AuxiliaresRowChangeEvent(CType(e.Row,Terminales_Impresoras_AuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Terminales_Impresoras_AuxiliaresRowChanging(Me, New Terminales_Impresoras_AuxiliaresRowChangeEvent(CType(e.Row,Terminales_Impresoras_AuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Terminales_Impresoras_AuxiliaresRowDeleted(Me, New Terminales_Impresoras_AuxiliaresRowChangeEvent(CType(e.Row,Terminales_Impresoras_AuxiliaresRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Terminales_Impresoras_AuxiliaresRowDeleting(Me, New Terminales_Impresoras_AuxiliaresRowChangeEvent(CType(e.Row,Terminales_Impresoras_AuxiliaresRow), e.Action))
        End Sub

        Public Sub RemoveTerminales_Impresoras_AuxiliaresRow(ByVal row As Terminales_Impresoras_AuxiliaresRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Terminales_Impresoras_AuxiliaresRow
        Inherits Global.System.Data.DataRow

        Private tableTerminales_Impresoras_Auxiliares As Terminales_Impresoras_AuxiliaresDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminales_Impresoras_Auxiliares = CType(Me.Table,Terminales_Impresoras_AuxiliaresDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_Impresoras_Auxiliares.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Terminales_Impresoras_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_Impresoras_Auxiliares.CodigoColumn) = value
            End Set
        End Property

        Public Property Salon() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_Impresoras_Auxiliares.SalonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salon' in table 'Terminales_Impresoras_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_Impresoras_Auxiliares.SalonColumn) = value
            End Set
        End Property

        Public Property Tipo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_Impresoras_Auxiliares.TipoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo' in table 'Terminales_Impresoras_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_Impresoras_Auxiliares.TipoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_Impresoras_Auxiliares.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'Terminales_Impresoras_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_Impresoras_Auxiliares.LineaColumn) = value
            End Set
        End Property

        Public Property Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_Impresoras_Auxiliares.DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Descripcion' in table 'Terminales_Impresoras_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_Impresoras_Auxiliares.DescripcionColumn) = value
            End Set
        End Property

        Public Property Codigo_Impresora() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_Impresoras_Auxiliares.Codigo_ImpresoraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo_Impresora' in table 'Terminales_Impresoras_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_Impresoras_Auxiliares.Codigo_ImpresoraColumn) = value
            End Set
        End Property

        Public Property Diseno() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_Impresoras_Auxiliares.DisenoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Diseno' in table 'Terminales_Impresoras_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_Impresoras_Auxiliares.DisenoColumn) = value
            End Set
        End Property

        Public Property Ruta_Monitor_Cocina() As String
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_Impresoras_Auxiliares.Ruta_Monitor_CocinaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ruta_Monitor_Cocina' in table 'Terminales_Impresoras_Auxiliares' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_Impresoras_Auxiliares.Ruta_Monitor_CocinaColumn) = value
            End Set
        End Property

        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tableTerminales_Impresoras_Auxiliares.DescripcionColumn)
        End Function
    End Class

    Public Class Terminales_Impresoras_AuxiliaresRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Terminales_Impresoras_AuxiliaresRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Terminales_Impresoras_AuxiliaresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Terminales_Impresoras_AuxiliaresRow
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
    Partial Public Class TerminalesTipoPrecioDataTable
        Inherits Global.System.Data.TypedTableBase(Of TerminalesTipoPrecioRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnTurno As Global.System.Data.DataColumn

        Private columnTipo_Precio As Global.System.Data.DataColumn

        Private columnHora_Feliz As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TerminalesTipoPrecio"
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

        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property

        Public ReadOnly Property Tipo_PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Precio
            End Get
        End Property

        Public ReadOnly Property Hora_FelizColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHora_Feliz
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TerminalesTipoPrecioRow
            Get
                Return CType(Me.Rows(index),TerminalesTipoPrecioRow)
            End Get
        End Property

        Public Event TerminalesTipoPrecioRowChanging As TerminalesTipoPrecioRowChangeEventHandler

        Public Event TerminalesTipoPrecioRowChanged As TerminalesTipoPrecioRowChangeEventHandler

        Public Event TerminalesTipoPrecioRowDeleting As TerminalesTipoPrecioRowChangeEventHandler

        Public Event TerminalesTipoPrecioRowDeleted As TerminalesTipoPrecioRowChangeEventHandler

        Public Overloads Sub AddTerminalesTipoPrecioRow(ByVal row As TerminalesTipoPrecioRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTerminalesTipoPrecioRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Turno As Decimal, ByVal Tipo_Precio As Decimal, ByVal Hora_Feliz As Boolean) As TerminalesTipoPrecioRow
            Dim rowTerminalesTipoPrecioRow As TerminalesTipoPrecioRow = CType(Me.NewRow,TerminalesTipoPrecioRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Turno, Tipo_Precio, Hora_Feliz}
            rowTerminalesTipoPrecioRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminalesTipoPrecioRow)
            Return rowTerminalesTipoPrecioRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As TerminalesTipoPrecioRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),TerminalesTipoPrecioRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TerminalesTipoPrecioDataTable = CType(MyBase.Clone,TerminalesTipoPrecioDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TerminalesTipoPrecioDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnHora_Feliz = MyBase.Columns("Hora_Feliz")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnTipo_Precio = New Global.System.Data.DataColumn("Tipo_Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo_Precio)
            Me.columnHora_Feliz = New Global.System.Data.DataColumn("Hora_Feliz", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHora_Feliz)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewTerminalesTipoPrecioRow() As TerminalesTipoPrecioRow
            Return CType(Me.NewRow,TerminalesTipoPrecioRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TerminalesTipoPrecioRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TerminalesTipoPrecioRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TerminalesTipoPrecioRowChanged(Me, New TerminalesTipoPrecioRowChangeEvent(CType(e.Row,TerminalesTipoPrecioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TerminalesTipoPrecioRowChanging(Me, New TerminalesTipoPrecioRowChangeEvent(CType(e.Row,TerminalesTipoPrecioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TerminalesTipoPrecioRowDeleted(Me, New TerminalesTipoPrecioRowChangeEvent(CType(e.Row,TerminalesTipoPrecioRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TerminalesTipoPrecioRowDeleting(Me, New TerminalesTipoPrecioRowChangeEvent(CType(e.Row,TerminalesTipoPrecioRow), e.Action))
        End Sub

        Public Sub RemoveTerminalesTipoPrecioRow(ByVal row As TerminalesTipoPrecioRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TerminalesTipoPrecioRow
        Inherits Global.System.Data.DataRow

        Private tableTerminalesTipoPrecio As TerminalesTipoPrecioDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminalesTipoPrecio = CType(Me.Table,TerminalesTipoPrecioDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesTipoPrecio.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TerminalesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesTipoPrecio.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesTipoPrecio.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'TerminalesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesTipoPrecio.LineaColumn) = value
            End Set
        End Property

        Public Property Turno() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesTipoPrecio.TurnoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Turno' in table 'TerminalesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesTipoPrecio.TurnoColumn) = value
            End Set
        End Property

        Public Property Tipo_Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesTipoPrecio.Tipo_PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tipo_Precio' in table 'TerminalesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesTipoPrecio.Tipo_PrecioColumn) = value
            End Set
        End Property

        Public Property Hora_Feliz() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesTipoPrecio.Hora_FelizColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hora_Feliz' in table 'TerminalesTipoPrecio' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesTipoPrecio.Hora_FelizColumn) = value
            End Set
        End Property

        Public Function IsTurnoNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesTipoPrecio.TurnoColumn)
        End Function

        Public Sub SetTurnoNull()
            Me(Me.tableTerminalesTipoPrecio.TurnoColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsTipo_PrecioNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesTipoPrecio.Tipo_PrecioColumn)
        End Function

        Public Sub SetTipo_PrecioNull()
            Me(Me.tableTerminalesTipoPrecio.Tipo_PrecioColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsHora_FelizNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesTipoPrecio.Hora_FelizColumn)
        End Function

        Public Sub SetHora_FelizNull()
            Me(Me.tableTerminalesTipoPrecio.Hora_FelizColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class TerminalesTipoPrecioRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TerminalesTipoPrecioRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TerminalesTipoPrecioRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TerminalesTipoPrecioRow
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

    Partial Public Class TerminalesEmpleadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of TerminalesEmpleadosRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnEmpleado As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TerminalesEmpleados"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TerminalesEmpleadosRow
            Get
                Return CType(Me.Rows(index),TerminalesEmpleadosRow)
            End Get
        End Property

        Public Event TerminalesEmpleadosRowChanging As TerminalesEmpleadosRowChangeEventHandler

        Public Event TerminalesEmpleadosRowChanged As TerminalesEmpleadosRowChangeEventHandler

        Public Event TerminalesEmpleadosRowDeleting As TerminalesEmpleadosRowChangeEventHandler

        Public Event TerminalesEmpleadosRowDeleted As TerminalesEmpleadosRowChangeEventHandler

        Public Overloads Sub AddTerminalesEmpleadosRow(ByVal row As TerminalesEmpleadosRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTerminalesEmpleadosRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Empleado As Decimal) As TerminalesEmpleadosRow
            Dim rowTerminalesEmpleadosRow As TerminalesEmpleadosRow = CType(Me.NewRow,TerminalesEmpleadosRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Empleado}
            rowTerminalesEmpleadosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminalesEmpleadosRow)
            Return rowTerminalesEmpleadosRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As TerminalesEmpleadosRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),TerminalesEmpleadosRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TerminalesEmpleadosDataTable = CType(MyBase.Clone,TerminalesEmpleadosDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TerminalesEmpleadosDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnEmpleado = MyBase.Columns("Empleado")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnEmpleado = New Global.System.Data.DataColumn("Empleado", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpleado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewTerminalesEmpleadosRow() As TerminalesEmpleadosRow
            Return CType(Me.NewRow,TerminalesEmpleadosRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TerminalesEmpleadosRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TerminalesEmpleadosRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TerminalesEmpleadosRowChanged(Me, New TerminalesEmpleadosRowChangeEvent(CType(e.Row,TerminalesEmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TerminalesEmpleadosRowChanging(Me, New TerminalesEmpleadosRowChangeEvent(CType(e.Row,TerminalesEmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TerminalesEmpleadosRowDeleted(Me, New TerminalesEmpleadosRowChangeEvent(CType(e.Row,TerminalesEmpleadosRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TerminalesEmpleadosRowDeleting(Me, New TerminalesEmpleadosRowChangeEvent(CType(e.Row,TerminalesEmpleadosRow), e.Action))
        End Sub

        Public Sub RemoveTerminalesEmpleadosRow(ByVal row As TerminalesEmpleadosRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TerminalesEmpleadosRow
        Inherits Global.System.Data.DataRow

        Private tableTerminalesEmpleados As TerminalesEmpleadosDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminalesEmpleados = CType(Me.Table,TerminalesEmpleadosDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesEmpleados.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TerminalesEmpleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesEmpleados.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesEmpleados.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'TerminalesEmpleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesEmpleados.LineaColumn) = value
            End Set
        End Property

        Public Property Empleado() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesEmpleados.EmpleadoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empleado' in table 'TerminalesEmpleados' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesEmpleados.EmpleadoColumn) = value
            End Set
        End Property

        Public Function IsEmpleadoNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesEmpleados.EmpleadoColumn)
        End Function

        Public Sub SetEmpleadoNull()
            Me(Me.tableTerminalesEmpleados.EmpleadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class TerminalesEmpleadosRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TerminalesEmpleadosRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TerminalesEmpleadosRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TerminalesEmpleadosRow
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

    Partial Public Class TerminalesBloqueosAperturaCajaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TerminalesBloqueosAperturaCajaRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnLinea As Global.System.Data.DataColumn

        Private columnFecha_Inicial As Global.System.Data.DataColumn

        Private columnFecha_Final As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "TerminalesBloqueosAperturaCaja"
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

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As TerminalesBloqueosAperturaCajaRow
            Get
                Return CType(Me.Rows(index),TerminalesBloqueosAperturaCajaRow)
            End Get
        End Property

        Public Event TerminalesBloqueosAperturaCajaRowChanging As TerminalesBloqueosAperturaCajaRowChangeEventHandler

        Public Event TerminalesBloqueosAperturaCajaRowChanged As TerminalesBloqueosAperturaCajaRowChangeEventHandler

        Public Event TerminalesBloqueosAperturaCajaRowDeleting As TerminalesBloqueosAperturaCajaRowChangeEventHandler

        Public Event TerminalesBloqueosAperturaCajaRowDeleted As TerminalesBloqueosAperturaCajaRowChangeEventHandler

        Public Overloads Sub AddTerminalesBloqueosAperturaCajaRow(ByVal row As TerminalesBloqueosAperturaCajaRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTerminalesBloqueosAperturaCajaRow(ByVal Codigo As Decimal, ByVal Linea As Decimal, ByVal Fecha_Inicial As Date, ByVal Fecha_Final As Date) As TerminalesBloqueosAperturaCajaRow
            Dim rowTerminalesBloqueosAperturaCajaRow As TerminalesBloqueosAperturaCajaRow = CType(Me.NewRow,TerminalesBloqueosAperturaCajaRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Linea, Fecha_Inicial, Fecha_Final}
            rowTerminalesBloqueosAperturaCajaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminalesBloqueosAperturaCajaRow)
            Return rowTerminalesBloqueosAperturaCajaRow
        End Function

        Public Function FindByCodigoLinea(ByVal Codigo As Decimal, ByVal Linea As Decimal) As TerminalesBloqueosAperturaCajaRow
            Return CType(Me.Rows.Find(New Object() {Codigo, Linea}),TerminalesBloqueosAperturaCajaRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TerminalesBloqueosAperturaCajaDataTable = CType(MyBase.Clone,TerminalesBloqueosAperturaCajaDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TerminalesBloqueosAperturaCajaDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnLinea = MyBase.Columns("Linea")
            Me.columnFecha_Inicial = MyBase.Columns("Fecha_Inicial")
            Me.columnFecha_Final = MyBase.Columns("Fecha_Final")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnLinea = New Global.System.Data.DataColumn("Linea", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinea)
            Me.columnFecha_Inicial = New Global.System.Data.DataColumn("Fecha_Inicial", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Inicial)
            Me.columnFecha_Final = New Global.System.Data.DataColumn("Fecha_Final", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Final)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo, Me.columnLinea}, true))
            Me.columnCodigo.AllowDBNull = false
            Me.columnLinea.AllowDBNull = false
        End Sub

        Public Function NewTerminalesBloqueosAperturaCajaRow() As TerminalesBloqueosAperturaCajaRow
            Return CType(Me.NewRow,TerminalesBloqueosAperturaCajaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TerminalesBloqueosAperturaCajaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TerminalesBloqueosAperturaCajaRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TerminalesBloqueosAperturaCajaRowChanged(Me, New TerminalesBloqueosAperturaCajaRowChangeEvent(CType(e.Row,TerminalesBloqueosAperturaCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TerminalesBloqueosAperturaCajaRowChanging(Me, New TerminalesBloqueosAperturaCajaRowChangeEvent(CType(e.Row,TerminalesBloqueosAperturaCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TerminalesBloqueosAperturaCajaRowDeleted(Me, New TerminalesBloqueosAperturaCajaRowChangeEvent(CType(e.Row,TerminalesBloqueosAperturaCajaRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TerminalesBloqueosAperturaCajaRowDeleting(Me, New TerminalesBloqueosAperturaCajaRowChangeEvent(CType(e.Row,TerminalesBloqueosAperturaCajaRow), e.Action))
        End Sub

        Public Sub RemoveTerminalesBloqueosAperturaCajaRow(ByVal row As TerminalesBloqueosAperturaCajaRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class TerminalesBloqueosAperturaCajaRow
        Inherits Global.System.Data.DataRow

        Private tableTerminalesBloqueosAperturaCaja As TerminalesBloqueosAperturaCajaDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminalesBloqueosAperturaCaja = CType(Me.Table,TerminalesBloqueosAperturaCajaDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesBloqueosAperturaCaja.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'TerminalesBloqueosAperturaCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesBloqueosAperturaCaja.CodigoColumn) = value
            End Set
        End Property

        Public Property Linea() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesBloqueosAperturaCaja.LineaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Linea' in table 'TerminalesBloqueosAperturaCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesBloqueosAperturaCaja.LineaColumn) = value
            End Set
        End Property

        Public Property Fecha_Inicial() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesBloqueosAperturaCaja.Fecha_InicialColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Inicial' in table 'TerminalesBloqueosAperturaCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesBloqueosAperturaCaja.Fecha_InicialColumn) = value
            End Set
        End Property

        Public Property Fecha_Final() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTerminalesBloqueosAperturaCaja.Fecha_FinalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecha_Final' in table 'TerminalesBloqueosAperturaCaja' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminalesBloqueosAperturaCaja.Fecha_FinalColumn) = value
            End Set
        End Property

        Public Function IsFecha_InicialNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesBloqueosAperturaCaja.Fecha_InicialColumn)
        End Function

        Public Sub SetFecha_InicialNull()
            Me(Me.tableTerminalesBloqueosAperturaCaja.Fecha_InicialColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsFecha_FinalNull() As Boolean
            Return Me.IsNull(Me.tableTerminalesBloqueosAperturaCaja.Fecha_FinalColumn)
        End Function

        Public Sub SetFecha_FinalNull()
            Me(Me.tableTerminalesBloqueosAperturaCaja.Fecha_FinalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class TerminalesBloqueosAperturaCajaRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As TerminalesBloqueosAperturaCajaRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As TerminalesBloqueosAperturaCajaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As TerminalesBloqueosAperturaCajaRow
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

    Partial Public Class Terminales_ExtraParamsDataTable
        Inherits Global.System.Data.TypedTableBase(Of Terminales_ExtraParamsRow)

        Private columnCodigo As Global.System.Data.DataColumn

        Private columnOpcionParaCerrarAlCobrar As Global.System.Data.DataColumn

        Private columnAbrirCajonDespuesDeCerrar As Global.System.Data.DataColumn

        Public Sub New()
            MyBase.New
            Me.TableName = "Terminales_ExtraParams"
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

        Public ReadOnly Property OpcionParaCerrarAlCobrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpcionParaCerrarAlCobrar
            End Get
        End Property

        Public ReadOnly Property AbrirCajonDespuesDeCerrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbrirCajonDespuesDeCerrar
            End Get
        End Property

        <Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Public Default ReadOnly Property Item(ByVal index As Integer) As Terminales_ExtraParamsRow
            Get
                Return CType(Me.Rows(index),Terminales_ExtraParamsRow)
            End Get
        End Property

        Public Event Terminales_ExtraParamsRowChanging As Terminales_ExtraParamsRowChangeEventHandler

        Public Event Terminales_ExtraParamsRowChanged As Terminales_ExtraParamsRowChangeEventHandler

        Public Event Terminales_ExtraParamsRowDeleting As Terminales_ExtraParamsRowChangeEventHandler

        Public Event Terminales_ExtraParamsRowDeleted As Terminales_ExtraParamsRowChangeEventHandler

        Public Overloads Sub AddTerminales_ExtraParamsRow(ByVal row As Terminales_ExtraParamsRow)
            Me.Rows.Add(row)
        End Sub

        Public Overloads Function AddTerminales_ExtraParamsRow(ByVal Codigo As Decimal, ByVal OpcionParaCerrarAlCobrar As Integer, ByVal AbrirCajonDespuesDeCerrar As Boolean) As Terminales_ExtraParamsRow
            Dim rowTerminales_ExtraParamsRow As Terminales_ExtraParamsRow = CType(Me.NewRow,Terminales_ExtraParamsRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, OpcionParaCerrarAlCobrar, AbrirCajonDespuesDeCerrar}
            rowTerminales_ExtraParamsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTerminales_ExtraParamsRow)
            Return rowTerminales_ExtraParamsRow
        End Function

        Public Function FindByCodigo(ByVal Codigo As Decimal) As Terminales_ExtraParamsRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),Terminales_ExtraParamsRow)
        End Function

        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Terminales_ExtraParamsDataTable = CType(MyBase.Clone,Terminales_ExtraParamsDataTable)
            cln.InitVars
            Return cln
        End Function

        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Terminales_ExtraParamsDataTable()
        End Function

        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnOpcionParaCerrarAlCobrar = MyBase.Columns("OpcionParaCerrarAlCobrar")
            Me.columnAbrirCajonDespuesDeCerrar = MyBase.Columns("AbrirCajonDespuesDeCerrar")
        End Sub

        Private Sub InitClass()
            Me.columnCodigo = New Global.System.Data.DataColumn("Codigo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodigo)
            Me.columnOpcionParaCerrarAlCobrar = New Global.System.Data.DataColumn("OpcionParaCerrarAlCobrar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpcionParaCerrarAlCobrar)
            Me.columnAbrirCajonDespuesDeCerrar = New Global.System.Data.DataColumn("AbrirCajonDespuesDeCerrar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbrirCajonDespuesDeCerrar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCodigo}, true))
            Me.columnCodigo.AllowDBNull = false
        End Sub

        Public Function NewTerminales_ExtraParamsRow() As Terminales_ExtraParamsRow
            Return CType(Me.NewRow,Terminales_ExtraParamsRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Terminales_ExtraParamsRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Terminales_ExtraParamsRow)
        End Function

        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Terminales_ExtraParamsRowChanged(Me, New Terminales_ExtraParamsRowChangeEvent(CType(e.Row,Terminales_ExtraParamsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Terminales_ExtraParamsRowChanging(Me, New Terminales_ExtraParamsRowChangeEvent(CType(e.Row,Terminales_ExtraParamsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Terminales_ExtraParamsRowDeleted(Me, New Terminales_ExtraParamsRowChangeEvent(CType(e.Row,Terminales_ExtraParamsRow), e.Action))
        End Sub

        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Terminales_ExtraParamsRowDeleting(Me, New Terminales_ExtraParamsRowChangeEvent(CType(e.Row,Terminales_ExtraParamsRow), e.Action))
        End Sub

        Public Sub RemoveTerminales_ExtraParamsRow(ByVal row As Terminales_ExtraParamsRow)
            Me.Rows.Remove(row)
        End Sub
    End Class

    Partial Public Class Terminales_ExtraParamsRow
        Inherits Global.System.Data.DataRow

        Private tableTerminales_ExtraParams As Terminales_ExtraParamsDataTable

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTerminales_ExtraParams = CType(Me.Table,Terminales_ExtraParamsDataTable)
        End Sub

        Public Property Codigo() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_ExtraParams.CodigoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Codigo' in table 'Terminales_ExtraParams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_ExtraParams.CodigoColumn) = value
            End Set
        End Property

        Public Property OpcionParaCerrarAlCobrar() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_ExtraParams.OpcionParaCerrarAlCobrarColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpcionParaCerrarAlCobrar' in table 'Terminales_ExtraParams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_ExtraParams.OpcionParaCerrarAlCobrarColumn) = value
            End Set
        End Property

        Public Property AbrirCajonDespuesDeCerrar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTerminales_ExtraParams.AbrirCajonDespuesDeCerrarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AbrirCajonDespuesDeCerrar' in table 'Terminales_ExtraParams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTerminales_ExtraParams.AbrirCajonDespuesDeCerrarColumn) = value
            End Set
        End Property

        Public Function IsOpcionParaCerrarAlCobrarNull() As Boolean
            Return Me.IsNull(Me.tableTerminales_ExtraParams.OpcionParaCerrarAlCobrarColumn)
        End Function

        Public Sub SetOpcionParaCerrarAlCobrarNull()
            Me(Me.tableTerminales_ExtraParams.OpcionParaCerrarAlCobrarColumn) = Global.System.Convert.DBNull
        End Sub

        Public Function IsAbrirCajonDespuesDeCerrarNull() As Boolean
            Return Me.IsNull(Me.tableTerminales_ExtraParams.AbrirCajonDespuesDeCerrarColumn)
        End Function

        Public Sub SetAbrirCajonDespuesDeCerrarNull()
            Me(Me.tableTerminales_ExtraParams.AbrirCajonDespuesDeCerrarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    Public Class Terminales_ExtraParamsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Terminales_ExtraParamsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As Terminales_ExtraParamsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As Terminales_ExtraParamsRow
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

Namespace DsTerminalesTableAdapters

    Partial Public Class TerminalesTableAdapter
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

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Terminales"
            tableMapping.ColumnMappings.Add("Codigo", "Codigo")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Codigo_Local", "Codigo_Local")
            tableMapping.ColumnMappings.Add("Almacen_Salida", "Almacen_Salida")
            tableMapping.ColumnMappings.Add("Codigo_Comunicaciones", "Codigo_Comunicaciones")
            tableMapping.ColumnMappings.Add("Codigo_TerminalComunicaciones", "Codigo_TerminalComunicaciones")
            tableMapping.ColumnMappings.Add("Direccion_Mail_Propio", "Direccion_Mail_Propio")
            tableMapping.ColumnMappings.Add("Impresora_Comprobante_Tic_Aparc", "Impresora_Comprobante_Tic_Aparc")
            tableMapping.ColumnMappings.Add("Diseno_Comprobante_Tic_Aparc", "Diseno_Comprobante_Tic_Aparc")
            tableMapping.ColumnMappings.Add("Forma_Pago1", "Forma_Pago1")
            tableMapping.ColumnMappings.Add("Forma_Pago2", "Forma_Pago2")
            tableMapping.ColumnMappings.Add("Forma_Pago3", "Forma_Pago3")
            tableMapping.ColumnMappings.Add("Forma_Pago4", "Forma_Pago4")
            tableMapping.ColumnMappings.Add("Forma_Pago5", "Forma_Pago5")
            tableMapping.ColumnMappings.Add("Forma_Pago6", "Forma_Pago6")
            tableMapping.ColumnMappings.Add("Forma_Pago7", "Forma_Pago7")
            tableMapping.ColumnMappings.Add("Forma_Pago8", "Forma_Pago8")
            tableMapping.ColumnMappings.Add("Forma_Pago9", "Forma_Pago9")
            tableMapping.ColumnMappings.Add("Forma_Pago10", "Forma_Pago10")
            tableMapping.ColumnMappings.Add("Impresora_Cajon", "Impresora_Cajon")
            tableMapping.ColumnMappings.Add("Impresora_Informes", "Impresora_Informes")
            tableMapping.ColumnMappings.Add("Impresora_Display", "Impresora_Display")
            tableMapping.ColumnMappings.Add("Perfil_Plus", "Perfil_Plus")
            tableMapping.ColumnMappings.Add("Descuento", "Descuento")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Personal", "Tipo_Precio_Personal")
            tableMapping.ColumnMappings.Add("Camarero_Defecto", "Camarero_Defecto")
            tableMapping.ColumnMappings.Add("Salon_Defecto", "Salon_Defecto")
            tableMapping.ColumnMappings.Add("MaxiPantalla_Defecto", "MaxiPantalla_Defecto")
            tableMapping.ColumnMappings.Add("Desactivar_Combinado_Auto", "Desactivar_Combinado_Auto")
            tableMapping.ColumnMappings.Add("NoDesactivar_Combinado_AL_Cerrar_Ticket", "NoDesactivar_Combinado_AL_Cerrar_Ticket")
            tableMapping.ColumnMappings.Add("Visualizar_Camarero_Comanda", "Visualizar_Camarero_Comanda")
            tableMapping.ColumnMappings.Add("Visualizar_Nivel_Comandas", "Visualizar_Nivel_Comandas")
            tableMapping.ColumnMappings.Add("CamarerosTerminal_CamarerosGeneral", "CamarerosTerminal_CamarerosGeneral")
            tableMapping.ColumnMappings.Add("Sistema_Acsesos", "Sistema_Acsesos")
            tableMapping.ColumnMappings.Add("Pago_Directo", "Pago_Directo")
            tableMapping.ColumnMappings.Add("Empleado_Grafico", "Empleado_Grafico")
            tableMapping.ColumnMappings.Add("Imp_Aviso_Caja1", "Imp_Aviso_Caja1")
            tableMapping.ColumnMappings.Add("Imp_Aviso_Caja2", "Imp_Aviso_Caja2")
            tableMapping.ColumnMappings.Add("Imp_Aviso_Caja3", "Imp_Aviso_Caja3")
            tableMapping.ColumnMappings.Add("Mejor_Precio_Cliente", "Mejor_Precio_Cliente")
            tableMapping.ColumnMappings.Add("Pedir_Comensales", "Pedir_Comensales")
            tableMapping.ColumnMappings.Add("Cantidad_Sola", "Cantidad_Sola")
            tableMapping.ColumnMappings.Add("Aparca_Tic_Empleado", "Aparca_Tic_Empleado")
            tableMapping.ColumnMappings.Add("Coment_Tic_Aparcados", "Coment_Tic_Aparcados")
            tableMapping.ColumnMappings.Add("Imprimir_Comprobante_Aparcar", "Imprimir_Comprobante_Aparcar")
            tableMapping.ColumnMappings.Add("Activar_Menus_Auto", "Activar_Menus_Auto")
            tableMapping.ColumnMappings.Add("Activar_FastFood_Auto", "Activar_FastFood_Auto")
            tableMapping.ColumnMappings.Add("Enviar_Recaudacion_Cierre_Dia", "Enviar_Recaudacion_Cierre_Dia")
            tableMapping.ColumnMappings.Add("Exportar_Datos_Cierre_Dia", "Exportar_Datos_Cierre_Dia")
            tableMapping.ColumnMappings.Add("Codigo_Plantilla_Export_Datos", "Codigo_Plantilla_Export_Datos")
            tableMapping.ColumnMappings.Add("Comentario_Repeticiones_TicFac", "Comentario_Repeticiones_TicFac")
            tableMapping.ColumnMappings.Add("Numero_Max_Repeticiones_TicFac", "Numero_Max_Repeticiones_TicFac")
            tableMapping.ColumnMappings.Add("Texto_Emision_Comprobante", "Texto_Emision_Comprobante")
            tableMapping.ColumnMappings.Add("Texto_Display_Linea_Inicial1", "Texto_Display_Linea_Inicial1")
            tableMapping.ColumnMappings.Add("Texto_Display_Linea_Inicial2", "Texto_Display_Linea_Inicial2")
            tableMapping.ColumnMappings.Add("Texto_Display_Cortesia_Linea1", "Texto_Display_Cortesia_Linea1")
            tableMapping.ColumnMappings.Add("Texto_Display_Cortesia_Linea2", "Texto_Display_Cortesia_Linea2")
            tableMapping.ColumnMappings.Add("Texto_Display_Linea_Final1", "Texto_Display_Linea_Final1")
            tableMapping.ColumnMappings.Add("Texto_Display_Linea_Final2", "Texto_Display_Linea_Final2")
            tableMapping.ColumnMappings.Add("Tiempo_Display_Mensaje_Cortesia", "Tiempo_Display_Mensaje_Cortesia")
            tableMapping.ColumnMappings.Add("Activar_Fondo_Espera", "Activar_Fondo_Espera")
            tableMapping.ColumnMappings.Add("Fondo_Espera_Salon_Imagen", "Fondo_Espera_Salon_Imagen")
            tableMapping.ColumnMappings.Add("Fondo_Espera_Tiempo_Activacion", "Fondo_Espera_Tiempo_Activacion")
            tableMapping.ColumnMappings.Add("Fondo_Espera_Ruta_Imagen", "Fondo_Espera_Ruta_Imagen")
            tableMapping.ColumnMappings.Add("Tiempo_Bloqueo_Automatico", "Tiempo_Bloqueo_Automatico")
            tableMapping.ColumnMappings.Add("Password_Bloqueo", "Password_Bloqueo")
            tableMapping.ColumnMappings.Add("Activar_Segunda_Pantalla", "Activar_Segunda_Pantalla")
            tableMapping.ColumnMappings.Add("Imprimir_Ticket", "Imprimir_Ticket")
            tableMapping.ColumnMappings.Add("Impresora_Auxiliar", "Impresora_Auxiliar")
            tableMapping.ColumnMappings.Add("Impresion_Cocina_En_Todas_Las_Impresoras", "Impresion_Cocina_En_Todas_Las_Impresoras")
            tableMapping.ColumnMappings.Add("Imp_Aux_AgruparPLUS", "Imp_Aux_AgruparPLUS")
            tableMapping.ColumnMappings.Add("Destacar_Articulos_En_Cocina", "Destacar_Articulos_En_Cocina")
            tableMapping.ColumnMappings.Add("Recuperar_Empleado_Ultima_Linea", "Recuperar_Empleado_Ultima_Linea")
            tableMapping.ColumnMappings.Add("No_Permitir_Cambio_Empleado_Por_Operacion", "No_Permitir_Cambio_Empleado_Por_Operacion")
            tableMapping.ColumnMappings.Add("Control_Empleados", "Control_Empleados")
            tableMapping.ColumnMappings.Add("Entrada_Deposito", "Entrada_Deposito")
            tableMapping.ColumnMappings.Add("No_Cerrar_Turno_Si_Mesa_Con_Saldo", "No_Cerrar_Turno_Si_Mesa_Con_Saldo")
            tableMapping.ColumnMappings.Add("No_Cerrar_Turno_Si_Tickets_Aparcados", "No_Cerrar_Turno_Si_Tickets_Aparcados")
            tableMapping.ColumnMappings.Add("Informes_Nombre_Empresa", "Informes_Nombre_Empresa")
            tableMapping.ColumnMappings.Add("Informes_Direccion", "Informes_Direccion")
            tableMapping.ColumnMappings.Add("Informes_Poblacion", "Informes_Poblacion")
            tableMapping.ColumnMappings.Add("Informes_Nif", "Informes_Nif")
            tableMapping.ColumnMappings.Add("Activar_HoraFeliz", "Activar_HoraFeliz")
            tableMapping.ColumnMappings.Add("Activar_Diseno_Barra", "Activar_Diseno_Barra")
            tableMapping.ColumnMappings.Add("Diseno_Barra", "Diseno_Barra")
            tableMapping.ColumnMappings.Add("Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", "Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy")
            tableMapping.ColumnMappings.Add("Utilizar_Conf_ImpAux_DeSalones_Para_Handys", "Utilizar_Conf_ImpAux_DeSalones_Para_Handys")
            tableMapping.ColumnMappings.Add("AlRecuperar_TicAparcado", "AlRecuperar_TicAparcado")
            tableMapping.ColumnMappings.Add("Referencia_TicAparcado", "Referencia_TicAparcado")
            tableMapping.ColumnMappings.Add("Actualizar_Almacen_En_Cierre", "Actualizar_Almacen_En_Cierre")
            tableMapping.ColumnMappings.Add("Apagar_Ordenador", "Apagar_Ordenador")
            tableMapping.ColumnMappings.Add("Enviar_Datos_Por_Red_AlCierre", "Enviar_Datos_Por_Red_AlCierre")
            tableMapping.ColumnMappings.Add("Codigo_Plantilla_Red", "Codigo_Plantilla_Red")
            tableMapping.ColumnMappings.Add("Enviar_Datos_Comunicaciones_Cierre", "Enviar_Datos_Comunicaciones_Cierre")
            tableMapping.ColumnMappings.Add("Codigo_Plantilla_Com", "Codigo_Plantilla_Com")
            tableMapping.ColumnMappings.Add("No_Enviar_Roturas_Generar_Fichero", "No_Enviar_Roturas_Generar_Fichero")
            tableMapping.ColumnMappings.Add("Informes_Codigo_Desc", "Informes_Codigo_Desc")
            tableMapping.ColumnMappings.Add("Hora_Informes", "Hora_Informes")
            tableMapping.ColumnMappings.Add("Numeracion_Informes", "Numeracion_Informes")
            tableMapping.ColumnMappings.Add("Con_Suplementos", "Con_Suplementos")
            tableMapping.ColumnMappings.Add("Con_Dto_Linea", "Con_Dto_Linea")
            tableMapping.ColumnMappings.Add("Peticion_Cambio", "Peticion_Cambio")
            tableMapping.ColumnMappings.Add("Tipo_Agrupacion", "Tipo_Agrupacion")
            tableMapping.ColumnMappings.Add("Depar_Defecto_Suplementos", "Depar_Defecto_Suplementos")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Regalo", "Tipo_Precio_Regalo")
            tableMapping.ColumnMappings.Add("OmitirPrecio_ActivarDosxUno", "OmitirPrecio_ActivarDosxUno")
            tableMapping.ColumnMappings.Add("Tipo_Precio_SDO", "Tipo_Precio_SDO")
            tableMapping.ColumnMappings.Add("Forma_Pago_Directo_Tarjeta", "Forma_Pago_Directo_Tarjeta")
            tableMapping.ColumnMappings.Add("Peticion_Cambio_Mesas", "Peticion_Cambio_Mesas")
            tableMapping.ColumnMappings.Add("Pedir_Motivo_Abonos", "Pedir_Motivo_Abonos")
            tableMapping.ColumnMappings.Add("Pedir_Motivo_Anulaciones", "Pedir_Motivo_Anulaciones")
            tableMapping.ColumnMappings.Add("Empleados_Solo_Con_Dispositivo", "Empleados_Solo_Con_Dispositivo")
            tableMapping.ColumnMappings.Add("Numeracion_Vales", "Numeracion_Vales")
            tableMapping.ColumnMappings.Add("Diseno_Vales", "Diseno_Vales")
            tableMapping.ColumnMappings.Add("Serie_Albaranes", "Serie_Albaranes")
            tableMapping.ColumnMappings.Add("Ticket_Regalo_Tda", "Ticket_Regalo_Tda")
            tableMapping.ColumnMappings.Add("Nombre_Precio1", "Nombre_Precio1")
            tableMapping.ColumnMappings.Add("Nombre_Precio2", "Nombre_Precio2")
            tableMapping.ColumnMappings.Add("Nombre_Precio3", "Nombre_Precio3")
            tableMapping.ColumnMappings.Add("Nombre_Precio4", "Nombre_Precio4")
            tableMapping.ColumnMappings.Add("Nombre_Precio5", "Nombre_Precio5")
            tableMapping.ColumnMappings.Add("Motivo_Regularizacion", "Motivo_Regularizacion")
            tableMapping.ColumnMappings.Add("ServidorSQLCAT", "ServidorSQLCAT")
            tableMapping.ColumnMappings.Add("OpcionesAvanCAT", "OpcionesAvanCAT")
            tableMapping.ColumnMappings.Add("InstanciaSQLCAT", "InstanciaSQLCAT")
            tableMapping.ColumnMappings.Add("UsuarioCAT", "UsuarioCAT")
            tableMapping.ColumnMappings.Add("PasswordCAT", "PasswordCAT")
            tableMapping.ColumnMappings.Add("ServidorSQLTAC", "ServidorSQLTAC")
            tableMapping.ColumnMappings.Add("OpcionesAvanTAC", "OpcionesAvanTAC")
            tableMapping.ColumnMappings.Add("InstanciaSQLTAC", "InstanciaSQLTAC")
            tableMapping.ColumnMappings.Add("UsuarioTAC", "UsuarioTAC")
            tableMapping.ColumnMappings.Add("PasswordTAC", "PasswordTAC")
            tableMapping.ColumnMappings.Add("VisualizacionDisplayPeso", "VisualizacionDisplayPeso")
            tableMapping.ColumnMappings.Add("Codigo_Segunda_Pantalla", "Codigo_Segunda_Pantalla")
            tableMapping.ColumnMappings.Add("Modo_Balanza", "Modo_Balanza")
            tableMapping.ColumnMappings.Add("Mantener_PrecioManual_Barra", "Mantener_PrecioManual_Barra")
            tableMapping.ColumnMappings.Add("Mantener_PrecioManual_Salon", "Mantener_PrecioManual_Salon")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Entradas", "Tipo_Precio_Entradas")
            tableMapping.ColumnMappings.Add("Disenyo_Entradas", "Disenyo_Entradas")
            tableMapping.ColumnMappings.Add("Disenyo_Consumicion", "Disenyo_Consumicion")
            tableMapping.ColumnMappings.Add("Entradas_Para_Todos_Terminales", "Entradas_Para_Todos_Terminales")
            tableMapping.ColumnMappings.Add("Lunes_HoraInicial", "Lunes_HoraInicial")
            tableMapping.ColumnMappings.Add("Lunes_horaFinal", "Lunes_horaFinal")
            tableMapping.ColumnMappings.Add("Martes_HoraInicial", "Martes_HoraInicial")
            tableMapping.ColumnMappings.Add("Martes_HoraFinal", "Martes_HoraFinal")
            tableMapping.ColumnMappings.Add("Miercoles_HoraInicial", "Miercoles_HoraInicial")
            tableMapping.ColumnMappings.Add("Miercoles_HoraFinal", "Miercoles_HoraFinal")
            tableMapping.ColumnMappings.Add("Jueves_HoraInicial", "Jueves_HoraInicial")
            tableMapping.ColumnMappings.Add("Jueves_HoraFinal", "Jueves_HoraFinal")
            tableMapping.ColumnMappings.Add("Viernes_HoraInicial", "Viernes_HoraInicial")
            tableMapping.ColumnMappings.Add("Viernes_HoraFinal", "Viernes_HoraFinal")
            tableMapping.ColumnMappings.Add("Sabado_HoraInicial", "Sabado_HoraInicial")
            tableMapping.ColumnMappings.Add("Sabado_HoraFinal", "Sabado_HoraFinal")
            tableMapping.ColumnMappings.Add("Domingo_HoraInicial", "Domingo_HoraInicial")
            tableMapping.ColumnMappings.Add("Domingo_HoraFinal", "Domingo_HoraFinal")
            tableMapping.ColumnMappings.Add("Enviar_Recaudacion_PorEmail_AlCierre", "Enviar_Recaudacion_PorEmail_AlCierre")
            tableMapping.ColumnMappings.Add("Codigo_Config_Email", "Codigo_Config_Email")
            tableMapping.ColumnMappings.Add("Email_Destinatario", "Email_Destinatario")
            tableMapping.ColumnMappings.Add("Texto_Consumicion", "Texto_Consumicion")
            tableMapping.ColumnMappings.Add("Diseno_Guardarropa", "Diseno_Guardarropa")
            tableMapping.ColumnMappings.Add("Tipo_Impresion_Informes", "Tipo_Impresion_Informes")
            tableMapping.ColumnMappings.Add("Opcion_PuestaACero_Perchas", "Opcion_PuestaACero_Perchas")
            tableMapping.ColumnMappings.Add("Opcion_PuestaACero_Consumiciones", "Opcion_PuestaACero_Consumiciones")
            tableMapping.ColumnMappings.Add("Repartidor_PorDefecto", "Repartidor_PorDefecto")
            tableMapping.ColumnMappings.Add("Diseno_Bonos", "Diseno_Bonos")
            tableMapping.ColumnMappings.Add("Peticion_FPEnTicketsSDO", "Peticion_FPEnTicketsSDO")
            tableMapping.ColumnMappings.Add("Numero_Max_Repeticiones_Justificantes", "Numero_Max_Repeticiones_Justificantes")
            tableMapping.ColumnMappings.Add("Diseno_ChequeRegalo", "Diseno_ChequeRegalo")
            tableMapping.ColumnMappings.Add("DevoluIVA", "DevoluIVA")
            tableMapping.ColumnMappings.Add("Impresora_Pedidos_Almacen", "Impresora_Pedidos_Almacen")
            tableMapping.ColumnMappings.Add("Forzar_Cliente_Empleado", "Forzar_Cliente_Empleado")
            tableMapping.ColumnMappings.Add("Terminal_Bloqueado", "Terminal_Bloqueado")
            tableMapping.ColumnMappings.Add("Motivo_Bloqueo", "Motivo_Bloqueo")
            tableMapping.ColumnMappings.Add("AvisarSiClienteConTicketsPendientes", "AvisarSiClienteConTicketsPendientes")
            tableMapping.ColumnMappings.Add("Impresora_DocumentosGestion", "Impresora_DocumentosGestion")
            tableMapping.ColumnMappings.Add("BorrarDisplayDespuesDeTicket", "BorrarDisplayDespuesDeTicket")
            tableMapping.ColumnMappings.Add("Opcion_AnularApuntesCaja", "Opcion_AnularApuntesCaja")
            tableMapping.ColumnMappings.Add("Imp_Aux_GenerarCambioAlModificarUnidades", "Imp_Aux_GenerarCambioAlModificarUnidades")
            tableMapping.ColumnMappings.Add("Pedir_Motivo_Invitaciones", "Pedir_Motivo_Invitaciones")
            tableMapping.ColumnMappings.Add("TerminalMasterCaja", "TerminalMasterCaja")
            tableMapping.ColumnMappings.Add("Vending_TipoCierre", "Vending_TipoCierre")
            tableMapping.ColumnMappings.Add("Vending_HoraCierreAutomatico", "Vending_HoraCierreAutomatico")
            tableMapping.ColumnMappings.Add("Perfil_SuTurno", "Perfil_SuTurno")
            tableMapping.ColumnMappings.Add("Diseno_Encargos", "Diseno_Encargos")
            tableMapping.ColumnMappings.Add("Esperar_Avisos_Jalsavelnda", "Esperar_Avisos_Jalsavelnda")
            tableMapping.ColumnMappings.Add("Diseno_Avisos_Cocina", "Diseno_Avisos_Cocina")
            tableMapping.ColumnMappings.Add("Enviar_Datos_Comunicaciones_Cierre_Turno", "Enviar_Datos_Comunicaciones_Cierre_Turno")
            tableMapping.ColumnMappings.Add("Enviar_Datos_Red_Cierre_Turno", "Enviar_Datos_Red_Cierre_Turno")
            tableMapping.ColumnMappings.Add("Salon_Utilizable1", "Salon_Utilizable1")
            tableMapping.ColumnMappings.Add("Salon_Utilizable2", "Salon_Utilizable2")
            tableMapping.ColumnMappings.Add("Salon_Utilizable3", "Salon_Utilizable3")
            tableMapping.ColumnMappings.Add("Salon_Utilizable4", "Salon_Utilizable4")
            tableMapping.ColumnMappings.Add("Salon_Utilizable5", "Salon_Utilizable5")
            tableMapping.ColumnMappings.Add("Trabajar_ConTodosLosSalones", "Trabajar_ConTodosLosSalones")
            tableMapping.ColumnMappings.Add("Multiseleccion_Lineas", "Multiseleccion_Lineas")
            tableMapping.ColumnMappings.Add("ImpAux_Imprimir_Aviso_Traspaso", "ImpAux_Imprimir_Aviso_Traspaso")
            tableMapping.ColumnMappings.Add("ImpAux_Diseno_Aviso_Traspaso", "ImpAux_Diseno_Aviso_Traspaso")
            tableMapping.ColumnMappings.Add("Perfil_ColoresTPV", "Perfil_ColoresTPV")
            tableMapping.ColumnMappings.Add("VisualizarOpcion_EnviosEmail", "VisualizarOpcion_EnviosEmail")
            tableMapping.ColumnMappings.Add("Obligatorio_EntrarComensales", "Obligatorio_EntrarComensales")
            tableMapping.ColumnMappings.Add("TipoOrdenacion_Empleados", "TipoOrdenacion_Empleados")
            tableMapping.ColumnMappings.Add("Pedir_Motivo_AnulacionesComprobante", "Pedir_Motivo_AnulacionesComprobante")
            tableMapping.ColumnMappings.Add("Pedir_Motivo_AnulacionesCocina", "Pedir_Motivo_AnulacionesCocina")
            tableMapping.ColumnMappings.Add("ImpAux_Imprimir_BaseFF", "ImpAux_Imprimir_BaseFF")
            tableMapping.ColumnMappings.Add("TipoOrdenacion_ImpAux", "TipoOrdenacion_ImpAux")
            tableMapping.ColumnMappings.Add("Almacen_Salida_Comandas_Externas", "Almacen_Salida_Comandas_Externas")
            tableMapping.ColumnMappings.Add("Pedir_Cod_Informativo", "Pedir_Cod_Informativo")
            tableMapping.ColumnMappings.Add("Asignar_CPCli_A_CodInformativo", "Asignar_CPCli_A_CodInformativo")
            tableMapping.ColumnMappings.Add("Cerrar_Sin_Imprimir", "Cerrar_Sin_Imprimir")
            tableMapping.ColumnMappings.Add("ConCliente_PermitirFacSim", "ConCliente_PermitirFacSim")
            tableMapping.ColumnMappings.Add("ConCliente_PermitirAlbaran", "ConCliente_PermitirAlbaran")
            tableMapping.ColumnMappings.Add("ConCliente_PermitirFacAlbaran", "ConCliente_PermitirFacAlbaran")
            tableMapping.ColumnMappings.Add("NumDias_AbrirCaja", "NumDias_AbrirCaja")
            tableMapping.ColumnMappings.Add("BloquearAperturaSiDiasSuperiores", "BloquearAperturaSiDiasSuperiores")
            tableMapping.ColumnMappings.Add("ImpAux_TipoRecepcionAvisosMonitor", "ImpAux_TipoRecepcionAvisosMonitor")
            tableMapping.ColumnMappings.Add("MonitorDeEntrega_Activo", "MonitorDeEntrega_Activo")
            tableMapping.ColumnMappings.Add("Direccion_MonitorDeEntrega", "Direccion_MonitorDeEntrega")
            tableMapping.ColumnMappings.Add("AvisoBarra_MonitorDeEntrega", "AvisoBarra_MonitorDeEntrega")
            tableMapping.ColumnMappings.Add("AvisoMesas_MonitorDeEntrega", "AvisoMesas_MonitorDeEntrega")
            tableMapping.ColumnMappings.Add("FormaPago_ParaErrores", "FormaPago_ParaErrores")
            tableMapping.ColumnMappings.Add("OpcionParaCerrarAlCobrar", "OpcionParaCerrarAlCobrar")
            tableMapping.ColumnMappings.Add("AbrirCajonDespuesDeCerrar", "AbrirCajonDespuesDeCerrar")
            tableMapping.ColumnMappings.Add("PuertoSQLCAT", "PuertoSQLCAT")
            tableMapping.ColumnMappings.Add("TipoConexionSQLCAT", "TipoConexionSQLCAT")
            tableMapping.ColumnMappings.Add("PuertoSQLTAC", "PuertoSQLTAC")
            tableMapping.ColumnMappings.Add("TipoConexionSQLTAC", "TipoConexionSQLTAC")
            tableMapping.ColumnMappings.Add("DesactivarPagoDirectoConsumoPersonal", "DesactivarPagoDirectoConsumoPersonal")
            tableMapping.ColumnMappings.Add("No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", "No_Cerrar_Turno_Si_Tickets_SDO_Pendientes")
            tableMapping.ColumnMappings.Add("No_Cerrar_Dia_Si_Mesa_Con_Saldo", "No_Cerrar_Dia_Si_Mesa_Con_Saldo")
            tableMapping.ColumnMappings.Add("No_Cerrar_Dias_Si_Tickets_Aparcados", "No_Cerrar_Dias_Si_Tickets_Aparcados")
            tableMapping.ColumnMappings.Add("No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", "No_Cerrar_Dia_Si_Tickets_SDO_Pendientes")
            tableMapping.ColumnMappings.Add("VisualizarEtiquetaComprobanteEnTpv", "VisualizarEtiquetaComprobanteEnTpv")
            tableMapping.ColumnMappings.Add("ImpAux_PresupuestosTpv", "ImpAux_PresupuestosTpv")
            tableMapping.ColumnMappings.Add("Diseno_PresupuestosTpv", "Diseno_PresupuestosTpv")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Terminales] WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @Original_Descripcion) AND ([Codigo_Local] = @Original_Codigo_Local) AND ([Almacen_Salida] = @Original_Almacen_Salida) AND ([Codigo_Comunicaciones] = @Original_Codigo_Comunicaciones) AND ([Codigo_TerminalComunicaciones] = @Original_Codigo_TerminalComunicaciones) AND ([Direccion_Mail_Propio] = @Original_Direccion_Mail_Propio) AND ([Impresora_Comprobante_Tic_Aparc] = @Original_Impresora_Comprobante_Tic_Aparc) AND ([Diseno_Comprobante_Tic_Aparc] = @Original_Diseno_Comprobante_Tic_Aparc) AND ([Forma_Pago1] = @Original_Forma_Pago1) AND ([Forma_Pago2] = @Original_Forma_Pago2) AND ([Forma_Pago3] = @Original_Forma_Pago3) AND ([Forma_Pago4] = @Original_Forma_Pago4) AND ([Forma_Pago5] = @Original_Forma_Pago5) AND ([Forma_Pago6] = @Original_Forma_Pago6) AND ([Forma_Pago7] = @Original_Forma_Pago7) AND ([Forma_Pago8] = @Original_Forma_Pago8) AND ([Forma_Pago9] = @Original_Forma_Pago9) AND ([Forma_Pago10] = @Original_Forma_Pago10) AND ([Impresora_Cajon] = @Original_Impresora_Cajon) AND ([Impresora_Informes] = @Original_Impresora_Informes) AND ([Impresora_Display] = @Original_Impresora_Display) AND ([Perfil_Plus] = @Original_Perfil_Plus) AND ([Descuento] = @Original_Descuento) AND ([Tipo_Precio_Personal] = @Original_Tipo_Precio_Personal) AND ([Camarero_Defecto] = @Original_Camarero_Defecto) AND ([Salon_Defecto] = @Original_Salon_Defecto) AND ([MaxiPantalla_Defecto] = @Original_MaxiPantalla_Defecto) AND ([Desactivar_Combinado_Auto] = @Original_Desactivar_Combinado_Auto) AND ([NoDesactivar_Combinado_AL_Cerrar_Ticket] = @Original_NoDesactivar_Combinado_AL_Cerrar_Ticket) AND ([Visualizar_Camarero_Comanda] = @Original_Visualizar_Camarero_Comanda) AND ([Visualizar_Nivel_Comandas] = @Original_Visualizar_Nivel_Comandas) AND ([CamarerosTerminal_CamarerosGeneral] = @Original_CamarerosTerminal_CamarerosGeneral) AND ([Sistema_Acsesos] = @Original_Sistema_Acsesos) AND ([Pago_Directo] = @Original_Pago_Directo) AND ([Empleado_Grafico] = @Original_Empleado_Grafico) AND ([Imp_Aviso_Caja1] = @Original_Imp_Aviso_Caja1) AND ([Imp_Aviso_Caja2] = @Original_Imp_Aviso_Caja2) AND ([Imp_Aviso_Caja3] = @Original_Imp_Aviso_Caja3) AND ([Mejor_Precio_Cliente] = @Original_Mejor_Precio_Cliente) AND ([Pedir_Comensales] = @Original_Pedir_Comensales) AND ([Cantidad_Sola] = @Original_Cantidad_Sola) AND ([Aparca_Tic_Empleado] = @Original_Aparca_Tic_Empleado) AND ([Coment_Tic_Aparcados] = @Original_Coment_Tic_Aparcados) AND ([Imprimir_Comprobante_Aparcar] = @Original_Imprimir_Comprobante_Aparcar) AND ([Activar_Menus_Auto] = @Original_Activar_Menus_Auto) AND ([Activar_FastFood_Auto] = @Original_Activar_FastFood_Auto) AND ([Enviar_Recaudacion_Cierre_Dia] = @Original_Enviar_Recaudacion_Cierre_Dia) AND ([Exportar_Datos_Cierre_Dia] = @Original_Exportar_Datos_Cierre_Dia) AND ([Codigo_Plantilla_Export_Datos] = @Original_Codigo_Plantilla_Export_Datos) AND ([Comentario_Repeticiones_TicFac] = @Original_Comentario_Repeticiones_TicFac) AND ([Numero_Max_Repeticiones_TicFac] = @Original_Numero_Max_Repeticiones_TicFac) AND ([Texto_Emision_Comprobante] = @Original_Texto_Emision_Comprobante) AND ([Texto_Display_Linea_Inicial1] = @Original_Texto_Display_Linea_Inicial1) AND ([Texto_Display_Linea_Inicial2] = @Original_Texto_Display_Linea_Inicial2) AND ([Texto_Display_Cortesia_Linea1] = @Original_Texto_Display_Cortesia_Linea1) AND ([Texto_Display_Cortesia_Linea2] = @Original_Texto_Display_Cortesia_Linea2) AND ([Texto_Display_Linea_Final1] = @Original_Texto_Display_Linea_Final1) AND ([Texto_Display_Linea_Final2] = @Original_Texto_Display_Linea_Final2) AND ([Tiempo_Display_Mensaje_Cortesia] = @Original_Tiempo_Display_Mensaje_Cortesia) AND ([Activar_Fondo_Espera] = @Original_Activar_Fondo_Espera) AND ([Fondo_Espera_Salon_Imagen] = @Original_Fondo_Espera_Salon_Imagen) AND ([Fondo_Espera_Tiempo_Activacion] = @Original_Fondo_Espera_Tiempo_Activacion) AND ([Fondo_Espera_Ruta_Imagen] = @Original_Fondo_Espera_Ruta_Imagen) AND ([Tiempo_Bloqueo_Automatico] = @Original_Tiempo_Bloqueo_Automatico) AND ([Password_Bloqueo] = @Original_Password_Bloqueo) AND ([Activar_Segunda_Pantalla] = @Original_Activar_Segunda_Pantalla) AND ([Imprimir_Ticket] = @Original_Imprimir_Ticket) AND ([Impresora_Auxiliar] = @Original_Impresora_Auxiliar) AND ([Impresion_Cocina_En_Todas_Las_Impresoras] = @Original_Impresion_Cocina_En_Todas_Las_Impresoras) AND ([Imp_Aux_AgruparPLUS] = @Original_Imp_Aux_AgruparPLUS) AND ([Destacar_Articulos_En_Cocina] = @Original_Destacar_Articulos_En_Cocina) AND ([Recuperar_Empleado_Ultima_Linea] = @Original_Recuperar_Empleado_Ultima_Linea) AND ([No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_No_Permitir_Cambio_Empleado_Por_Operacion) AND ([Control_Empleados] = @Original_Control_Empleados) AND ([Entrada_Deposito] = @Original_Entrada_Deposito) AND ([No_Cerrar_Turno_Si_Mesa_Con_Saldo] = @Original_No_Cerrar_Turno_Si_Mesa_Con_Saldo) AND ([No_Cerrar_Turno_Si_Tickets_Aparcados] = @Original_No_Cerrar_Turno_Si_Tickets_Aparcados) AND ([Informes_Nombre_Empresa] = @Original_Informes_Nombre_Empresa) AND ([Informes_Direccion] = @Original_Informes_Direccion) AND ([Informes_Poblacion] = @Original_Informes_Poblacion) AND ([Informes_Nif] = @Original_Informes_Nif) AND ([Activar_HoraFeliz] = @Original_Activar_HoraFeliz) AND ([Activar_Diseno_Barra] = @Original_Activar_Diseno_Barra) AND ([Diseno_Barra] = @Original_Diseno_Barra) AND ([Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy] = @Original_Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy) AND ([Utilizar_Conf_ImpAux_DeSalones_Para_Handys] = @Original_Utilizar_Conf_ImpAux_DeSalones_Para_Handys) AND ([AlRecuperar_TicAparcado] = @Original_AlRecuperar_TicAparcado) AND ([Referencia_TicAparcado] = @Original_Referencia_TicAparcado) AND ([Actualizar_Almacen_En_Cierre] = @Original_Actualizar_Almacen_En_Cierre) AND ([Apagar_Ordenador] = @Original_Apagar_Ordenador) AND ([Enviar_Datos_Por_Red_AlCierre] = @Original_Enviar_Datos_Por_Red_AlCierre) AND ([Codigo_Plantilla_Red] = @Original_Codigo_Plantilla_Red) AND ([Enviar_Datos_Comunicaciones_Cierre] = @Original_Enviar_Datos_Comunicaciones_Cierre) AND ([Codigo_Plantilla_Com] = @Original_Codigo_Plantilla_Com) AND ([No_Enviar_Roturas_Generar_Fichero] = @Original_No_Enviar_Roturas_Generar_Fichero) AND ([Informes_Codigo_Desc] = @Original_Informes_Codigo_Desc) AND ([Hora_Informes] = @Original_Hora_Informes) AND ([Numeracion_Informes] = @Original_Numeracion_Informes) AND ([Con_Suplementos] = @Original_Con_Suplementos) AND ([Con_Dto_Linea] = @Original_Con_Dto_Linea) AND ([Peticion_Cambio] = @Original_Peticion_Cambio) AND ([Tipo_Agrupacion] = @Original_Tipo_Agrupacion) AND ([Depar_Defecto_Suplementos] = @Original_Depar_Defecto_Suplementos) AND ([Tipo_Precio_Regalo] = @Original_Tipo_Precio_Regalo) AND ([OmitirPrecio_ActivarDosxUno] = @Original_OmitirPrecio_ActivarDosxUno) AND ([Tipo_Precio_SDO] = @Original_Tipo_Precio_SDO) AND ([Forma_Pago_Directo_Tarjeta] = @Original_Forma_Pago_Directo_Tarjeta) AND ([Peticion_Cambio_Mesas] = @Original_Peticion_Cambio_Mesas) AND ([Pedir_Motivo_Abonos] = @Original_Pedir_Motivo_Abonos) AND ([Pedir_Motivo_Anulaciones] = @Original_Pedir_Motivo_Anulaciones) AND ([Empleados_Solo_Con_Dispositivo] = @Original_Empleados_Solo_Con_Dispositivo) AND ([Numeracion_Vales] = @Original_Numeracion_Vales) AND ([Diseno_Vales] = @Original_Diseno_Vales) AND ([Serie_Albaranes] = @Original_Serie_Albaranes) AND ([Ticket_Regalo_Tda] = @Original_Ticket_Regalo_Tda) AND ([Nombre_Precio1] = @Original_Nombre_Precio1) AND ([Nombre_Precio2] = @Original_Nombre_Precio2) AND ([Nombre_Precio3] = @Original_Nombre_Precio3) AND ([Nombre_Precio4] = @Original_Nombre_Precio4) AND ([Nombre_Precio5] = @Original_Nombre_Precio5) AND ([Motivo_Regularizacion] = @Original_Motivo_Regularizacion) AND ([ServidorSQLCAT] = @Original_ServidorSQLCAT) AND ([OpcionesAvanCAT] = @Original_OpcionesAvanCAT) AND ([InstanciaSQLCAT] = @Original_InstanciaSQLCAT) AND ([UsuarioCAT] = @Original_UsuarioCAT) AND ([PasswordCAT] = @Original_PasswordCAT) AND ([ServidorSQLTAC] = @Original_ServidorSQLTAC) AND ([OpcionesAvanTAC] = @Original_OpcionesAvanTAC) AND ([InstanciaSQLTAC] = @Original_InstanciaSQLTAC) AND ([UsuarioTAC] = @Original_UsuarioTAC) AND ([PasswordTAC] = @Original_PasswordTAC) AND ([VisualizacionDisplayPeso] = @Original_VisualizacionDisplayPeso) AND ([Codigo_Segunda_Pantalla] = @Original_Codigo_Segunda_Pantalla) AND ([Modo_Balanza] = @Original_Modo_Balanza) AND ([Mantener_PrecioManual_Barra] = @Original_Mantener_PrecioManual_Barra) AND ([Mantener_PrecioManual_Salon] = @Original_Mantener_PrecioManual_Salon) AND ([Tipo_Precio_Entradas] = @Original_Tipo_Precio_Entradas) AND ([Disenyo_Entradas] = @Original_Disenyo_Entradas) AND ([Disenyo_Consumicion] = @Original_Disenyo_Consumicion) AND ([Entradas_Para_Todos_Terminales] = @Original_Entradas_Para_Todos_Terminales) AND ([Lunes_HoraInicial] = @Original_Lunes_HoraInicial) AND ([Lunes_horaFinal] = @Original_Lunes_horaFinal) AND ([Martes_HoraInicial] = @Original_Martes_HoraInicial) AND ([Martes_HoraFinal] = @Original_Martes_HoraFinal) AND ([Miercoles_HoraInicial] = @Original_Miercoles_HoraInicial) AND ([Miercoles_HoraFinal] = @Original_Miercoles_HoraFinal) AND ([Jueves_HoraInicial] = @Original_Jueves_HoraInicial) AND ([Jueves_HoraFinal] = @Original_Jueves_HoraFinal) AND ([Viernes_HoraInicial] = @Original_Viernes_HoraInicial) AND ([Viernes_HoraFinal] = @Original_Viernes_HoraFinal) AND ([Sabado_HoraInicial] = @Original_Sabado_HoraInicial) AND ([Sabado_HoraFinal] = @Original_Sabado_HoraFinal) AND ([Domingo_HoraInicial] = @Original_Domingo_HoraInicial) AND ([Domingo_HoraFinal] = @Original_Domingo_HoraFinal) AND ([Enviar_Recaudacion_PorEmail_AlCierre] = @Original_Enviar_Recaudacion_PorEmail_AlCierre) AND ([Codigo_Config_Email] = @Original_Codigo_Config_Email) AND ([Email_Destinatario] = @Original_Email_Destinatario) AND ([Texto_Consumicion] = @Original_Texto_Consumicion) AND ([Diseno_Guardarropa] = @Original_Diseno_Guardarropa) AND ([Tipo_Impresion_Informes] = @Original_Tipo_Impresion_Informes) AND ([Opcion_PuestaACero_Perchas] = @Original_Opcion_PuestaACero_Perchas) AND ([Opcion_PuestaACero_Consumiciones] = @Original_Opcion_PuestaACero_Consumiciones) AND ([Repartidor_PorDefecto] = @Original_Repartidor_PorDefecto) AND ([Diseno_Bonos] = @Original_Diseno_Bonos) AND ([Peticion_FPEnTicketsSDO] = @Original_Peticion_FPEnTicketsSDO) AND ([Numero_Max_Repeticiones_Justificantes] = @Original_Numero_Max_Repeticiones_Justificantes) AND ([Diseno_ChequeRegalo] = @Original_Diseno_ChequeRegalo) AND ([DevoluIVA] = @Original_DevoluIVA) AND ([Impresora_Pedidos_Almacen] = @Original_Impresora_Pedidos_Almacen) AND ([Forzar_Cliente_Empleado] = @Original_Forzar_Cliente_Empleado) AND ([Terminal_Bloqueado] = @Original_Terminal_Bloqueado) AND ([Motivo_Bloqueo] = @Original_Motivo_Bloqueo) AND ([AvisarSiClienteConTicketsPendientes] = @Original_AvisarSiClienteConTicketsPendientes) AND ([Impresora_DocumentosGestion] = @Original_Impresora_DocumentosGestion) AND ([BorrarDisplayDespuesDeTicket] = @Original_BorrarDisplayDespuesDeTicket) AND ([Opcion_AnularApuntesCaja] = @Original_Opcion_AnularApuntesCaja) AND ([Imp_Aux_GenerarCambioAlModificarUnidades] = @Original_Imp_Aux_GenerarCambioAlModificarUnidades) AND ([Pedir_Motivo_Invitaciones] = @Original_Pedir_Motivo_Invitaciones) AND ([TerminalMasterCaja] = @Original_TerminalMasterCaja) AND ([Vending_TipoCierre] = @Original_Vending_TipoCierre) AND ([Vending_HoraCierreAutomatico] = @Original_Vending_HoraCierreAutomatico) AND ([Perfil_SuTurno] = @Original_Perfil_SuTurno) AND ([Diseno_Encargos] = @Original_Diseno_Encargos) AND ([Esperar_Avisos_Jalsavelnda] = @Original_Esperar_Avisos_Jalsavelnda) AND ([Diseno_Avisos_Cocina] = @Original_Diseno_Avisos_Cocina) AND ([Enviar_Datos_Comunicaciones_Cierre_Turno] = @Original_Enviar_Datos_Comunicaciones_Cierre_Turno) AND ([Enviar_Datos_Red_Cierre_Turno] = @Original_Enviar_Datos_Red_Cierre_Turno) AND ([Salon_Utilizable1] = @Original_Salon_Utilizable1) AND ([Salon_Utilizable2] = @Original_Salon_Utilizable2) AND ([Salon_Utilizable3] = @Original_Salon_Utilizable3) AND ([Salon_Utilizable4] = @Original_Salon_Utilizable4) AND ([Salon_Utilizable5] = @Original_Salon_Utilizable5) AND ([Trabajar_ConTodosLosSalones] = @Original_Trabajar_ConTodosLosSalones) AND ([Multiseleccion_Lineas] = @Original_Multiseleccion_Lineas) AND ([ImpAux_Imprimir_Aviso_Traspaso] = @Original_ImpAux_Imprimir_Aviso_Traspaso) AND ([ImpAux_Diseno_Aviso_Traspaso] = @Original_ImpAux_Diseno_Aviso_Traspaso) AND ([Perfil_ColoresTPV] = @Original_Perfil_ColoresTPV) AND ([VisualizarOpcion_EnviosEmail] = @Original_VisualizarOpcion_EnviosEmail) AND ([Obligatorio_EntrarComensales] = @Original_Obligatorio_EntrarComensales) AND ([TipoOrdenacion_Empleados] = @Original_TipoOrdenacion_Empleados) AND ([Pedir_Motivo_AnulacionesComprobante] = @Original_Pedir_Motivo_AnulacionesComprobante) AND ([Pedir_Motivo_AnulacionesCocina] = @Original_Pedir_Motivo_AnulacionesCocina) AND ([ImpAux_Imprimir_BaseFF] = @Original_ImpAux_Imprimir_BaseFF) AND ([TipoOrdenacion_ImpAux] = @Original_TipoOrdenacion_ImpAux) AND ([Almacen_Salida_Comandas_Externas] = @Original_Almacen_Salida_Comandas_Externas) AND ([Pedir_Cod_Informativo] = @Original_Pedir_Cod_Informativo) AND ([Asignar_CPCli_A_CodInformativo] = @Original_Asignar_CPCli_A_CodInformativo) AND ([Cerrar_Sin_Imprimir] = @Original_Cerrar_Sin_Imprimir) AND ([ConCliente_PermitirFacSim] = @Original_ConCliente_PermitirFacSim) AND ([ConCliente_PermitirAlbaran] = @Original_ConCliente_PermitirAlbaran) AND ([ConCliente_PermitirFacAlbaran] = @Original_ConCliente_PermitirFacAlbaran) AND ([NumDias_AbrirCaja] = @Original_NumDias_AbrirCaja) AND ([BloquearAperturaSiDiasSuperiores] = @Original_BloquearAperturaSiDiasSuperiores) AND ([ImpAux_TipoRecepcionAvisosMonitor] = @Original_ImpAux_TipoRecepcionAvisosMonitor) AND ([MonitorDeEntrega_Activo] = @Original_MonitorDeEntrega_Activo) AND ([Direccion_MonitorDeEntrega] = @Original_Direccion_MonitorDeEntrega) AND ([AvisoBarra_MonitorDeEntrega] = @Original_AvisoBarra_MonitorDeEntrega) AND ([AvisoMesas_MonitorDeEntrega] = @Original_AvisoMesas_MonitorDeEntrega) AND ([FormaPago_ParaErrores] = @Original_FormaPago_ParaErrores) AND ([OpcionParaCerrarAlCobrar] = @Original_OpcionParaCerrarAlCobrar) AND ([AbrirCajonDespuesDeCerrar] = @Original_AbrirCajonDespuesDeCerrar) AND ([PuertoSQLCAT] = @Original_PuertoSQLCAT) AND ([TipoConexionSQLCAT] = @Original_TipoConexionSQLCAT) AND ([PuertoSQLTAC] = @Original_PuertoSQLTAC) AND ([TipoConexionSQLTAC] = @Original_TipoConexionSQLTAC) AND ([DesactivarPagoDirectoConsumoPersonal] = @Original_DesactivarPagoDirectoConsumoPersonal) AND ([No_Cerrar_Turno_Si_Tickets_SDO_Pendientes] = @Original_No_Cerrar_Turno_Si_Tickets_SDO_Pendientes) AND ([No_Cerrar_Dia_Si_Mesa_Con_Saldo] = @Original_No_Cerrar_Dia_Si_Mesa_Con_Saldo) AND ([No_Cerrar_Dias_Si_Tickets_Aparcados] = @Original_No_Cerrar_Dias_Si_Tickets_Aparcados) AND ([No_Cerrar_Dia_Si_Tickets_SDO_Pendientes] = @Original_No_Cerrar_Dia_Si_Tickets_SDO_Pendientes) AND ([VisualizarEtiquetaComprobanteEnTpv] = @Original_VisualizarEtiquetaComprobanteEnTpv) AND ([ImpAux_PresupuestosTpv] = @Original_ImpAux_PresupuestosTpv) AND ([Diseno_PresupuestosTpv] = @Original_Diseno_PresupuestosTpv))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Local", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Local", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen_Salida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Almacen_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Comunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_TerminalComunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_TerminalComunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Mail_Propio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Mail_Propio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Comprobante_Tic_Aparc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Comprobante_Tic_Aparc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Comprobante_Tic_Aparc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobante_Tic_Aparc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Display", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Personal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MaxiPantalla_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaxiPantalla_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desactivar_Combinado_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desactivar_Combinado_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoDesactivar_Combinado_AL_Cerrar_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDesactivar_Combinado_AL_Cerrar_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Camarero_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Camarero_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CamarerosTerminal_CamarerosGeneral", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CamarerosTerminal_CamarerosGeneral", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sistema_Acsesos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sistema_Acsesos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Grafico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aviso_Caja1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aviso_Caja2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aviso_Caja3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mejor_Precio_Cliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mejor_Precio_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Sola", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Sola", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aparca_Tic_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aparca_Tic_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coment_Tic_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coment_Tic_Aparcados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imprimir_Comprobante_Aparcar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imprimir_Comprobante_Aparcar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Menus_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Menus_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_FastFood_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_FastFood_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Recaudacion_Cierre_Dia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Recaudacion_Cierre_Dia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Exportar_Datos_Cierre_Dia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportar_Datos_Cierre_Dia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Plantilla_Export_Datos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Export_Datos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Repeticiones_TicFac", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Repeticiones_TicFac", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Max_Repeticiones_TicFac", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Max_Repeticiones_TicFac", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Emision_Comprobante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Emision_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Linea_Inicial1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Inicial1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Linea_Inicial2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Inicial2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Cortesia_Linea1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Cortesia_Linea1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Cortesia_Linea2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Cortesia_Linea2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Linea_Final1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Final1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Linea_Final2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Final2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Display_Mensaje_Cortesia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Display_Mensaje_Cortesia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Fondo_Espera", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Fondo_Espera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fondo_Espera_Salon_Imagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Salon_Imagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fondo_Espera_Tiempo_Activacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Tiempo_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fondo_Espera_Ruta_Imagen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Ruta_Imagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Bloqueo_Automatico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Bloqueo_Automatico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password_Bloqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Segunda_Pantalla", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Segunda_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imprimir_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imprimir_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Auxiliar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Auxiliar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresion_Cocina_En_Todas_Las_Impresoras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresion_Cocina_En_Todas_Las_Impresoras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aux_AgruparPLUS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux_AgruparPLUS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Destacar_Articulos_En_Cocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Destacar_Articulos_En_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recuperar_Empleado_Ultima_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recuperar_Empleado_Ultima_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrada_Deposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada_Deposito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Turno_Si_Mesa_Con_Saldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Mesa_Con_Saldo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Turno_Si_Tickets_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Tickets_Aparcados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Nombre_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Nombre_Empresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_HoraFeliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_HoraFeliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Diseno_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Diseno_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Barra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Utilizar_Conf_ImpAux_DeSalones_Para_Handys", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_Conf_ImpAux_DeSalones_Para_Handys", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlRecuperar_TicAparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlRecuperar_TicAparcado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia_TicAparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia_TicAparcado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Actualizar_Almacen_En_Cierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Actualizar_Almacen_En_Cierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apagar_Ordenador", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apagar_Ordenador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Datos_Por_Red_AlCierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Por_Red_AlCierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Plantilla_Red", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Red", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Datos_Comunicaciones_Cierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Comunicaciones_Cierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Plantilla_Com", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Com", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Enviar_Roturas_Generar_Fichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Enviar_Roturas_Generar_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Codigo_Desc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Codigo_Desc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numeracion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numeracion_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Con_Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Con_Dto_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Dto_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_Cambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Agrupacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Agrupacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Depar_Defecto_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depar_Defecto_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OmitirPrecio_ActivarDosxUno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OmitirPrecio_ActivarDosxUno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago_Directo_Tarjeta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago_Directo_Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_Cambio_Mesas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Abonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Anulaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleados_Solo_Con_Dispositivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados_Solo_Con_Dispositivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numeracion_Vales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numeracion_Vales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Vales", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Vales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Albaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ticket_Regalo_Tda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ticket_Regalo_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo_Regularizacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Regularizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorSQLCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSQLCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OpcionesAvanCAT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionesAvanCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InstanciaSQLCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQLCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorSQLTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSQLTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OpcionesAvanTAC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionesAvanTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InstanciaSQLTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQLTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisualizacionDisplayPeso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizacionDisplayPeso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Segunda_Pantalla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Segunda_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Modo_Balanza", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modo_Balanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mantener_PrecioManual_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mantener_PrecioManual_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mantener_PrecioManual_Salon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mantener_PrecioManual_Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Entradas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Entradas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Entradas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Entradas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Consumicion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Consumicion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entradas_Para_Todos_Terminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas_Para_Todos_Terminales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lunes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lunes_horaFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes_horaFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Martes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Martes_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Miercoles_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Miercoles_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Jueves_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Jueves_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Viernes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Viernes_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sabado_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sabado_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Domingo_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Domingo_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Recaudacion_PorEmail_AlCierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Recaudacion_PorEmail_AlCierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Config_Email", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Config_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Destinatario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destinatario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Consumicion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Consumicion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Guardarropa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Guardarropa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Impresion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Impresion_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_PuestaACero_Perchas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_PuestaACero_Perchas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_PuestaACero_Consumiciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_PuestaACero_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Repartidor_PorDefecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repartidor_PorDefecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Bonos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Bonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_FPEnTicketsSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_FPEnTicketsSDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Max_Repeticiones_Justificantes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Max_Repeticiones_Justificantes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_ChequeRegalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_ChequeRegalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DevoluIVA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DevoluIVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Pedidos_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Pedidos_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forzar_Cliente_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forzar_Cliente_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Bloqueado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Bloqueado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Bloqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarSiClienteConTicketsPendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarSiClienteConTicketsPendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_DocumentosGestion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_DocumentosGestion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BorrarDisplayDespuesDeTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BorrarDisplayDespuesDeTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_AnularApuntesCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_AnularApuntesCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aux_GenerarCambioAlModificarUnidades", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux_GenerarCambioAlModificarUnidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Invitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TerminalMasterCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerminalMasterCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vending_TipoCierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending_TipoCierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vending_HoraCierreAutomatico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending_HoraCierreAutomatico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_SuTurno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_SuTurno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Encargos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Encargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Esperar_Avisos_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Esperar_Avisos_Jalsavelnda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Avisos_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Avisos_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Datos_Comunicaciones_Cierre_Turno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Comunicaciones_Cierre_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Datos_Red_Cierre_Turno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Red_Cierre_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trabajar_ConTodosLosSalones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trabajar_ConTodosLosSalones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Multiseleccion_Lineas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Multiseleccion_Lineas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_Imprimir_Aviso_Traspaso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Imprimir_Aviso_Traspaso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_Diseno_Aviso_Traspaso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Diseno_Aviso_Traspaso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_ColoresTPV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_ColoresTPV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisualizarOpcion_EnviosEmail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizarOpcion_EnviosEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoOrdenacion_Empleados", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOrdenacion_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_AnulacionesComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_AnulacionesComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_AnulacionesCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_AnulacionesCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_Imprimir_BaseFF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Imprimir_BaseFF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoOrdenacion_ImpAux", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOrdenacion_ImpAux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen_Salida_Comandas_Externas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Almacen_Salida_Comandas_Externas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Cod_Informativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Cod_Informativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Asignar_CPCli_A_CodInformativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asignar_CPCli_A_CodInformativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cerrar_Sin_Imprimir", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cerrar_Sin_Imprimir", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConCliente_PermitirFacSim", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirFacSim", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConCliente_PermitirAlbaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirAlbaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConCliente_PermitirFacAlbaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirFacAlbaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumDias_AbrirCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumDias_AbrirCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BloquearAperturaSiDiasSuperiores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearAperturaSiDiasSuperiores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_TipoRecepcionAvisosMonitor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_TipoRecepcionAvisosMonitor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MonitorDeEntrega_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MonitorDeEntrega_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_MonitorDeEntrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_MonitorDeEntrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisoBarra_MonitorDeEntrega", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisoBarra_MonitorDeEntrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisoMesas_MonitorDeEntrega", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisoMesas_MonitorDeEntrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago_ParaErrores", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_ParaErrores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OpcionParaCerrarAlCobrar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionParaCerrarAlCobrar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AbrirCajonDespuesDeCerrar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AbrirCajonDespuesDeCerrar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoSQLCAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PuertoSQLCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoConexionSQLCAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexionSQLCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoSQLTAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PuertoSQLTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoConexionSQLTAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexionSQLTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DesactivarPagoDirectoConsumoPersonal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesactivarPagoDirectoConsumoPersonal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Dia_Si_Mesa_Con_Saldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dia_Si_Mesa_Con_Saldo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Dias_Si_Tickets_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dias_Si_Tickets_Aparcados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisualizarEtiquetaComprobanteEnTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizarEtiquetaComprobanteEnTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_PresupuestosTpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_PresupuestosTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_PresupuestosTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_PresupuestosTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Terminales] ([Codigo], [Descripcion], [Codigo_Local], [Almacen_Salida], [Codigo_Comunicaciones], [Codigo_TerminalComunicaciones], [Direccion_Mail_Propio], [Impresora_Comprobante_Tic_Aparc], [Diseno_Comprobante_Tic_Aparc], [Forma_Pago1], [Forma_Pago2], [Forma_Pago3], [Forma_Pago4], [Forma_Pago5], [Forma_Pago6], [Forma_Pago7], [Forma_Pago8], [Forma_Pago9], [Forma_Pago10], [Impresora_Cajon], [Impresora_Informes], [Impresora_Display], [Perfil_Plus], [Descuento], [Tipo_Precio_Personal], [Camarero_Defecto], [Salon_Defecto], [MaxiPantalla_Defecto], [Desactivar_Combinado_Auto], [NoDesactivar_Combinado_AL_Cerrar_Ticket], [Visualizar_Camarero_Comanda], [Visualizar_Nivel_Comandas], [CamarerosTerminal_CamarerosGeneral], [Sistema_Acsesos], [Pago_Directo], [Empleado_Grafico], [Imp_Aviso_Caja1], [Imp_Aviso_Caja2], [Imp_Aviso_Caja3], [Mejor_Precio_Cliente], [Pedir_Comensales], [Cantidad_Sola], [Aparca_Tic_Empleado], [Coment_Tic_Aparcados], [Imprimir_Comprobante_Aparcar], [Activar_Menus_Auto], [Activar_FastFood_Auto], [Enviar_Recaudacion_Cierre_Dia], [Exportar_Datos_Cierre_Dia], [Codigo_Plantilla_Export_Datos], [Comentario_Repeticiones_TicFac], [Numero_Max_Repeticiones_TicFac], [Texto_Emision_Comprobante], [Texto_Display_Linea_Inicial1], [Texto_Display_Linea_Inicial2], [Texto_Display_Cortesia_Linea1], [Texto_Display_Cortesia_Linea2], [Texto_Display_Linea_Final1], [Texto_Display_Linea_Final2], [Tiempo_Display_Mensaje_Cortesia], [Activar_Fondo_Espera], [Fondo_Espera_Salon_Imagen], [Fondo_Espera_Tiempo_Activacion], [Fondo_Espera_Ruta_Imagen], [Tiempo_Bloqueo_Automatico], [Password_Bloqueo], [Activar_Segunda_Pantalla], [Imprimir_Ticket], [Impresora_Auxiliar], [Impresion_Cocina_En_Todas_Las_Impresoras], [Imp_Aux_AgruparPLUS], [Destacar_Articulos_En_Cocina], [Recuperar_Empleado_Ultima_Linea], [No_Permitir_Cambio_Empleado_Por_Operacion], [Control_Empleados], [Entrada_Deposito], [No_Cerrar_Turno_Si_Mesa_Con_Saldo], [No_Cerrar_Turno_Si_Tickets_Aparcados], [Informes_Nombre_Empresa], [Informes_Direccion], [Informes_Poblacion], [Informes_Nif], [Activar_HoraFeliz], [Activar_Diseno_Barra], [Diseno_Barra], [Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy], [Utilizar_Conf_ImpAux_DeSalones_Para_Handys], [AlRecuperar_TicAparcado], [Referencia_TicAparcado], [Actualizar_Almacen_En_Cierre], [Apagar_Ordenador], [Enviar_Datos_Por_Red_AlCierre], [Codigo_Plantilla_Red], [Enviar_Datos_Comunicaciones_Cierre], [Codigo_Plantilla_Com], [No_Enviar_Roturas_Generar_Fichero], [Informes_Codigo_Desc], [Hora_Informes], [Numeracion_Informes], [Con_Suplementos], [Con_Dto_Linea], [Peticion_Cambio], [Tipo_Agrupacion], [Depar_Defecto_Suplementos], [Tipo_Precio_Regalo], [OmitirPrecio_ActivarDosxUno], [Tipo_Precio_SDO], [Forma_Pago_Directo_Tarjeta], [Peticion_Cambio_Mesas], [Pedir_Motivo_Abonos], [Pedir_Motivo_Anulaciones], [Empleados_Solo_Con_Dispositivo], [Numeracion_Vales], [Diseno_Vales], [Serie_Albaranes], [Ticket_Regalo_Tda], [Nombre_Precio1], [Nombre_Precio2], [Nombre_Precio3], [Nombre_Precio4], [Nombre_Precio5], [Motivo_Regularizacion], [ServidorSQLCAT], [OpcionesAvanCAT], [InstanciaSQLCAT], [UsuarioCAT], [PasswordCAT], [ServidorSQLTAC], [OpcionesAvanTAC], [InstanciaSQLTAC], [UsuarioTAC], [PasswordTAC], [VisualizacionDisplayPeso], [Codigo_Segunda_Pantalla], [Modo_Balanza], [Mantener_PrecioManual_Barra], [Mantener_PrecioManual_Salon], [Tipo_Precio_Entradas], [Disenyo_Entradas], [Disenyo_Consumicion], [Entradas_Para_Todos_Terminales], [Lunes_HoraInicial], [Lunes_horaFinal], [Martes_HoraInicial], [Martes_HoraFinal], [Miercoles_HoraInicial], [Miercoles_HoraFinal], [Jueves_HoraInicial], [Jueves_HoraFinal], [Viernes_HoraInicial], [Viernes_HoraFinal], [Sabado_HoraInicial], [Sabado_HoraFinal], [Domingo_HoraInicial], [Domingo_HoraFinal], [Enviar_Recaudacion_PorEmail_AlCierre], [Codigo_Config_Email], [Email_Destinatario], [Texto_Consumicion], [Diseno_Guardarropa], [Tipo_Impresion_Informes], [Opcion_PuestaACero_Perchas], [Opcion_PuestaACero_Consumiciones], [Repartidor_PorDefecto], [Diseno_Bonos], [Peticion_FPEnTicketsSDO], [Numero_Max_Repeticiones_Justificantes], [Diseno_ChequeRegalo], [DevoluIVA], [Impresora_Pedidos_Almacen], [Forzar_Cliente_Empleado], [Terminal_Bloqueado], [Motivo_Bloqueo], [AvisarSiClienteConTicketsPendientes], [Impresora_DocumentosGestion], [BorrarDisplayDespuesDeTicket], [Opcion_AnularApuntesCaja], [Imp_Aux_GenerarCambioAlModificarUnidades], [Pedir_Motivo_Invitaciones], [TerminalMasterCaja], [Vending_TipoCierre], [Vending_HoraCierreAutomatico], [Perfil_SuTurno], [Diseno_Encargos], [Esperar_Avisos_Jalsavelnda], [Diseno_Avisos_Cocina], [Enviar_Datos_Comunicaciones_Cierre_Turno], [Enviar_Datos_Red_Cierre_Turno], [Salon_Utilizable1], [Salon_Utilizable2], [Salon_Utilizable3], [Salon_Utilizable4], [Salon_Utilizable5], [Trabajar_ConTodosLosSalones], [Multiseleccion_Lineas], [ImpAux_Imprimir_Aviso_Traspaso], [ImpAux_Diseno_Aviso_Traspaso], [Perfil_ColoresTPV], [VisualizarOpcion_EnviosEmail], [Obligatorio_EntrarComensales], [TipoOrdenacion_Empleados], [Pedir_Motivo_AnulacionesComprobante], [Pedir_Motivo_AnulacionesCocina], [ImpAux_Imprimir_BaseFF], [TipoOrdenacion_ImpAux], [Almacen_Salida_Comandas_Externas], [Pedir_Cod_Informativo], [Asignar_CPCli_A_CodInformativo], [Cerrar_Sin_Imprimir], [ConCliente_PermitirFacSim], [ConCliente_PermitirAlbaran], [ConCliente_PermitirFacAlbaran], [NumDias_AbrirCaja], [BloquearAperturaSiDiasSuperiores], [ImpAux_TipoRecepcionAvisosMonitor], [MonitorDeEntrega_Activo], [Direccion_MonitorDeEntrega], [AvisoBarra_MonitorDeEntrega], [AvisoMesas_MonitorDeEntrega], [FormaPago_ParaErrores], [OpcionParaCerrarAlCobrar], [AbrirCajonDespuesDeCerrar], [PuertoSQLCAT], [TipoConexionSQLCAT], [PuertoSQLTAC], [TipoConexionSQLTAC], [DesactivarPagoDirectoConsumoPersonal], [No_Cerrar_Turno_Si_Tickets_SDO_Pendientes], [No_Cerrar_Dia_Si_Mesa_Con_Saldo], [No_Cerrar_Dias_Si_Tickets_Aparcados], [No_Cerrar_Dia_Si_Tickets_SDO_Pendientes], [VisualizarEtiquetaComprobanteEnTpv], [ImpAux_PresupuestosTpv], [Diseno_PresupuestosTpv]) VALUES (@Codigo, @Descripcion, @Codigo_Local, @Almacen_Salida, @Codigo_Comunicaciones, @Codigo_TerminalComunicaciones, @Direccion_Mail_Propio, @Impresora_Comprobante_Tic_Aparc, @Diseno_Comprobante_Tic_Aparc, @Forma_Pago1, @Forma_Pago2, @Forma_Pago3, @Forma_Pago4, @Forma_Pago5, @Forma_Pago6, @Forma_Pago7, @Forma_Pago8, @Forma_Pago9, @Forma_Pago10, @Impresora_Cajon, @Impresora_Informes, @Impresora_Display, @Perfil_Plus, @Descuento, @Tipo_Precio_Personal, @Camarero_Defecto, @Salon_Defecto, @MaxiPantalla_Defecto, @Desactivar_Combinado_Auto, @NoDesactivar_Combinado_AL_Cerrar_Ticket, @Visualizar_Camarero_Comanda, @Visualizar_Nivel_Comandas, @CamarerosTerminal_CamarerosGeneral, @Sistema_Acsesos, @Pago_Directo, @Empleado_Grafico, @Imp_Aviso_Caja1, @Imp_Aviso_Caja2, @Imp_Aviso_Caja3, @Mejor_Precio_Cliente, @Pedir_Comensales, @Cantidad_Sola, @Aparca_Tic_Empleado, @Coment_Tic_Aparcados, @Imprimir_Comprobante_Aparcar, @Activar_Menus_Auto, @Activar_FastFood_Auto, @Enviar_Recaudacion_Cierre_Dia, @Exportar_Datos_Cierre_Dia, @Codigo_Plantilla_Export_Datos, @Comentario_Repeticiones_TicFac, @Numero_Max_Repeticiones_TicFac, @Texto_Emision_Comprobante, @Texto_Display_Linea_Inicial1, @Texto_Display_Linea_Inicial2, @Texto_Display_Cortesia_Linea1, @Texto_Display_Cortesia_Linea2, @Texto_Display_Linea_Final1, @Texto_Display_Linea_Final2, @Tiempo_Display_Mensaje_Cortesia, @Activar_Fondo_Espera, @Fondo_Espera_Salon_Imagen, @Fondo_Espera_Tiempo_Activacion, @Fondo_Espera_Ruta_Imagen, @Tiempo_Bloqueo_Automatico, @Password_Bloqueo, @Activar_Segunda_Pantalla, @Imprimir_Ticket, @Impresora_Auxiliar, @Impresion_Cocina_En_Todas_Las_Impresoras, @Imp_Aux_AgruparPLUS, @Destacar_Articulos_En_Cocina, @Recuperar_Empleado_Ultima_Linea, @No_Permitir_Cambio_Empleado_Por_Operacion, @Control_Empleados, @Entrada_Deposito, @No_Cerrar_Turno_Si_Mesa_Con_Saldo, @No_Cerrar_Turno_Si_Tickets_Aparcados, @Informes_Nombre_Empresa, @Informes_Direccion, @Informes_Poblacion, @Informes_Nif, @Activar_HoraFeliz, @Activar_Diseno_Barra, @Diseno_Barra, @Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy, @Utilizar_Conf_ImpAux_DeSalones_Para_Handys, @AlRecuperar_TicAparcado, @Referencia_TicAparcado, @Actualizar_Almacen_En_Cierre, @Apagar_Ordenador, @Enviar_Datos_Por_Red_AlCierre, @Codigo_Plantilla_Red, @Enviar_Datos_Comunicaciones_Cierre, @Codigo_Plantilla_Com, @No_Enviar_Roturas_Generar_Fichero, @Informes_Codigo_Desc, @Hora_Informes, @Numeracion_Informes, @Con_Suplementos, @Con_Dto_Linea, @Peticion_Cambio, @Tipo_Agrupacion, @Depar_Defecto_Suplementos, @Tipo_Precio_Regalo, @OmitirPrecio_ActivarDosxUno, @Tipo_Precio_SDO, @Forma_Pago_Directo_Tarjeta, @Peticion_Cambio_Mesas, @Pedir_Motivo_Abonos, @Pedir_Motivo_Anulaciones, @Empleados_Solo_Con_Dispositivo, @Numeracion_Vales, @Diseno_Vales, @Serie_Albaranes, @Ticket_Regalo_Tda, @Nombre_Precio1, @Nombre_Precio2, @Nombre_Precio3, @Nombre_Precio4, @Nombre_Precio5, @Motivo_Regularizacion, @ServidorSQLCAT, @OpcionesAvanCAT, @InstanciaSQLCAT, @UsuarioCAT, @PasswordCAT, @ServidorSQLTAC, @OpcionesAvanTAC, @InstanciaSQLTAC, @UsuarioTAC, @PasswordTAC, @VisualizacionDisplayPeso, @Codigo_Segunda_Pantalla, @Modo_Balanza, @Mantener_PrecioManual_Barra, @Mantener_PrecioManual_Salon, @Tipo_Precio_Entradas, @Disenyo_Entradas, @Disenyo_Consumicion, @Entradas_Para_Todos_Terminales, @Lunes_HoraInicial, @Lunes_horaFinal, @Martes_HoraInicial, @Martes_HoraFinal, @Miercoles_HoraInicial, @Miercoles_HoraFinal, @Jueves_HoraInicial, @Jueves_HoraFinal, @Viernes_HoraInicial, @Viernes_HoraFinal, @Sabado_HoraInicial, @Sabado_HoraFinal, @Domingo_HoraInicial, @Domingo_HoraFinal, @Enviar_Recaudacion_PorEmail_AlCierre, @Codigo_Config_Email, @Email_Destinatario, @Texto_Consumicion, @Diseno_Guardarropa, @Tipo_Impresion_Informes, @Opcion_PuestaACero_Perchas, @Opcion_PuestaACero_Consumiciones, @Repartidor_PorDefecto, @Diseno_Bonos, @Peticion_FPEnTicketsSDO, @Numero_Max_Repeticiones_Justificantes, @Diseno_ChequeRegalo, @DevoluIVA, @Impresora_Pedidos_Almacen, @Forzar_Cliente_Empleado, @Terminal_Bloqueado, @Motivo_Bloqueo, @AvisarSiClienteConTicketsPendientes, @Impresora_DocumentosGestion, @BorrarDisplayDespuesDeTicket, @Opcion_AnularApuntesCaja, @Imp_Aux_GenerarCambioAlModificarUnidades, @Pedir_Motivo_Invitaciones, @TerminalMasterCaja, @Vending_TipoCierre, @Vending_HoraCierreAutomatico, @Perfil_SuTurno, @Diseno_Encargos, @Esperar_Avisos_Jalsavelnda, @Diseno_Avisos_Cocina, @Enviar_Datos_Comunicaciones_Cierre_Turno, @Enviar_Datos_Red_Cierre_Turno, @Salon_Utilizable1, @Salon_Utilizable2, @Salon_Utilizable3, @Salon_Utilizable4, @Salon_Utilizable5, @Trabajar_ConTodosLosSalones, @Multiseleccion_Lineas, @ImpAux_Imprimir_Aviso_Traspaso, @ImpAux_Diseno_Aviso_Traspaso, @Perfil_ColoresTPV, @VisualizarOpcion_EnviosEmail, @Obligatorio_EntrarComensales, @TipoOrdenacion_Empleados, @Pedir_Motivo_AnulacionesComprobante, @Pedir_Motivo_AnulacionesCocina, @ImpAux_Imprimir_BaseFF, @TipoOrdenacion_ImpAux, @Almacen_Salida_Comandas_Externas, @Pedir_Cod_Informativo, @Asignar_CPCli_A_CodInformativo, @Cerrar_Sin_Imprimir, @ConCliente_PermitirFacSim, @ConCliente_PermitirAlbaran, @ConCliente_PermitirFacAlbaran, @NumDias_AbrirCaja, @BloquearAperturaSiDiasSuperiores, @ImpAux_TipoRecepcionAvisosMonitor, @MonitorDeEntrega_Activo, @Direccion_MonitorDeEntrega, @AvisoBarra_MonitorDeEntrega, @AvisoMesas_MonitorDeEntrega, @FormaPago_ParaErrores, @OpcionParaCerrarAlCobrar, @AbrirCajonDespuesDeCerrar, @PuertoSQLCAT, @TipoConexionSQLCAT, @PuertoSQLTAC, @TipoConexionSQLTAC, @DesactivarPagoDirectoConsumoPersonal, @No_Cerrar_Turno_Si_Tickets_SDO_Pendientes, @No_Cerrar_Dia_Si_Mesa_Con_Saldo, @No_Cerrar_Dias_Si_Tickets_Aparcados, @No_Cerrar_Dia_Si_Tickets_SDO_Pendientes, @VisualizarEtiquetaComprobanteEnTpv, @ImpAux_PresupuestosTpv, @Diseno_PresupuestosTpv)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Local", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Local", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen_Salida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Almacen_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Comunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_TerminalComunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_TerminalComunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Mail_Propio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Mail_Propio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Comprobante_Tic_Aparc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Comprobante_Tic_Aparc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Comprobante_Tic_Aparc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobante_Tic_Aparc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Display", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Personal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaxiPantalla_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaxiPantalla_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desactivar_Combinado_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desactivar_Combinado_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoDesactivar_Combinado_AL_Cerrar_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDesactivar_Combinado_AL_Cerrar_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Camarero_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Camarero_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CamarerosTerminal_CamarerosGeneral", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CamarerosTerminal_CamarerosGeneral", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sistema_Acsesos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sistema_Acsesos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Grafico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aviso_Caja1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aviso_Caja2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aviso_Caja3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mejor_Precio_Cliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mejor_Precio_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Sola", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Sola", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aparca_Tic_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aparca_Tic_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coment_Tic_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coment_Tic_Aparcados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imprimir_Comprobante_Aparcar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imprimir_Comprobante_Aparcar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Menus_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Menus_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_FastFood_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_FastFood_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Recaudacion_Cierre_Dia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Recaudacion_Cierre_Dia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Exportar_Datos_Cierre_Dia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportar_Datos_Cierre_Dia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Plantilla_Export_Datos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Export_Datos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Repeticiones_TicFac", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Repeticiones_TicFac", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Max_Repeticiones_TicFac", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Max_Repeticiones_TicFac", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Emision_Comprobante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Emision_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Linea_Inicial1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Inicial1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Linea_Inicial2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Inicial2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Cortesia_Linea1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Cortesia_Linea1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Cortesia_Linea2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Cortesia_Linea2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Linea_Final1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Final1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Linea_Final2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Final2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Display_Mensaje_Cortesia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Display_Mensaje_Cortesia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Fondo_Espera", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Fondo_Espera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fondo_Espera_Salon_Imagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Salon_Imagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fondo_Espera_Tiempo_Activacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Tiempo_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fondo_Espera_Ruta_Imagen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Ruta_Imagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Bloqueo_Automatico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Bloqueo_Automatico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password_Bloqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Segunda_Pantalla", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Segunda_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imprimir_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imprimir_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Auxiliar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Auxiliar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresion_Cocina_En_Todas_Las_Impresoras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresion_Cocina_En_Todas_Las_Impresoras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aux_AgruparPLUS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux_AgruparPLUS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Destacar_Articulos_En_Cocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Destacar_Articulos_En_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recuperar_Empleado_Ultima_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recuperar_Empleado_Ultima_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrada_Deposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada_Deposito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Turno_Si_Mesa_Con_Saldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Mesa_Con_Saldo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Turno_Si_Tickets_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Tickets_Aparcados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Nombre_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Nombre_Empresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_HoraFeliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_HoraFeliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Diseno_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Diseno_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Barra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Utilizar_Conf_ImpAux_DeSalones_Para_Handys", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_Conf_ImpAux_DeSalones_Para_Handys", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlRecuperar_TicAparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlRecuperar_TicAparcado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia_TicAparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia_TicAparcado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Actualizar_Almacen_En_Cierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Actualizar_Almacen_En_Cierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apagar_Ordenador", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apagar_Ordenador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Datos_Por_Red_AlCierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Por_Red_AlCierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Plantilla_Red", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Red", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Datos_Comunicaciones_Cierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Comunicaciones_Cierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Plantilla_Com", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Com", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Enviar_Roturas_Generar_Fichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Enviar_Roturas_Generar_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Codigo_Desc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Codigo_Desc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numeracion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numeracion_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Con_Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Con_Dto_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Dto_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_Cambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Agrupacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Agrupacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Depar_Defecto_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depar_Defecto_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OmitirPrecio_ActivarDosxUno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OmitirPrecio_ActivarDosxUno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago_Directo_Tarjeta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago_Directo_Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_Cambio_Mesas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Abonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Anulaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleados_Solo_Con_Dispositivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados_Solo_Con_Dispositivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numeracion_Vales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numeracion_Vales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Vales", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Vales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Albaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ticket_Regalo_Tda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ticket_Regalo_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo_Regularizacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Regularizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorSQLCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSQLCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OpcionesAvanCAT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionesAvanCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstanciaSQLCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQLCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorSQLTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSQLTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OpcionesAvanTAC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionesAvanTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstanciaSQLTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQLTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisualizacionDisplayPeso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizacionDisplayPeso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Segunda_Pantalla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Segunda_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Modo_Balanza", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modo_Balanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mantener_PrecioManual_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mantener_PrecioManual_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mantener_PrecioManual_Salon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mantener_PrecioManual_Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Entradas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Entradas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Entradas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Entradas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Consumicion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Consumicion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entradas_Para_Todos_Terminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas_Para_Todos_Terminales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lunes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lunes_horaFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes_horaFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Martes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Martes_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Miercoles_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Miercoles_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jueves_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jueves_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Viernes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Viernes_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sabado_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sabado_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Domingo_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Domingo_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Recaudacion_PorEmail_AlCierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Recaudacion_PorEmail_AlCierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Config_Email", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Config_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Destinatario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destinatario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Consumicion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Consumicion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Guardarropa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Guardarropa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Impresion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Impresion_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_PuestaACero_Perchas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_PuestaACero_Perchas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_PuestaACero_Consumiciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_PuestaACero_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Repartidor_PorDefecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repartidor_PorDefecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Bonos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Bonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_FPEnTicketsSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_FPEnTicketsSDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Max_Repeticiones_Justificantes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Max_Repeticiones_Justificantes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_ChequeRegalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_ChequeRegalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DevoluIVA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DevoluIVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Pedidos_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Pedidos_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forzar_Cliente_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forzar_Cliente_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Bloqueado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Bloqueado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Bloqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarSiClienteConTicketsPendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarSiClienteConTicketsPendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_DocumentosGestion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_DocumentosGestion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BorrarDisplayDespuesDeTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BorrarDisplayDespuesDeTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_AnularApuntesCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_AnularApuntesCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aux_GenerarCambioAlModificarUnidades", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux_GenerarCambioAlModificarUnidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Invitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerminalMasterCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerminalMasterCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vending_TipoCierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending_TipoCierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vending_HoraCierreAutomatico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending_HoraCierreAutomatico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_SuTurno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_SuTurno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Encargos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Encargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Esperar_Avisos_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Esperar_Avisos_Jalsavelnda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Avisos_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Avisos_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Datos_Comunicaciones_Cierre_Turno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Comunicaciones_Cierre_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Datos_Red_Cierre_Turno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Red_Cierre_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trabajar_ConTodosLosSalones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trabajar_ConTodosLosSalones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Multiseleccion_Lineas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Multiseleccion_Lineas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_Imprimir_Aviso_Traspaso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Imprimir_Aviso_Traspaso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_Diseno_Aviso_Traspaso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Diseno_Aviso_Traspaso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_ColoresTPV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_ColoresTPV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisualizarOpcion_EnviosEmail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizarOpcion_EnviosEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoOrdenacion_Empleados", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOrdenacion_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_AnulacionesComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_AnulacionesComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_AnulacionesCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_AnulacionesCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_Imprimir_BaseFF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Imprimir_BaseFF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoOrdenacion_ImpAux", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOrdenacion_ImpAux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen_Salida_Comandas_Externas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Almacen_Salida_Comandas_Externas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Cod_Informativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Cod_Informativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Asignar_CPCli_A_CodInformativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asignar_CPCli_A_CodInformativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cerrar_Sin_Imprimir", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cerrar_Sin_Imprimir", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConCliente_PermitirFacSim", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirFacSim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConCliente_PermitirAlbaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirAlbaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConCliente_PermitirFacAlbaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirFacAlbaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumDias_AbrirCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumDias_AbrirCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloquearAperturaSiDiasSuperiores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearAperturaSiDiasSuperiores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_TipoRecepcionAvisosMonitor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_TipoRecepcionAvisosMonitor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MonitorDeEntrega_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MonitorDeEntrega_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_MonitorDeEntrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_MonitorDeEntrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisoBarra_MonitorDeEntrega", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisoBarra_MonitorDeEntrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisoMesas_MonitorDeEntrega", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisoMesas_MonitorDeEntrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago_ParaErrores", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_ParaErrores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OpcionParaCerrarAlCobrar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionParaCerrarAlCobrar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AbrirCajonDespuesDeCerrar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AbrirCajonDespuesDeCerrar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoSQLCAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PuertoSQLCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoConexionSQLCAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexionSQLCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoSQLTAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PuertoSQLTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoConexionSQLTAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexionSQLTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesactivarPagoDirectoConsumoPersonal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesactivarPagoDirectoConsumoPersonal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Dia_Si_Mesa_Con_Saldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dia_Si_Mesa_Con_Saldo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Dias_Si_Tickets_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dias_Si_Tickets_Aparcados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisualizarEtiquetaComprobanteEnTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizarEtiquetaComprobanteEnTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_PresupuestosTpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_PresupuestosTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_PresupuestosTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_PresupuestosTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Terminales] SET [Codigo] = @Codigo, [Descripcion] = @Descripcion, [Codigo_Local] = @Codigo_Local, [Almacen_Salida] = @Almacen_Salida, [Codigo_Comunicaciones] = @Codigo_Comunicaciones, [Codigo_TerminalComunicaciones] = @Codigo_TerminalComunicaciones, [Direccion_Mail_Propio] = @Direccion_Mail_Propio, [Impresora_Comprobante_Tic_Aparc] = @Impresora_Comprobante_Tic_Aparc, [Diseno_Comprobante_Tic_Aparc] = @Diseno_Comprobante_Tic_Aparc, [Forma_Pago1] = @Forma_Pago1, [Forma_Pago2] = @Forma_Pago2, [Forma_Pago3] = @Forma_Pago3, [Forma_Pago4] = @Forma_Pago4, [Forma_Pago5] = @Forma_Pago5, [Forma_Pago6] = @Forma_Pago6, [Forma_Pago7] = @Forma_Pago7, [Forma_Pago8] = @Forma_Pago8, [Forma_Pago9] = @Forma_Pago9, [Forma_Pago10] = @Forma_Pago10, [Impresora_Cajon] = @Impresora_Cajon, [Impresora_Informes] = @Impresora_Informes, [Impresora_Display] = @Impresora_Display, [Perfil_Plus] = @Perfil_Plus, [Descuento] = @Descuento, [Tipo_Precio_Personal] = @Tipo_Precio_Personal, [Camarero_Defecto] = @Camarero_Defecto, [Salon_Defecto] = @Salon_Defecto, [MaxiPantalla_Defecto] = @MaxiPantalla_Defecto, [Desactivar_Combinado_Auto] = @Desactivar_Combinado_Auto, [NoDesactivar_Combinado_AL_Cerrar_Ticket] = @NoDesactivar_Combinado_AL_Cerrar_Ticket, [Visualizar_Camarero_Comanda] = @Visualizar_Camarero_Comanda, [Visualizar_Nivel_Comandas] = @Visualizar_Nivel_Comandas, [CamarerosTerminal_CamarerosGeneral] = @CamarerosTerminal_CamarerosGeneral, [Sistema_Acsesos] = @Sistema_Acsesos, [Pago_Directo] = @Pago_Directo, [Empleado_Grafico] = @Empleado_Grafico, [Imp_Aviso_Caja1] = @Imp_Aviso_Caja1, [Imp_Aviso_Caja2] = @Imp_Aviso_Caja2, [Imp_Aviso_Caja3] = @Imp_Aviso_Caja3, [Mejor_Precio_Cliente] = @Mejor_Precio_Cliente, [Pedir_Comensales] = @Pedir_Comensales, [Cantidad_Sola] = @Cantidad_Sola, [Aparca_Tic_Empleado] = @Aparca_Tic_Empleado, [Coment_Tic_Aparcados] = @Coment_Tic_Aparcados, [Imprimir_Comprobante_Aparcar] = @Imprimir_Comprobante_Aparcar, [Activar_Menus_Auto] = @Activar_Menus_Auto, [Activar_FastFood_Auto] = @Activar_FastFood_Auto, [Enviar_Recaudacion_Cierre_Dia] = @Enviar_Recaudacion_Cierre_Dia, [Exportar_Datos_Cierre_Dia] = @Exportar_Datos_Cierre_Dia, [Codigo_Plantilla_Export_Datos] = @Codigo_Plantilla_Export_Datos, [Comentario_Repeticiones_TicFac] = @Comentario_Repeticiones_TicFac, [Numero_Max_Repeticiones_TicFac] = @Numero_Max_Repeticiones_TicFac, [Texto_Emision_Comprobante] = @Texto_Emision_Comprobante, [Texto_Display_Linea_Inicial1] = @Texto_Display_Linea_Inicial1, [Texto_Display_Linea_Inicial2] = @Texto_Display_Linea_Inicial2, [Texto_Display_Cortesia_Linea1] = @Texto_Display_Cortesia_Linea1, [Texto_Display_Cortesia_Linea2] = @Texto_Display_Cortesia_Linea2, [Texto_Display_Linea_Final1] = @Texto_Display_Linea_Final1, [Texto_Display_Linea_Final2] = @Texto_Display_Linea_Final2, [Tiempo_Display_Mensaje_Cortesia] = @Tiempo_Display_Mensaje_Cortesia, [Activar_Fondo_Espera] = @Activar_Fondo_Espera, [Fondo_Espera_Salon_Imagen] = @Fondo_Espera_Salon_Imagen, [Fondo_Espera_Tiempo_Activacion] = @Fondo_Espera_Tiempo_Activacion, [Fondo_Espera_Ruta_Imagen] = @Fondo_Espera_Ruta_Imagen, [Tiempo_Bloqueo_Automatico] = @Tiempo_Bloqueo_Automatico, [Password_Bloqueo] = @Password_Bloqueo, [Activar_Segunda_Pantalla] = @Activar_Segunda_Pantalla, [Imprimir_Ticket] = @Imprimir_Ticket, [Impresora_Auxiliar] = @Impresora_Auxiliar, [Impresion_Cocina_En_Todas_Las_Impresoras] = @Impresion_Cocina_En_Todas_Las_Impresoras, [Imp_Aux_AgruparPLUS] = @Imp_Aux_AgruparPLUS, [Destacar_Articulos_En_Cocina] = @Destacar_Articulos_En_Cocina, [Recuperar_Empleado_Ultima_Linea] = @Recuperar_Empleado_Ultima_Linea, [No_Permitir_Cambio_Empleado_Por_Operacion] = @No_Permitir_Cambio_Empleado_Por_Operacion, [Control_Empleados] = @Control_Empleados, [Entrada_Deposito] = @Entrada_Deposito, [No_Cerrar_Turno_Si_Mesa_Con_Saldo] = @No_Cerrar_Turno_Si_Mesa_Con_Saldo, [No_Cerrar_Turno_Si_Tickets_Aparcados] = @No_Cerrar_Turno_Si_Tickets_Aparcados, [Informes_Nombre_Empresa] = @Informes_Nombre_Empresa, [Informes_Direccion] = @Informes_Direccion, [Informes_Poblacion] = @Informes_Poblacion, [Informes_Nif] = @Informes_Nif, [Activar_HoraFeliz] = @Activar_HoraFeliz, [Activar_Diseno_Barra] = @Activar_Diseno_Barra, [Diseno_Barra] = @Diseno_Barra, [Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy] = @Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy, [Utilizar_Conf_ImpAux_DeSalones_Para_Handys] = @Utilizar_Conf_ImpAux_DeSalones_Para_Handys, [AlRecuperar_TicAparcado] = @AlRecuperar_TicAparcado, [Referencia_TicAparcado] = @Referencia_TicAparcado, [Actualizar_Almacen_En_Cierre] = @Actualizar_Almacen_En_Cierre, [Apagar_Ordenador] = @Apagar_Ordenador, [Enviar_Datos_Por_Red_AlCierre] = @Enviar_Datos_Por_Red_AlCierre, [Codigo_Plantilla_Red] = @Codigo_Plantilla_Red, [Enviar_Datos_Comunicaciones_Cierre] = @Enviar_Datos_Comunicaciones_Cierre, [Codigo_Plantilla_Com] = @Codigo_Plantilla_Com, [No_Enviar_Roturas_Generar_Fichero] = @No_Enviar_Roturas_Generar_Fichero, [Informes_Codigo_Desc] = @Informes_Codigo_Desc, [Hora_Informes] = @Hora_Informes, [Numeracion_Informes] = @Numeracion_Informes, [Con_Suplementos] = @Con_Suplementos, [Con_Dto_Linea] = @Con_Dto_Linea, [Peticion_Cambio] = @Peticion_Cambio, [Tipo_Agrupacion] = @Tipo_Agrupacion, [Depar_Defecto_Suplementos] = @Depar_Defecto_Suplementos, [Tipo_Precio_Regalo] = @Tipo_Precio_Regalo, [OmitirPrecio_ActivarDosxUno] = @OmitirPrecio_ActivarDosxUno, [Tipo_Precio_SDO] = @Tipo_Precio_SDO, [Forma_Pago_Directo_Tarjeta] = @Forma_Pago_Directo_Tarjeta, [Peticion_Cambio_Mesas] = @Peticion_Cambio_Mesas, [Pedir_Motivo_Abonos] = @Pedir_Motivo_Abonos, [Pedir_Motivo_Anulaciones] = @Pedir_Motivo_Anulaciones, [Empleados_Solo_Con_Dispositivo] = @Empleados_Solo_Con_Dispositivo, [Numeracion_Vales] = @Numeracion_Vales, [Diseno_Vales] = @Diseno_Vales, [Serie_Albaranes] = @Serie_Albaranes, [Ticket_Regalo_Tda] = @Ticket_Regalo_Tda, [Nombre_Precio1] = @Nombre_Precio1, [Nombre_Precio2] = @Nombre_Precio2, [Nombre_Precio3] = @Nombre_Precio3, [Nombre_Precio4] = @Nombre_Precio4, [Nombre_Precio5] = @Nombre_Precio5, [Motivo_Regularizacion] = @Motivo_Regularizacion, [ServidorSQLCAT] = @ServidorSQLCAT, [OpcionesAvanCAT] = @OpcionesAvanCAT, [InstanciaSQLCAT] = @InstanciaSQLCAT, [UsuarioCAT] = @UsuarioCAT, [PasswordCAT] = @PasswordCAT, [ServidorSQLTAC] = @ServidorSQLTAC, [OpcionesAvanTAC] = @OpcionesAvanTAC, [InstanciaSQLTAC] = @InstanciaSQLTAC, [UsuarioTAC] = @UsuarioTAC, [PasswordTAC] = @PasswordTAC, [VisualizacionDisplayPeso] = @VisualizacionDisplayPeso, [Codigo_Segunda_Pantalla] = @Codigo_Segunda_Pantalla, [Modo_Balanza] = @Modo_Balanza, [Mantener_PrecioManual_Barra] = @Mantener_PrecioManual_Barra, [Mantener_PrecioManual_Salon] = @Mantener_PrecioManual_Salon, [Tipo_Precio_Entradas] = @Tipo_Precio_Entradas, [Disenyo_Entradas] = @Disenyo_Entradas, [Disenyo_Consumicion] = @Disenyo_Consumicion, [Entradas_Para_Todos_Terminales] = @Entradas_Para_Todos_Terminales, [Lunes_HoraInicial] = @Lunes_HoraInicial, [Lunes_horaFinal] = @Lunes_horaFinal, [Martes_HoraInicial] = @Martes_HoraInicial, [Martes_HoraFinal] = @Martes_HoraFinal, [Miercoles_HoraInicial] = @Miercoles_HoraInicial, [Miercoles_HoraFinal] = @Miercoles_HoraFinal, [Jueves_HoraInicial] = @Jueves_HoraInicial, [Jueves_HoraFinal] = @Jueves_HoraFinal, [Viernes_HoraInicial] = @Viernes_HoraInicial, [Viernes_HoraFinal] = @Viernes_HoraFinal, [Sabado_HoraInicial] = @Sabado_HoraInicial, [Sabado_HoraFinal] = @Sabado_HoraFinal, [Domingo_HoraInicial] = @Domingo_HoraInicial, [Domingo_HoraFinal] = @Domingo_HoraFinal, [Enviar_Recaudacion_PorEmail_AlCierre] = @Enviar_Recaudacion_PorEmail_AlCierre, [Codigo_Config_Email] = @Codigo_Config_Email, [Email_Destinatario] = @Email_Destinatario, [Texto_Consumicion] = @Texto_Consumicion, [Diseno_Guardarropa] = @Diseno_Guardarropa, [Tipo_Impresion_Informes] = @Tipo_Impresion_Informes, [Opcion_PuestaACero_Perchas] = @Opcion_PuestaACero_Perchas, [Opcion_PuestaACero_Consumiciones] = @Opcion_PuestaACero_Consumiciones, [Repartidor_PorDefecto] = @Repartidor_PorDefecto, [Diseno_Bonos] = @Diseno_Bonos, [Peticion_FPEnTicketsSDO] = @Peticion_FPEnTicketsSDO, [Numero_Max_Repeticiones_Justificantes] = @Numero_Max_Repeticiones_Justificantes, [Diseno_ChequeRegalo] = @Diseno_ChequeRegalo, [DevoluIVA] = @DevoluIVA, [Impresora_Pedidos_Almacen] = @Impresora_Pedidos_Almacen, [Forzar_Cliente_Empleado] = @Forzar_Cliente_Empleado, [Terminal_Bloqueado] = @Terminal_Bloqueado, [Motivo_Bloqueo] = @Motivo_Bloqueo, [AvisarSiClienteConTicketsPendientes] = @AvisarSiClienteConTicketsPendientes, [Impresora_DocumentosGestion] = @Impresora_DocumentosGestion, [BorrarDisplayDespuesDeTicket] = @BorrarDisplayDespuesDeTicket, [Opcion_AnularApuntesCaja] = @Opcion_AnularApuntesCaja, [Imp_Aux_GenerarCambioAlModificarUnidades] = @Imp_Aux_GenerarCambioAlModificarUnidades, [Pedir_Motivo_Invitaciones] = @Pedir_Motivo_Invitaciones, [TerminalMasterCaja] = @TerminalMasterCaja, [Vending_TipoCierre] = @Vending_TipoCierre, [Vending_HoraCierreAutomatico] = @Vending_HoraCierreAutomatico, [Perfil_SuTurno] = @Perfil_SuTurno, [Diseno_Encargos] = @Diseno_Encargos, [Esperar_Avisos_Jalsavelnda] = @Esperar_Avisos_Jalsavelnda, [Diseno_Avisos_Cocina] = @Diseno_Avisos_Cocina, [Enviar_Datos_Comunicaciones_Cierre_Turno] = @Enviar_Datos_Comunicaciones_Cierre_Turno, [Enviar_Datos_Red_Cierre_Turno] = @Enviar_Datos_Red_Cierre_Turno, [Salon_Utilizable1] = @Salon_Utilizable1, [Salon_Utilizable2] = @Salon_Utilizable2, [Salon_Utilizable3] = @Salon_Utilizable3, [Salon_Utilizable4] = @Salon_Utilizable4, [Salon_Utilizable5] = @Salon_Utilizable5, [Trabajar_ConTodosLosSalones] = @Trabajar_ConTodosLosSalones, [Multiseleccion_Lineas] = @Multiseleccion_Lineas, [ImpAux_Imprimir_Aviso_Traspaso] = @ImpAux_Imprimir_Aviso_Traspaso, [ImpAux_Diseno_Aviso_Traspaso] = @ImpAux_Diseno_Aviso_Traspaso, [Perfil_ColoresTPV] = @Perfil_ColoresTPV, [VisualizarOpcion_EnviosEmail] = @VisualizarOpcion_EnviosEmail, [Obligatorio_EntrarComensales] = @Obligatorio_EntrarComensales, [TipoOrdenacion_Empleados] = @TipoOrdenacion_Empleados, [Pedir_Motivo_AnulacionesComprobante] = @Pedir_Motivo_AnulacionesComprobante, [Pedir_Motivo_AnulacionesCocina] = @Pedir_Motivo_AnulacionesCocina, [ImpAux_Imprimir_BaseFF] = @ImpAux_Imprimir_BaseFF, [TipoOrdenacion_ImpAux] = @TipoOrdenacion_ImpAux, [Almacen_Salida_Comandas_Externas] = @Almacen_Salida_Comandas_Externas, [Pedir_Cod_Informativo] = @Pedir_Cod_Informativo, [Asignar_CPCli_A_CodInformativo] = @Asignar_CPCli_A_CodInformativo, [Cerrar_Sin_Imprimir] = @Cerrar_Sin_Imprimir, [ConCliente_PermitirFacSim] = @ConCliente_PermitirFacSim, [ConCliente_PermitirAlbaran] = @ConCliente_PermitirAlbaran, [ConCliente_PermitirFacAlbaran] = @ConCliente_PermitirFacAlbaran, [NumDias_AbrirCaja] = @NumDias_AbrirCaja, [BloquearAperturaSiDiasSuperiores] = @BloquearAperturaSiDiasSuperiores, [ImpAux_TipoRecepcionAvisosMonitor] = @ImpAux_TipoRecepcionAvisosMonitor, [MonitorDeEntrega_Activo] = @MonitorDeEntrega_Activo, [Direccion_MonitorDeEntrega] = @Direccion_MonitorDeEntrega, [AvisoBarra_MonitorDeEntrega] = @AvisoBarra_MonitorDeEntrega, [AvisoMesas_MonitorDeEntrega] = @AvisoMesas_MonitorDeEntrega, [FormaPago_ParaErrores] = @FormaPago_ParaErrores, [OpcionParaCerrarAlCobrar] = @OpcionParaCerrarAlCobrar, [AbrirCajonDespuesDeCerrar] = @AbrirCajonDespuesDeCerrar, [PuertoSQLCAT] = @PuertoSQLCAT, [TipoConexionSQLCAT] = @TipoConexionSQLCAT, [PuertoSQLTAC] = @PuertoSQLTAC, [TipoConexionSQLTAC] = @TipoConexionSQLTAC, [DesactivarPagoDirectoConsumoPersonal] = @DesactivarPagoDirectoConsumoPersonal, [No_Cerrar_Turno_Si_Tickets_SDO_Pendientes] = @No_Cerrar_Turno_Si_Tickets_SDO_Pendientes, [No_Cerrar_Dia_Si_Mesa_Con_Saldo] = @No_Cerrar_Dia_Si_Mesa_Con_Saldo, [No_Cerrar_Dias_Si_Tickets_Aparcados] = @No_Cerrar_Dias_Si_Tickets_Aparcados, [No_Cerrar_Dia_Si_Tickets_SDO_Pendientes] = @No_Cerrar_Dia_Si_Tickets_SDO_Pendientes, [VisualizarEtiquetaComprobanteEnTpv] = @VisualizarEtiquetaComprobanteEnTpv, [ImpAux_PresupuestosTpv] = @ImpAux_PresupuestosTpv, [Diseno_PresupuestosTpv] = @Diseno_PresupuestosTpv WHERE (([Codigo] = @Original_Codigo) AND ([Descripcion] = @Original_Descripcion) AND ([Codigo_Local] = @Original_Codigo_Local) AND ([Almacen_Salida] = @Original_Almacen_Salida) AND ([Codigo_Comunicaciones] = @Original_Codigo_Comunicaciones) AND ([Codigo_TerminalComunicaciones] = @Original_Codigo_TerminalComunicaciones) AND ([Direccion_Mail_Propio] = @Original_Direccion_Mail_Propio) AND ([Impresora_Comprobante_Tic_Aparc] = @Original_Impresora_Comprobante_Tic_Aparc) AND ([Diseno_Comprobante_Tic_Aparc] = @Original_Diseno_Comprobante_Tic_Aparc) AND ([Forma_Pago1] = @Original_Forma_Pago1) AND ([Forma_Pago2] = @Original_Forma_Pago2) AND ([Forma_Pago3] = @Original_Forma_Pago3) AND ([Forma_Pago4] = @Original_Forma_Pago4) AND ([Forma_Pago5] = @Original_Forma_Pago5) AND ([Forma_Pago6] = @Original_Forma_Pago6) AND ([Forma_Pago7] = @Original_Forma_Pago7) AND ([Forma_Pago8] = @Original_Forma_Pago8) AND ([Forma_Pago9] = @Original_Forma_Pago9) AND ([Forma_Pago10] = @Original_Forma_Pago10) AND ([Impresora_Cajon] = @Original_Impresora_Cajon) AND ([Impresora_Informes] = @Original_Impresora_Informes) AND ([Impresora_Display] = @Original_Impresora_Display) AND ([Perfil_Plus] = @Original_Perfil_Plus) AND ([Descuento] = @Original_Descuento) AND ([Tipo_Precio_Personal] = @Original_Tipo_Precio_Personal) AND ([Camarero_Defecto] = @Original_Camarero_Defecto) AND ([Salon_Defecto] = @Original_Salon_Defecto) AND ([MaxiPantalla_Defecto] = @Original_MaxiPantalla_Defecto) AND ([Desactivar_Combinado_Auto] = @Original_Desactivar_Combinado_Auto) AND ([NoDesactivar_Combinado_AL_Cerrar_Ticket] = @Original_NoDesactivar_Combinado_AL_Cerrar_Ticket) AND ([Visualizar_Camarero_Comanda] = @Original_Visualizar_Camarero_Comanda) AND ([Visualizar_Nivel_Comandas] = @Original_Visualizar_Nivel_Comandas) AND ([CamarerosTerminal_CamarerosGeneral] = @Original_CamarerosTerminal_CamarerosGeneral) AND ([Sistema_Acsesos] = @Original_Sistema_Acsesos) AND ([Pago_Directo] = @Original_Pago_Directo) AND ([Empleado_Grafico] = @Original_Empleado_Grafico) AND ([Imp_Aviso_Caja1] = @Original_Imp_Aviso_Caja1) AND ([Imp_Aviso_Caja2] = @Original_Imp_Aviso_Caja2) AND ([Imp_Aviso_Caja3] = @Original_Imp_Aviso_Caja3) AND ([Mejor_Precio_Cliente] = @Original_Mejor_Precio_Cliente) AND ([Pedir_Comensales] = @Original_Pedir_Comensales) AND ([Cantidad_Sola] = @Original_Cantidad_Sola) AND ([Aparca_Tic_Empleado] = @Original_Aparca_Tic_Empleado) AND ([Coment_Tic_Aparcados] = @Original_Coment_Tic_Aparcados) AND ([Imprimir_Comprobante_Aparcar] = @Original_Imprimir_Comprobante_Aparcar) AND ([Activar_Menus_Auto] = @Original_Activar_Menus_Auto) AND ([Activar_FastFood_Auto] = @Original_Activar_FastFood_Auto) AND ([Enviar_Recaudacion_Cierre_Dia] = @Original_Enviar_Recaudacion_Cierre_Dia) AND ([Exportar_Datos_Cierre_Dia] = @Original_Exportar_Datos_Cierre_Dia) AND ([Codigo_Plantilla_Export_Datos] = @Original_Codigo_Plantilla_Export_Datos) AND ([Comentario_Repeticiones_TicFac] = @Original_Comentario_Repeticiones_TicFac) AND ([Numero_Max_Repeticiones_TicFac] = @Original_Numero_Max_Repeticiones_TicFac) AND ([Texto_Emision_Comprobante] = @Original_Texto_Emision_Comprobante) AND ([Texto_Display_Linea_Inicial1] = @Original_Texto_Display_Linea_Inicial1) AND ([Texto_Display_Linea_Inicial2] = @Original_Texto_Display_Linea_Inicial2) AND ([Texto_Display_Cortesia_Linea1] = @Original_Texto_Display_Cortesia_Linea1) AND ([Texto_Display_Cortesia_Linea2] = @Original_Texto_Display_Cortesia_Linea2) AND ([Texto_Display_Linea_Final1] = @Original_Texto_Display_Linea_Final1) AND ([Texto_Display_Linea_Final2] = @Original_Texto_Display_Linea_Final2) AND ([Tiempo_Display_Mensaje_Cortesia] = @Original_Tiempo_Display_Mensaje_Cortesia) AND ([Activar_Fondo_Espera] = @Original_Activar_Fondo_Espera) AND ([Fondo_Espera_Salon_Imagen] = @Original_Fondo_Espera_Salon_Imagen) AND ([Fondo_Espera_Tiempo_Activacion] = @Original_Fondo_Espera_Tiempo_Activacion) AND ([Fondo_Espera_Ruta_Imagen] = @Original_Fondo_Espera_Ruta_Imagen) AND ([Tiempo_Bloqueo_Automatico] = @Original_Tiempo_Bloqueo_Automatico) AND ([Password_Bloqueo] = @Original_Password_Bloqueo) AND ([Activar_Segunda_Pantalla] = @Original_Activar_Segunda_Pantalla) AND ([Imprimir_Ticket] = @Original_Imprimir_Ticket) AND ([Impresora_Auxiliar] = @Original_Impresora_Auxiliar) AND ([Impresion_Cocina_En_Todas_Las_Impresoras] = @Original_Impresion_Cocina_En_Todas_Las_Impresoras) AND ([Imp_Aux_AgruparPLUS] = @Original_Imp_Aux_AgruparPLUS) AND ([Destacar_Articulos_En_Cocina] = @Original_Destacar_Articulos_En_Cocina) AND ([Recuperar_Empleado_Ultima_Linea] = @Original_Recuperar_Empleado_Ultima_Linea) AND ([No_Permitir_Cambio_Empleado_Por_Operacion] = @Original_No_Permitir_Cambio_Empleado_Por_Operacion) AND ([Control_Empleados] = @Original_Control_Empleados) AND ([Entrada_Deposito] = @Original_Entrada_Deposito) AND ([No_Cerrar_Turno_Si_Mesa_Con_Saldo] = @Original_No_Cerrar_Turno_Si_Mesa_Con_Saldo) AND ([No_Cerrar_Turno_Si_Tickets_Aparcados] = @Original_No_Cerrar_Turno_Si_Tickets_Aparcados) AND ([Informes_Nombre_Empresa] = @Original_Informes_Nombre_Empresa) AND ([Informes_Direccion] = @Original_Informes_Direccion) AND ([Informes_Poblacion] = @Original_Informes_Poblacion) AND ([Informes_Nif] = @Original_Informes_Nif) AND ([Activar_HoraFeliz] = @Original_Activar_HoraFeliz) AND ([Activar_Diseno_Barra] = @Original_Activar_Diseno_Barra) AND ([Diseno_Barra] = @Original_Diseno_Barra) AND ([Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy] = @Original_Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy) AND ([Utilizar_Conf_ImpAux_DeSalones_Para_Handys] = @Original_Utilizar_Conf_ImpAux_DeSalones_Para_Handys) AND ([AlRecuperar_TicAparcado] = @Original_AlRecuperar_TicAparcado) AND ([Referencia_TicAparcado] = @Original_Referencia_TicAparcado) AND ([Actualizar_Almacen_En_Cierre] = @Original_Actualizar_Almacen_En_Cierre) AND ([Apagar_Ordenador] = @Original_Apagar_Ordenador) AND ([Enviar_Datos_Por_Red_AlCierre] = @Original_Enviar_Datos_Por_Red_AlCierre) AND ([Codigo_Plantilla_Red] = @Original_Codigo_Plantilla_Red) AND ([Enviar_Datos_Comunicaciones_Cierre] = @Original_Enviar_Datos_Comunicaciones_Cierre) AND ([Codigo_Plantilla_Com] = @Original_Codigo_Plantilla_Com) AND ([No_Enviar_Roturas_Generar_Fichero] = @Original_No_Enviar_Roturas_Generar_Fichero) AND ([Informes_Codigo_Desc] = @Original_Informes_Codigo_Desc) AND ([Hora_Informes] = @Original_Hora_Informes) AND ([Numeracion_Informes] = @Original_Numeracion_Informes) AND ([Con_Suplementos] = @Original_Con_Suplementos) AND ([Con_Dto_Linea] = @Original_Con_Dto_Linea) AND ([Peticion_Cambio] = @Original_Peticion_Cambio) AND ([Tipo_Agrupacion] = @Original_Tipo_Agrupacion) AND ([Depar_Defecto_Suplementos] = @Original_Depar_Defecto_Suplementos) AND ([Tipo_Precio_Regalo] = @Original_Tipo_Precio_Regalo) AND ([OmitirPrecio_ActivarDosxUno] = @Original_OmitirPrecio_ActivarDosxUno) AND ([Tipo_Precio_SDO] = @Original_Tipo_Precio_SDO) AND ([Forma_Pago_Directo_Tarjeta] = @Original_Forma_Pago_Directo_Tarjeta) AND ([Peticion_Cambio_Mesas] = @Original_Peticion_Cambio_Mesas) AND ([Pedir_Motivo_Abonos] = @Original_Pedir_Motivo_Abonos) AND ([Pedir_Motivo_Anulaciones] = @Original_Pedir_Motivo_Anulaciones) AND ([Empleados_Solo_Con_Dispositivo] = @Original_Empleados_Solo_Con_Dispositivo) AND ([Numeracion_Vales] = @Original_Numeracion_Vales) AND ([Diseno_Vales] = @Original_Diseno_Vales) AND ([Serie_Albaranes] = @Original_Serie_Albaranes) AND ([Ticket_Regalo_Tda] = @Original_Ticket_Regalo_Tda) AND ([Nombre_Precio1] = @Original_Nombre_Precio1) AND ([Nombre_Precio2] = @Original_Nombre_Precio2) AND ([Nombre_Precio3] = @Original_Nombre_Precio3) AND ([Nombre_Precio4] = @Original_Nombre_Precio4) AND ([Nombre_Precio5] = @Original_Nombre_Precio5) AND ([Motivo_Regularizacion] = @Original_Motivo_Regularizacion) AND ([ServidorSQLCAT] = @Original_ServidorSQLCAT) AND ([OpcionesAvanCAT] = @Original_OpcionesAvanCAT) AND ([InstanciaSQLCAT] = @Original_InstanciaSQLCAT) AND ([UsuarioCAT] = @Original_UsuarioCAT) AND ([PasswordCAT] = @Original_PasswordCAT) AND ([ServidorSQLTAC] = @Original_ServidorSQLTAC) AND ([OpcionesAvanTAC] = @Original_OpcionesAvanTAC) AND ([InstanciaSQLTAC] = @Original_InstanciaSQLTAC) AND ([UsuarioTAC] = @Original_UsuarioTAC) AND ([PasswordTAC] = @Original_PasswordTAC) AND ([VisualizacionDisplayPeso] = @Original_VisualizacionDisplayPeso) AND ([Codigo_Segunda_Pantalla] = @Original_Codigo_Segunda_Pantalla) AND ([Modo_Balanza] = @Original_Modo_Balanza) AND ([Mantener_PrecioManual_Barra] = @Original_Mantener_PrecioManual_Barra) AND ([Mantener_PrecioManual_Salon] = @Original_Mantener_PrecioManual_Salon) AND ([Tipo_Precio_Entradas] = @Original_Tipo_Precio_Entradas) AND ([Disenyo_Entradas] = @Original_Disenyo_Entradas) AND ([Disenyo_Consumicion] = @Original_Disenyo_Consumicion) AND ([Entradas_Para_Todos_Terminales] = @Original_Entradas_Para_Todos_Terminales) AND ([Lunes_HoraInicial] = @Original_Lunes_HoraInicial) AND ([Lunes_horaFinal] = @Original_Lunes_horaFinal) AND ([Martes_HoraInicial] = @Original_Martes_HoraInicial) AND ([Martes_HoraFinal] = @Original_Martes_HoraFinal) AND ([Miercoles_HoraInicial] = @Original_Miercoles_HoraInicial) AND ([Miercoles_HoraFinal] = @Original_Miercoles_HoraFinal) AND ([Jueves_HoraInicial] = @Original_Jueves_HoraInicial) AND ([Jueves_HoraFinal] = @Original_Jueves_HoraFinal) AND ([Viernes_HoraInicial] = @Original_Viernes_HoraInicial) AND ([Viernes_HoraFinal] = @Original_Viernes_HoraFinal) AND ([Sabado_HoraInicial] = @Original_Sabado_HoraInicial) AND ([Sabado_HoraFinal] = @Original_Sabado_HoraFinal) AND ([Domingo_HoraInicial] = @Original_Domingo_HoraInicial) AND ([Domingo_HoraFinal] = @Original_Domingo_HoraFinal) AND ([Enviar_Recaudacion_PorEmail_AlCierre] = @Original_Enviar_Recaudacion_PorEmail_AlCierre) AND ([Codigo_Config_Email] = @Original_Codigo_Config_Email) AND ([Email_Destinatario] = @Original_Email_Destinatario) AND ([Texto_Consumicion] = @Original_Texto_Consumicion) AND ([Diseno_Guardarropa] = @Original_Diseno_Guardarropa) AND ([Tipo_Impresion_Informes] = @Original_Tipo_Impresion_Informes) AND ([Opcion_PuestaACero_Perchas] = @Original_Opcion_PuestaACero_Perchas) AND ([Opcion_PuestaACero_Consumiciones] = @Original_Opcion_PuestaACero_Consumiciones) AND ([Repartidor_PorDefecto] = @Original_Repartidor_PorDefecto) AND ([Diseno_Bonos] = @Original_Diseno_Bonos) AND ([Peticion_FPEnTicketsSDO] = @Original_Peticion_FPEnTicketsSDO) AND ([Numero_Max_Repeticiones_Justificantes] = @Original_Numero_Max_Repeticiones_Justificantes) AND ([Diseno_ChequeRegalo] = @Original_Diseno_ChequeRegalo) AND ([DevoluIVA] = @Original_DevoluIVA) AND ([Impresora_Pedidos_Almacen] = @Original_Impresora_Pedidos_Almacen) AND ([Forzar_Cliente_Empleado] = @Original_Forzar_Cliente_Empleado) AND ([Terminal_Bloqueado] = @Original_Terminal_Bloqueado) AND ([Motivo_Bloqueo] = @Original_Motivo_Bloqueo) AND ([AvisarSiClienteConTicketsPendientes] = @Original_AvisarSiClienteConTicketsPendientes) AND ([Impresora_DocumentosGestion] = @Original_Impresora_DocumentosGestion) AND ([BorrarDisplayDespuesDeTicket] = @Original_BorrarDisplayDespuesDeTicket) AND ([Opcion_AnularApuntesCaja] = @Original_Opcion_AnularApuntesCaja) AND ([Imp_Aux_GenerarCambioAlModificarUnidades] = @Original_Imp_Aux_GenerarCambioAlModificarUnidades) AND ([Pedir_Motivo_Invitaciones] = @Original_Pedir_Motivo_Invitaciones) AND ([TerminalMasterCaja] = @Original_TerminalMasterCaja) AND ([Vending_TipoCierre] = @Original_Vending_TipoCierre) AND ([Vending_HoraCierreAutomatico] = @Original_Vending_HoraCierreAutomatico) AND ([Perfil_SuTurno] = @Original_Perfil_SuTurno) AND ([Diseno_Encargos] = @Original_Diseno_Encargos) AND ([Esperar_Avisos_Jalsavelnda] = @Original_Esperar_Avisos_Jalsavelnda) AND ([Diseno_Avisos_Cocina] = @Original_Diseno_Avisos_Cocina) AND ([Enviar_Datos_Comunicaciones_Cierre_Turno] = @Original_Enviar_Datos_Comunicaciones_Cierre_Turno) AND ([Enviar_Datos_Red_Cierre_Turno] = @Original_Enviar_Datos_Red_Cierre_Turno) AND ([Salon_Utilizable1] = @Original_Salon_Utilizable1) AND ([Salon_Utilizable2] = @Original_Salon_Utilizable2) AND ([Salon_Utilizable3] = @Original_Salon_Utilizable3) AND ([Salon_Utilizable4] = @Original_Salon_Utilizable4) AND ([Salon_Utilizable5] = @Original_Salon_Utilizable5) AND ([Trabajar_ConTodosLosSalones] = @Original_Trabajar_ConTodosLosSalones) AND ([Multiseleccion_Lineas] = @Original_Multiseleccion_Lineas) AND ([ImpAux_Imprimir_Aviso_Traspaso] = @Original_ImpAux_Imprimir_Aviso_Traspaso) AND ([ImpAux_Diseno_Aviso_Traspaso] = @Original_ImpAux_Diseno_Aviso_Traspaso) AND ([Perfil_ColoresTPV] = @Original_Perfil_ColoresTPV) AND ([VisualizarOpcion_EnviosEmail] = @Original_VisualizarOpcion_EnviosEmail) AND ([Obligatorio_EntrarComensales] = @Original_Obligatorio_EntrarComensales) AND ([TipoOrdenacion_Empleados] = @Original_TipoOrdenacion_Empleados) AND ([Pedir_Motivo_AnulacionesComprobante] = @Original_Pedir_Motivo_AnulacionesComprobante) AND ([Pedir_Motivo_AnulacionesCocina] = @Original_Pedir_Motivo_AnulacionesCocina) AND ([ImpAux_Imprimir_BaseFF] = @Original_ImpAux_Imprimir_BaseFF) AND ([TipoOrdenacion_ImpAux] = @Original_TipoOrdenacion_ImpAux) AND ([Almacen_Salida_Comandas_Externas] = @Original_Almacen_Salida_Comandas_Externas) AND ([Pedir_Cod_Informativo] = @Original_Pedir_Cod_Informativo) AND ([Asignar_CPCli_A_CodInformativo] = @Original_Asignar_CPCli_A_CodInformativo) AND ([Cerrar_Sin_Imprimir] = @Original_Cerrar_Sin_Imprimir) AND ([ConCliente_PermitirFacSim] = @Original_ConCliente_PermitirFacSim) AND ([ConCliente_PermitirAlbaran] = @Original_ConCliente_PermitirAlbaran) AND ([ConCliente_PermitirFacAlbaran] = @Original_ConCliente_PermitirFacAlbaran) AND ([NumDias_AbrirCaja] = @Original_NumDias_AbrirCaja) AND ([BloquearAperturaSiDiasSuperiores] = @Original_BloquearAperturaSiDiasSuperiores) AND ([ImpAux_TipoRecepcionAvisosMonitor] = @Original_ImpAux_TipoRecepcionAvisosMonitor) AND ([MonitorDeEntrega_Activo] = @Original_MonitorDeEntrega_Activo) AND ([Direccion_MonitorDeEntrega] = @Original_Direccion_MonitorDeEntrega) AND ([AvisoBarra_MonitorDeEntrega] = @Original_AvisoBarra_MonitorDeEntrega) AND ([AvisoMesas_MonitorDeEntrega] = @Original_AvisoMesas_MonitorDeEntrega) AND ([FormaPago_ParaErrores] = @Original_FormaPago_ParaErrores) AND ([OpcionParaCerrarAlCobrar] = @Original_OpcionParaCerrarAlCobrar) AND ([AbrirCajonDespuesDeCerrar] = @Original_AbrirCajonDespuesDeCerrar) AND ([PuertoSQLCAT] = @Original_PuertoSQLCAT) AND ([TipoConexionSQLCAT] = @Original_TipoConexionSQLCAT) AND ([PuertoSQLTAC] = @Original_PuertoSQLTAC) AND ([TipoConexionSQLTAC] = @Original_TipoConexionSQLTAC) AND ([DesactivarPagoDirectoConsumoPersonal] = @Original_DesactivarPagoDirectoConsumoPersonal) AND ([No_Cerrar_Turno_Si_Tickets_SDO_Pendientes] = @Original_No_Cerrar_Turno_Si_Tickets_SDO_Pendientes) AND ([No_Cerrar_Dia_Si_Mesa_Con_Saldo] = @Original_No_Cerrar_Dia_Si_Mesa_Con_Saldo) AND ([No_Cerrar_Dias_Si_Tickets_Aparcados] = @Original_No_Cerrar_Dias_Si_Tickets_Aparcados) AND ([No_Cerrar_Dia_Si_Tickets_SDO_Pendientes] = @Original_No_Cerrar_Dia_Si_Tickets_SDO_Pendientes) AND ([VisualizarEtiquetaComprobanteEnTpv] = @Original_VisualizarEtiquetaComprobanteEnTpv) AND ([ImpAux_PresupuestosTpv] = @Original_ImpAux_PresupuestosTpv) AND ([Diseno_PresupuestosTpv] = @Original_Diseno_PresupuestosTpv))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Local", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Local", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen_Salida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Almacen_Salida", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Comunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Comunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_TerminalComunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_TerminalComunicaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_Mail_Propio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Mail_Propio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Comprobante_Tic_Aparc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Comprobante_Tic_Aparc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Comprobante_Tic_Aparc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobante_Tic_Aparc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Display", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Display", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Personal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Personal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Camarero_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MaxiPantalla_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaxiPantalla_Defecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Desactivar_Combinado_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desactivar_Combinado_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NoDesactivar_Combinado_AL_Cerrar_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDesactivar_Combinado_AL_Cerrar_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Camarero_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Camarero_Comanda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CamarerosTerminal_CamarerosGeneral", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CamarerosTerminal_CamarerosGeneral", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sistema_Acsesos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sistema_Acsesos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pago_Directo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleado_Grafico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Grafico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aviso_Caja1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aviso_Caja2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aviso_Caja3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mejor_Precio_Cliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mejor_Precio_Cliente", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Comensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad_Sola", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Sola", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Aparca_Tic_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aparca_Tic_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Coment_Tic_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coment_Tic_Aparcados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imprimir_Comprobante_Aparcar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imprimir_Comprobante_Aparcar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Menus_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Menus_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_FastFood_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_FastFood_Auto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Recaudacion_Cierre_Dia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Recaudacion_Cierre_Dia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Exportar_Datos_Cierre_Dia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportar_Datos_Cierre_Dia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Plantilla_Export_Datos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Export_Datos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Comentario_Repeticiones_TicFac", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Repeticiones_TicFac", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Max_Repeticiones_TicFac", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Max_Repeticiones_TicFac", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Emision_Comprobante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Emision_Comprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Linea_Inicial1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Inicial1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Linea_Inicial2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Inicial2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Cortesia_Linea1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Cortesia_Linea1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Cortesia_Linea2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Cortesia_Linea2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Linea_Final1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Final1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Display_Linea_Final2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Final2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Display_Mensaje_Cortesia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Display_Mensaje_Cortesia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Fondo_Espera", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Fondo_Espera", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fondo_Espera_Salon_Imagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Salon_Imagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fondo_Espera_Tiempo_Activacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Tiempo_Activacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fondo_Espera_Ruta_Imagen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Ruta_Imagen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tiempo_Bloqueo_Automatico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Bloqueo_Automatico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Password_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password_Bloqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Segunda_Pantalla", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Segunda_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imprimir_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imprimir_Ticket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Auxiliar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Auxiliar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresion_Cocina_En_Todas_Las_Impresoras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresion_Cocina_En_Todas_Las_Impresoras", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aux_AgruparPLUS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux_AgruparPLUS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Destacar_Articulos_En_Cocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Destacar_Articulos_En_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Recuperar_Empleado_Ultima_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recuperar_Empleado_Ultima_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Control_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entrada_Deposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada_Deposito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Turno_Si_Mesa_Con_Saldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Mesa_Con_Saldo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Turno_Si_Tickets_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Tickets_Aparcados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Nombre_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Nombre_Empresa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Direccion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Poblacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Nif", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_HoraFeliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_HoraFeliz", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Activar_Diseno_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Diseno_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Barra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Utilizar_Conf_ImpAux_DeSalones_Para_Handys", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_Conf_ImpAux_DeSalones_Para_Handys", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlRecuperar_TicAparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlRecuperar_TicAparcado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Referencia_TicAparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia_TicAparcado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Actualizar_Almacen_En_Cierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Actualizar_Almacen_En_Cierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Apagar_Ordenador", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apagar_Ordenador", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Datos_Por_Red_AlCierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Por_Red_AlCierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Plantilla_Red", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Red", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Datos_Comunicaciones_Cierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Comunicaciones_Cierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Plantilla_Com", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Com", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Enviar_Roturas_Generar_Fichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Enviar_Roturas_Generar_Fichero", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Informes_Codigo_Desc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Codigo_Desc", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Hora_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numeracion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numeracion_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Con_Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Con_Dto_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Dto_Linea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_Cambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Agrupacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Agrupacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Depar_Defecto_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depar_Defecto_Suplementos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Regalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OmitirPrecio_ActivarDosxUno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OmitirPrecio_ActivarDosxUno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_SDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forma_Pago_Directo_Tarjeta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago_Directo_Tarjeta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_Cambio_Mesas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio_Mesas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Abonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Anulaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Empleados_Solo_Con_Dispositivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados_Solo_Con_Dispositivo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numeracion_Vales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numeracion_Vales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Vales", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Vales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Serie_Albaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaranes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Ticket_Regalo_Tda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ticket_Regalo_Tda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Nombre_Precio5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo_Regularizacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Regularizacion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorSQLCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSQLCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OpcionesAvanCAT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionesAvanCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstanciaSQLCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQLCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ServidorSQLTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSQLTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OpcionesAvanTAC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionesAvanTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InstanciaSQLTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQLTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UsuarioTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PasswordTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisualizacionDisplayPeso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizacionDisplayPeso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Segunda_Pantalla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Segunda_Pantalla", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Modo_Balanza", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modo_Balanza", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mantener_PrecioManual_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mantener_PrecioManual_Barra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Mantener_PrecioManual_Salon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mantener_PrecioManual_Salon", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Precio_Entradas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Entradas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Entradas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Entradas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Disenyo_Consumicion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Consumicion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Entradas_Para_Todos_Terminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas_Para_Todos_Terminales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lunes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Lunes_horaFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes_horaFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Martes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Martes_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Miercoles_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Miercoles_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jueves_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Jueves_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Viernes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Viernes_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sabado_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sabado_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Domingo_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo_HoraInicial", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Domingo_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo_HoraFinal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Recaudacion_PorEmail_AlCierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Recaudacion_PorEmail_AlCierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Codigo_Config_Email", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Config_Email", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Email_Destinatario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destinatario", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Texto_Consumicion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Consumicion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Guardarropa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Guardarropa", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tipo_Impresion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Impresion_Informes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_PuestaACero_Perchas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_PuestaACero_Perchas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_PuestaACero_Consumiciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_PuestaACero_Consumiciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Repartidor_PorDefecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repartidor_PorDefecto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Bonos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Bonos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Peticion_FPEnTicketsSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_FPEnTicketsSDO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Numero_Max_Repeticiones_Justificantes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Max_Repeticiones_Justificantes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_ChequeRegalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_ChequeRegalo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DevoluIVA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DevoluIVA", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_Pedidos_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Pedidos_Almacen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Forzar_Cliente_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forzar_Cliente_Empleado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Terminal_Bloqueado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Bloqueado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Motivo_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Bloqueo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisarSiClienteConTicketsPendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarSiClienteConTicketsPendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Impresora_DocumentosGestion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_DocumentosGestion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BorrarDisplayDespuesDeTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BorrarDisplayDespuesDeTicket", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Opcion_AnularApuntesCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_AnularApuntesCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Imp_Aux_GenerarCambioAlModificarUnidades", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux_GenerarCambioAlModificarUnidades", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Invitaciones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TerminalMasterCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerminalMasterCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vending_TipoCierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending_TipoCierre", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Vending_HoraCierreAutomatico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending_HoraCierreAutomatico", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_SuTurno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_SuTurno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Encargos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Encargos", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Esperar_Avisos_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Esperar_Avisos_Jalsavelnda", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_Avisos_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Avisos_Cocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Datos_Comunicaciones_Cierre_Turno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Comunicaciones_Cierre_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Enviar_Datos_Red_Cierre_Turno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Red_Cierre_Turno", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Salon_Utilizable5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Trabajar_ConTodosLosSalones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trabajar_ConTodosLosSalones", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Multiseleccion_Lineas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Multiseleccion_Lineas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_Imprimir_Aviso_Traspaso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Imprimir_Aviso_Traspaso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_Diseno_Aviso_Traspaso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Diseno_Aviso_Traspaso", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Perfil_ColoresTPV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_ColoresTPV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisualizarOpcion_EnviosEmail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizarOpcion_EnviosEmail", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoOrdenacion_Empleados", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOrdenacion_Empleados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_AnulacionesComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_AnulacionesComprobante", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Motivo_AnulacionesCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_AnulacionesCocina", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_Imprimir_BaseFF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Imprimir_BaseFF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoOrdenacion_ImpAux", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOrdenacion_ImpAux", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Almacen_Salida_Comandas_Externas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Almacen_Salida_Comandas_Externas", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Pedir_Cod_Informativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Cod_Informativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Asignar_CPCli_A_CodInformativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asignar_CPCli_A_CodInformativo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cerrar_Sin_Imprimir", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cerrar_Sin_Imprimir", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConCliente_PermitirFacSim", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirFacSim", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConCliente_PermitirAlbaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirAlbaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ConCliente_PermitirFacAlbaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirFacAlbaran", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NumDias_AbrirCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumDias_AbrirCaja", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BloquearAperturaSiDiasSuperiores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearAperturaSiDiasSuperiores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_TipoRecepcionAvisosMonitor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_TipoRecepcionAvisosMonitor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MonitorDeEntrega_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MonitorDeEntrega_Activo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Direccion_MonitorDeEntrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_MonitorDeEntrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisoBarra_MonitorDeEntrega", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisoBarra_MonitorDeEntrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AvisoMesas_MonitorDeEntrega", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisoMesas_MonitorDeEntrega", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormaPago_ParaErrores", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_ParaErrores", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OpcionParaCerrarAlCobrar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionParaCerrarAlCobrar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AbrirCajonDespuesDeCerrar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AbrirCajonDespuesDeCerrar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoSQLCAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PuertoSQLCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoConexionSQLCAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexionSQLCAT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PuertoSQLTAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PuertoSQLTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoConexionSQLTAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexionSQLTAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DesactivarPagoDirectoConsumoPersonal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesactivarPagoDirectoConsumoPersonal", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Dia_Si_Mesa_Con_Saldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dia_Si_Mesa_Con_Saldo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Dias_Si_Tickets_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dias_Si_Tickets_Aparcados", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@VisualizarEtiquetaComprobanteEnTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizarEtiquetaComprobanteEnTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ImpAux_PresupuestosTpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_PresupuestosTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Diseno_PresupuestosTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_PresupuestosTpv", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Local", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Local", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen_Salida", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Almacen_Salida", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Comunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Comunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_TerminalComunicaciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_TerminalComunicaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_Mail_Propio", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_Mail_Propio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Comprobante_Tic_Aparc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Comprobante_Tic_Aparc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Comprobante_Tic_Aparc", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Comprobante_Tic_Aparc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Cajon", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Cajon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Display", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Display", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_Plus", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_Plus", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descuento", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descuento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Personal", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Personal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Camarero_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Camarero_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MaxiPantalla_Defecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MaxiPantalla_Defecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Desactivar_Combinado_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Desactivar_Combinado_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NoDesactivar_Combinado_AL_Cerrar_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NoDesactivar_Combinado_AL_Cerrar_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Camarero_Comanda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Camarero_Comanda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visualizar_Nivel_Comandas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visualizar_Nivel_Comandas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CamarerosTerminal_CamarerosGeneral", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CamarerosTerminal_CamarerosGeneral", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sistema_Acsesos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sistema_Acsesos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pago_Directo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pago_Directo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleado_Grafico", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleado_Grafico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aviso_Caja1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aviso_Caja2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aviso_Caja3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aviso_Caja3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mejor_Precio_Cliente", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mejor_Precio_Cliente", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Comensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Comensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad_Sola", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cantidad_Sola", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Aparca_Tic_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Aparca_Tic_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Coment_Tic_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Coment_Tic_Aparcados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imprimir_Comprobante_Aparcar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imprimir_Comprobante_Aparcar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Menus_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Menus_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_FastFood_Auto", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_FastFood_Auto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Recaudacion_Cierre_Dia", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Recaudacion_Cierre_Dia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Exportar_Datos_Cierre_Dia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportar_Datos_Cierre_Dia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Plantilla_Export_Datos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Export_Datos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Comentario_Repeticiones_TicFac", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Comentario_Repeticiones_TicFac", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Max_Repeticiones_TicFac", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Max_Repeticiones_TicFac", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Emision_Comprobante", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Emision_Comprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Linea_Inicial1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Inicial1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Linea_Inicial2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Inicial2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Cortesia_Linea1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Cortesia_Linea1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Cortesia_Linea2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Cortesia_Linea2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Linea_Final1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Final1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Display_Linea_Final2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Display_Linea_Final2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Display_Mensaje_Cortesia", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Display_Mensaje_Cortesia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Fondo_Espera", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Fondo_Espera", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fondo_Espera_Salon_Imagen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Salon_Imagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fondo_Espera_Tiempo_Activacion", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Tiempo_Activacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fondo_Espera_Ruta_Imagen", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fondo_Espera_Ruta_Imagen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tiempo_Bloqueo_Automatico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tiempo_Bloqueo_Automatico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Password_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Password_Bloqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Segunda_Pantalla", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Segunda_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imprimir_Ticket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imprimir_Ticket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Auxiliar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Auxiliar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresion_Cocina_En_Todas_Las_Impresoras", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresion_Cocina_En_Todas_Las_Impresoras", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aux_AgruparPLUS", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux_AgruparPLUS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Destacar_Articulos_En_Cocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Destacar_Articulos_En_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Recuperar_Empleado_Ultima_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Recuperar_Empleado_Ultima_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Permitir_Cambio_Empleado_Por_Operacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Control_Empleados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Control_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entrada_Deposito", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entrada_Deposito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Turno_Si_Mesa_Con_Saldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Mesa_Con_Saldo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Turno_Si_Tickets_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Tickets_Aparcados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Nombre_Empresa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Nombre_Empresa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Direccion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Direccion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Poblacion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Poblacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Nif", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Nif", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_HoraFeliz", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_HoraFeliz", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Activar_Diseno_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Activar_Diseno_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Barra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_Conf_ImpAux_DeBarra_Para_SalonesHandy", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Utilizar_Conf_ImpAux_DeSalones_Para_Handys", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Utilizar_Conf_ImpAux_DeSalones_Para_Handys", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlRecuperar_TicAparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlRecuperar_TicAparcado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Referencia_TicAparcado", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Referencia_TicAparcado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Actualizar_Almacen_En_Cierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Actualizar_Almacen_En_Cierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Apagar_Ordenador", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Apagar_Ordenador", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Datos_Por_Red_AlCierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Por_Red_AlCierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Plantilla_Red", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Red", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Datos_Comunicaciones_Cierre", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Comunicaciones_Cierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Plantilla_Com", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Plantilla_Com", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Enviar_Roturas_Generar_Fichero", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Enviar_Roturas_Generar_Fichero", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Informes_Codigo_Desc", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Informes_Codigo_Desc", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Hora_Informes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Hora_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numeracion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numeracion_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Con_Suplementos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Con_Dto_Linea", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Con_Dto_Linea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_Cambio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Agrupacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Agrupacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Depar_Defecto_Suplementos", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Depar_Defecto_Suplementos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Regalo", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Regalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OmitirPrecio_ActivarDosxUno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OmitirPrecio_ActivarDosxUno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_SDO", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_SDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forma_Pago_Directo_Tarjeta", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forma_Pago_Directo_Tarjeta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_Cambio_Mesas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_Cambio_Mesas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_Abonos", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Abonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_Anulaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Anulaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Empleados_Solo_Con_Dispositivo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Empleados_Solo_Con_Dispositivo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numeracion_Vales", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numeracion_Vales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Vales", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Vales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Serie_Albaranes", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Serie_Albaranes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Ticket_Regalo_Tda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Ticket_Regalo_Tda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio1", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio2", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio3", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio4", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Nombre_Precio5", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Nombre_Precio5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo_Regularizacion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Regularizacion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorSQLCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSQLCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OpcionesAvanCAT", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionesAvanCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InstanciaSQLCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQLCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordCAT", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ServidorSQLTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ServidorSQLTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OpcionesAvanTAC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionesAvanTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_InstanciaSQLTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "InstanciaSQLTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UsuarioTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UsuarioTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PasswordTAC", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PasswordTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisualizacionDisplayPeso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizacionDisplayPeso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Segunda_Pantalla", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Segunda_Pantalla", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Modo_Balanza", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Modo_Balanza", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mantener_PrecioManual_Barra", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mantener_PrecioManual_Barra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Mantener_PrecioManual_Salon", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Mantener_PrecioManual_Salon", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Precio_Entradas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Precio_Entradas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Entradas", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Entradas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Disenyo_Consumicion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Disenyo_Consumicion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Entradas_Para_Todos_Terminales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Entradas_Para_Todos_Terminales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lunes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Lunes_horaFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Lunes_horaFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Martes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Martes_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Martes_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Miercoles_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Miercoles_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Miercoles_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Jueves_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Jueves_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Jueves_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Viernes_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Viernes_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Viernes_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sabado_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sabado_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sabado_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Domingo_HoraInicial", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo_HoraInicial", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Domingo_HoraFinal", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Domingo_HoraFinal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Recaudacion_PorEmail_AlCierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Recaudacion_PorEmail_AlCierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Codigo_Config_Email", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Codigo_Config_Email", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Email_Destinatario", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Email_Destinatario", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Texto_Consumicion", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Texto_Consumicion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Guardarropa", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Guardarropa", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tipo_Impresion_Informes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tipo_Impresion_Informes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_PuestaACero_Perchas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_PuestaACero_Perchas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_PuestaACero_Consumiciones", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_PuestaACero_Consumiciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Repartidor_PorDefecto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Repartidor_PorDefecto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Bonos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Bonos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Peticion_FPEnTicketsSDO", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Peticion_FPEnTicketsSDO", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Numero_Max_Repeticiones_Justificantes", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Numero_Max_Repeticiones_Justificantes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_ChequeRegalo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_ChequeRegalo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DevoluIVA", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DevoluIVA", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_Pedidos_Almacen", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_Pedidos_Almacen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Forzar_Cliente_Empleado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Forzar_Cliente_Empleado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Terminal_Bloqueado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Terminal_Bloqueado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Motivo_Bloqueo", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Motivo_Bloqueo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisarSiClienteConTicketsPendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisarSiClienteConTicketsPendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Impresora_DocumentosGestion", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Impresora_DocumentosGestion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BorrarDisplayDespuesDeTicket", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BorrarDisplayDespuesDeTicket", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Opcion_AnularApuntesCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Opcion_AnularApuntesCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Imp_Aux_GenerarCambioAlModificarUnidades", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Imp_Aux_GenerarCambioAlModificarUnidades", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_Invitaciones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_Invitaciones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TerminalMasterCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TerminalMasterCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vending_TipoCierre", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending_TipoCierre", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Vending_HoraCierreAutomatico", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Vending_HoraCierreAutomatico", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_SuTurno", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_SuTurno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Encargos", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Encargos", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Esperar_Avisos_Jalsavelnda", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Esperar_Avisos_Jalsavelnda", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_Avisos_Cocina", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_Avisos_Cocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Datos_Comunicaciones_Cierre_Turno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Comunicaciones_Cierre_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Enviar_Datos_Red_Cierre_Turno", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Enviar_Datos_Red_Cierre_Turno", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Salon_Utilizable5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Salon_Utilizable5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Trabajar_ConTodosLosSalones", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Trabajar_ConTodosLosSalones", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Multiseleccion_Lineas", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Multiseleccion_Lineas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_Imprimir_Aviso_Traspaso", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Imprimir_Aviso_Traspaso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_Diseno_Aviso_Traspaso", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Diseno_Aviso_Traspaso", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Perfil_ColoresTPV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Perfil_ColoresTPV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisualizarOpcion_EnviosEmail", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizarOpcion_EnviosEmail", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Obligatorio_EntrarComensales", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Obligatorio_EntrarComensales", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoOrdenacion_Empleados", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOrdenacion_Empleados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_AnulacionesComprobante", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_AnulacionesComprobante", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Motivo_AnulacionesCocina", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Motivo_AnulacionesCocina", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_Imprimir_BaseFF", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_Imprimir_BaseFF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoOrdenacion_ImpAux", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoOrdenacion_ImpAux", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Almacen_Salida_Comandas_Externas", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Almacen_Salida_Comandas_Externas", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Pedir_Cod_Informativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Pedir_Cod_Informativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Asignar_CPCli_A_CodInformativo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asignar_CPCli_A_CodInformativo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cerrar_Sin_Imprimir", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cerrar_Sin_Imprimir", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConCliente_PermitirFacSim", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirFacSim", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConCliente_PermitirAlbaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirAlbaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ConCliente_PermitirFacAlbaran", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ConCliente_PermitirFacAlbaran", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_NumDias_AbrirCaja", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "NumDias_AbrirCaja", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BloquearAperturaSiDiasSuperiores", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BloquearAperturaSiDiasSuperiores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_TipoRecepcionAvisosMonitor", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_TipoRecepcionAvisosMonitor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_MonitorDeEntrega_Activo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "MonitorDeEntrega_Activo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Direccion_MonitorDeEntrega", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Direccion_MonitorDeEntrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisoBarra_MonitorDeEntrega", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisoBarra_MonitorDeEntrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AvisoMesas_MonitorDeEntrega", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AvisoMesas_MonitorDeEntrega", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormaPago_ParaErrores", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormaPago_ParaErrores", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OpcionParaCerrarAlCobrar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OpcionParaCerrarAlCobrar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AbrirCajonDespuesDeCerrar", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AbrirCajonDespuesDeCerrar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoSQLCAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PuertoSQLCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoConexionSQLCAT", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexionSQLCAT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PuertoSQLTAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PuertoSQLTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoConexionSQLTAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoConexionSQLTAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DesactivarPagoDirectoConsumoPersonal", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DesactivarPagoDirectoConsumoPersonal", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Turno_Si_Tickets_SDO_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Dia_Si_Mesa_Con_Saldo", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dia_Si_Mesa_Con_Saldo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Dias_Si_Tickets_Aparcados", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dias_Si_Tickets_Aparcados", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "No_Cerrar_Dia_Si_Tickets_SDO_Pendientes", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_VisualizarEtiquetaComprobanteEnTpv", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "VisualizarEtiquetaComprobanteEnTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ImpAux_PresupuestosTpv", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ImpAux_PresupuestosTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Diseno_PresupuestosTpv", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Diseno_PresupuestosTpv", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
    End Class
End Namespace

