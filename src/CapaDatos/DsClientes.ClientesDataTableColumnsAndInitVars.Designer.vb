Option Strict Off
Option Explicit On

Partial Public Class DsClientes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientesRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnNombre_Fiscal As Global.System.Data.DataColumn
        
        Private columnNombre_Comercial As Global.System.Data.DataColumn
        
        Private columnAlias As Global.System.Data.DataColumn
        
        Private columnDireccion As Global.System.Data.DataColumn
        
        Private columnCodigo_Postal As Global.System.Data.DataColumn
        
        Private columnPoblacion As Global.System.Data.DataColumn
        
        Private columnProvincia As Global.System.Data.DataColumn
        
        Private columnTel_Fijo As Global.System.Data.DataColumn
        
        Private columnTel_Movil As Global.System.Data.DataColumn
        
        Private columnNif As Global.System.Data.DataColumn
        
        Private columnE_Mail As Global.System.Data.DataColumn
        
        Private columnObservaciones As Global.System.Data.DataColumn
        
        Private columnDescuento As Global.System.Data.DataColumn
        
        Private columnCliente_Habitual As Global.System.Data.DataColumn
        
        Private columnTipo_Precio As Global.System.Data.DataColumn
        
        Private columnForma_Pago As Global.System.Data.DataColumn
        
        Private columnRecargo_Equiv As Global.System.Data.DataColumn
        
        Private columnDia_Pago1 As Global.System.Data.DataColumn
        
        Private columnDia_Pago2 As Global.System.Data.DataColumn
        
        Private columnCuenta_Corriente As Global.System.Data.DataColumn
        
        Private columnCredito As Global.System.Data.DataColumn
        
        Private columnFacturar_Desde_Tpv_Que_Hacer As Global.System.Data.DataColumn
        
        Private columnTerminal_Facturar As Global.System.Data.DataColumn
        
        Private columnPedir_Cobro_Facturar_Tpv As Global.System.Data.DataColumn
        
        Private columnImp_Pendiente_Cobrar As Global.System.Data.DataColumn
        
        Private columnImp_Pendiente_Facturar As Global.System.Data.DataColumn
        
        Private columnTotal_Credito_Pendiente As Global.System.Data.DataColumn
        
        Private columnImp_Max_Credito As Global.System.Data.DataColumn
        
        Private columnAvisar_Credito_Superado As Global.System.Data.DataColumn
        
        Private columnNo_Pend_Si_Credito_Superado As Global.System.Data.DataColumn
        
        Private columnEmitir_Fra_Por_Empleado As Global.System.Data.DataColumn
        
        Private columnCuenta_PGC As Global.System.Data.DataColumn
        
        Private columnFecha_Alta As Global.System.Data.DataColumn
        
        Private columnDireccion2 As Global.System.Data.DataColumn
        
        Private columnTelefono2 As Global.System.Data.DataColumn
        
        Private columnFax As Global.System.Data.DataColumn
        
        Private columnWeb As Global.System.Data.DataColumn
        
        Private columnDireccion1_Envio As Global.System.Data.DataColumn
        
        Private columnDireccion2_Envio As Global.System.Data.DataColumn
        
        Private columnCodigo_Postal_Envio As Global.System.Data.DataColumn
        
        Private columnPoblacion_Envio As Global.System.Data.DataColumn
        
        Private columnProvincia_Envio As Global.System.Data.DataColumn
        
        Private columnTelefono1_Envio As Global.System.Data.DataColumn
        
        Private columnTelefono2_Envio As Global.System.Data.DataColumn
        
        Private columnFax_Envio As Global.System.Data.DataColumn
        
        Private columnEMail_Envio As Global.System.Data.DataColumn
        
        Private columnForma_Envio As Global.System.Data.DataColumn
        
        Private columnCodigo_Agencia_Transporte As Global.System.Data.DataColumn
        
        Private columnRetencion As Global.System.Data.DataColumn
        
        Private columnPorcen_Retencion As Global.System.Data.DataColumn
        
        Private columnNum_Copias_Fra As Global.System.Data.DataColumn
        
        Private columnImporte_Pendiente_Pedidos As Global.System.Data.DataColumn
        
        Private columnImporte_Pendiente_Albaranes As Global.System.Data.DataColumn
        
        Private columnImporte_Pendiente_Facturas As Global.System.Data.DataColumn
        
        Private columnTotal_Credito_Disponible As Global.System.Data.DataColumn
        
        Private columnBloquear_Si_Credito_Superado As Global.System.Data.DataColumn
        
        Private columnInicio_Cta_IBAN As Global.System.Data.DataColumn
        
        Private columnNombre_Banco As Global.System.Data.DataColumn
        
        Private columnDireccion_Banco As Global.System.Data.DataColumn
        
        Private columnPoblacion_Banco As Global.System.Data.DataColumn
        
        Private columnTelefono_Banco As Global.System.Data.DataColumn
        
        Private columnEMail_Banco As Global.System.Data.DataColumn
        
        Private columnRepresentante As Global.System.Data.DataColumn
        
        Private columnPorcen_Comision As Global.System.Data.DataColumn
        
        Private columnZona As Global.System.Data.DataColumn
        
        Private columnBloquear_Ventas As Global.System.Data.DataColumn
        
        Private columnMotivo_Bloqueo As Global.System.Data.DataColumn
        
        Private columnFecha_Inicio_Bloqueo As Global.System.Data.DataColumn
        
        Private columnFecha_Final_Bloqueo As Global.System.Data.DataColumn
        
        Private columnUna_Fra_Por_Albaran As Global.System.Data.DataColumn
        
        Private columnMinimo_A_Facturar As Global.System.Data.DataColumn
        
        Private columnFecha_Inicio_Vacaciones1 As Global.System.Data.DataColumn
        
        Private columnFecha_Inicio_Vacaciones2 As Global.System.Data.DataColumn
        
        Private columnFecha_Inicio_Vacaciones3 As Global.System.Data.DataColumn
        
        Private columnFecha_Inicio_Vacaciones4 As Global.System.Data.DataColumn
        
        Private columnFecha_Final_Vacaciones1 As Global.System.Data.DataColumn
        
        Private columnFecha_Final_Vacaciones2 As Global.System.Data.DataColumn
        
        Private columnFecha_Final_Vacaciones3 As Global.System.Data.DataColumn
        
        Private columnFecha_Final_Vacaciones4 As Global.System.Data.DataColumn
        
        Private columnFecha_Vto_Vacaciones1 As Global.System.Data.DataColumn
        
        Private columnFecha_Vto_Vacaciones2 As Global.System.Data.DataColumn
        
        Private columnFecha_Vto_Vacaciones3 As Global.System.Data.DataColumn
        
        Private columnFecha_Vto_Vacaciones4 As Global.System.Data.DataColumn
        
        Private columnDias_Vto_Vacaciones1 As Global.System.Data.DataColumn
        
        Private columnDias_Vto_Vacaciones2 As Global.System.Data.DataColumn
        
        Private columnDias_Vto_Vacaciones3 As Global.System.Data.DataColumn
        
        Private columnDias_Vto_Vacaciones4 As Global.System.Data.DataColumn
        
        Private columnEn_Vacaciones_No_Pedidos As Global.System.Data.DataColumn
        
        Private columnEn_Vacaciones_No_Albaranes As Global.System.Data.DataColumn
        
        Private columnEn_Vacaciones_No_Facturas As Global.System.Data.DataColumn
        
        Private columnResponsable_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnDireccion_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnCodigo_Postal_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnPoblacion_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnTelefono1_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnTelefono2_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnEMail_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnCodigo_Iva As Global.System.Data.DataColumn
        
        Private columnPais As Global.System.Data.DataColumn
        
        Private columnNoEnviar_Documentacion_Email As Global.System.Data.DataColumn
        
        Private columnPersona_QueEfectua_BloqueoVentas As Global.System.Data.DataColumn
        
        Private columnPorcen_Retencion_Comercial As Global.System.Data.DataColumn
        
        Private columnUnaFra_Por_Delegacion As Global.System.Data.DataColumn
        
        Private columnUsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion As Global.System.Data.DataColumn
        
        Private columnTipo_Cliente As Global.System.Data.DataColumn
        
        Private columnTpv_QueTarifaAplicar As Global.System.Data.DataColumn
        
        Private columnRiesgoEnEmpresaDeCredito As Global.System.Data.DataColumn
        
        Private columnTipo_Remesa As Global.System.Data.DataColumn
        
        Private columnAplicar_Tarifa_En_Venta As Global.System.Data.DataColumn
        
        Private columnAlbaranes_No_Valorados As Global.System.Data.DataColumn
        
        Private columnCliente_Modificado As Global.System.Data.DataColumn
        
        Private columnAplicar_Ofertas_En_TPV As Global.System.Data.DataColumn
        
        Private columnTarifa_Cliente As Global.System.Data.DataColumn
        
        Private columnSerie_Venta_Tpv As Global.System.Data.DataColumn
        
        Private columnOpcion_Documentos_Tpv As Global.System.Data.DataColumn
        
        Private columnRelaciones_Publicas As Global.System.Data.DataColumn
        
        Private columnClienteDePago_EnTicketsPendientes As Global.System.Data.DataColumn
        
        Private columnRuta_Foto As Global.System.Data.DataColumn
        
        Private columnFecha_Nacimiento As Global.System.Data.DataColumn
        
        Private columnHombre_Mujer As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Fecha1 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Fecha2 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Fecha3 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Descripcion1 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Descripcion2 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Descripcion3 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Dia1 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Dia2 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_Dia3 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DescDia1 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DescDia2 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DescDia3 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DiaMes1 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DiaMes2 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DiaMes3 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DiaMes4 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DiaMes5 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DiaMes6 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DescDiaMes1 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DescDiaMes2 As Global.System.Data.DataColumn
        
        Private columnRecordatorio_DescDiaMes3 As Global.System.Data.DataColumn
        
        Private columnFicha_Entrada1 As Global.System.Data.DataColumn
        
        Private columnFicha_Entrada2 As Global.System.Data.DataColumn
        
        Private columnFicha_Entrada3 As Global.System.Data.DataColumn
        
        Private columnFicha_Entrada4 As Global.System.Data.DataColumn
        
        Private columnFicha_Entrada5 As Global.System.Data.DataColumn
        
        Private columnEnviar_Email_Publicidad As Global.System.Data.DataColumn
        
        Private columnPuntos_Fusion As Global.System.Data.DataColumn
        
        Private columnFecha_Fusion As Global.System.Data.DataColumn
        
        Private columnDeshabilitar_Sin_Empleado As Global.System.Data.DataColumn
        
        Private columnImporte_Cobrado_Albaranes As Global.System.Data.DataColumn
        
        Private columnSEPA_BIC As Global.System.Data.DataColumn
        
        Private columnSEPA_Estado_Recibos As Global.System.Data.DataColumn
        
        Private columnSEPA_IBAM_Anterior As Global.System.Data.DataColumn
        
        Private columnSEPA_Cta_Corriente_Anterior As Global.System.Data.DataColumn
        
        Private columnSEPA_Notificar_Cambio_Cuenta As Global.System.Data.DataColumn
        
        Private columnSEPA_Notificar_cambio_Banco As Global.System.Data.DataColumn
        
        Private columnSEPA_Codigo_Mandato As Global.System.Data.DataColumn
        
        Private columnSEPA_Fecha_Mandato As Global.System.Data.DataColumn
        
        Private columnSEPA_Comunicar_Ref_Mandato As Global.System.Data.DataColumn
        
        Private columnSEPA_Codigo_Pais As Global.System.Data.DataColumn
        
        Private columnCodigo_Pulsera As Global.System.Data.DataColumn
        
        Private columnAvisosEnAlbaranes As Global.System.Data.DataColumn
        
        Private columnCodigo_Calle_SDO As Global.System.Data.DataColumn
        
        Private columnNumero_SDO As Global.System.Data.DataColumn
        
        Private columnCodigo_Calle_Envio_SDO As Global.System.Data.DataColumn
        
        Private columnDireccion_Envio_SDO As Global.System.Data.DataColumn
        
        Private columnNumero_Envio_SDO As Global.System.Data.DataColumn
        
        Private columnCodigo_Postal_Envio_SDO As Global.System.Data.DataColumn
        
        Private columnPoblacion_Envio_SDO As Global.System.Data.DataColumn
        
        Private columnTel_Fijo_Envio_SDO As Global.System.Data.DataColumn
        
        Private columnTel_Movil_Envio_SDO As Global.System.Data.DataColumn
        
        Private columnEntrega_Cliente_SDO As Global.System.Data.DataColumn
        
        Private columnNota_Ultimo_Pedido1_SDO As Global.System.Data.DataColumn
        
        Private columnNota_Ultimo_Pedido2_SDO As Global.System.Data.DataColumn
        
        Private columnNota_Ultimo_Pedido3_SDO As Global.System.Data.DataColumn
        
        Private columnNota_Ultimo_Pedido4_SDO As Global.System.Data.DataColumn
        
        Private columnTipo_Ultimo_Consumo_SDO As Global.System.Data.DataColumn
        
        Private columnNumero_Ultimo_Consumo_SDO As Global.System.Data.DataColumn
        
        Private columnTerminal_Ultimo_Consumo_SDO As Global.System.Data.DataColumn
        
        Private columnFecha_Ultimo_Consumo_SDO As Global.System.Data.DataColumn
        
        Private columnImporte_Ultimo_Consumo_SDO As Global.System.Data.DataColumn
        
        Private columnTotal_Ventas_Mes_SDO As Global.System.Data.DataColumn
        
        Private columnNumero_Ventas_Mes_SDO As Global.System.Data.DataColumn
        
        Private columnMes_Ventas_SDO As Global.System.Data.DataColumn
        
        Private columnTotal_ventas_Anyo_SDO As Global.System.Data.DataColumn
        
        Private columnNumero_Ventas_Anyo_SDO As Global.System.Data.DataColumn
        
        Private columnAnyo_Ventas_SDO As Global.System.Data.DataColumn
        
        Private columnTotal_Ventas_SDO As Global.System.Data.DataColumn
        
        Private columnNumero_Ventas_SDO As Global.System.Data.DataColumn
        
        Private columnSerie_Venta_Tpv2 As Global.System.Data.DataColumn
        
        Private columnSerie_Venta_Tpv3 As Global.System.Data.DataColumn
        
        Private columnPerfil_Plus As Global.System.Data.DataColumn
        
        Private columnFecha_CaducidadTarjeta As Global.System.Data.DataColumn
        
        Private columnSubTarjeta_Activa As Global.System.Data.DataColumn
        
        Private columnCliente_Inactivo As Global.System.Data.DataColumn
        
        Private columnMotivo_Cliente_Inactivo As Global.System.Data.DataColumn
        
        Private columnNumero_Identificacion_Local_TarjetasPrepago As Global.System.Data.DataColumn
        
        Private columnTipoDocumento_Cliente As Global.System.Data.DataColumn
        
        Private columnCodigoAlternativoCliente As Global.System.Data.DataColumn
        
        Private columnSerie_Ultimo_Consumo_SDO As Global.System.Data.DataColumn
        
        Private columnCodigoPaisResidencia_Cliente As Global.System.Data.DataColumn
        
        Private columnNombre_Fiscal_Largo As Global.System.Data.DataColumn
        
        Private columnBloquearCargaTarjetaPrepago_EnVending As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodigo = MyBase.Columns("Codigo")
            Me.columnNombre_Fiscal = MyBase.Columns("Nombre_Fiscal")
            Me.columnNombre_Comercial = MyBase.Columns("Nombre_Comercial")
            Me.columnAlias = MyBase.Columns("Alias")
            Me.columnDireccion = MyBase.Columns("Direccion")
            Me.columnCodigo_Postal = MyBase.Columns("Codigo_Postal")
            Me.columnPoblacion = MyBase.Columns("Poblacion")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnTel_Fijo = MyBase.Columns("Tel_Fijo")
            Me.columnTel_Movil = MyBase.Columns("Tel_Movil")
            Me.columnNif = MyBase.Columns("Nif")
            Me.columnE_Mail = MyBase.Columns("E_Mail")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnDescuento = MyBase.Columns("Descuento")
            Me.columnCliente_Habitual = MyBase.Columns("Cliente_Habitual")
            Me.columnTipo_Precio = MyBase.Columns("Tipo_Precio")
            Me.columnForma_Pago = MyBase.Columns("Forma_Pago")
            Me.columnRecargo_Equiv = MyBase.Columns("Recargo_Equiv")
            Me.columnDia_Pago1 = MyBase.Columns("Dia_Pago1")
            Me.columnDia_Pago2 = MyBase.Columns("Dia_Pago2")
            Me.columnCuenta_Corriente = MyBase.Columns("Cuenta_Corriente")
            Me.columnCredito = MyBase.Columns("Credito")
            Me.columnFacturar_Desde_Tpv_Que_Hacer = MyBase.Columns("Facturar_Desde_Tpv_Que_Hacer")
            Me.columnTerminal_Facturar = MyBase.Columns("Terminal_Facturar")
            Me.columnPedir_Cobro_Facturar_Tpv = MyBase.Columns("Pedir_Cobro_Facturar_Tpv")
            Me.columnImp_Pendiente_Cobrar = MyBase.Columns("Imp_Pendiente_Cobrar")
            Me.columnImp_Pendiente_Facturar = MyBase.Columns("Imp_Pendiente_Facturar")
            Me.columnTotal_Credito_Pendiente = MyBase.Columns("Total_Credito_Pendiente")
            Me.columnImp_Max_Credito = MyBase.Columns("Imp_Max_Credito")
            Me.columnAvisar_Credito_Superado = MyBase.Columns("Avisar_Credito_Superado")
            Me.columnNo_Pend_Si_Credito_Superado = MyBase.Columns("No_Pend_Si_Credito_Superado")
            Me.columnEmitir_Fra_Por_Empleado = MyBase.Columns("Emitir_Fra_Por_Empleado")
            Me.columnCuenta_PGC = MyBase.Columns("Cuenta_PGC")
            Me.columnFecha_Alta = MyBase.Columns("Fecha_Alta")
            Me.columnDireccion2 = MyBase.Columns("Direccion2")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnWeb = MyBase.Columns("Web")
            Me.columnDireccion1_Envio = MyBase.Columns("Direccion1_Envio")
            Me.columnDireccion2_Envio = MyBase.Columns("Direccion2_Envio")
            Me.columnCodigo_Postal_Envio = MyBase.Columns("Codigo_Postal_Envio")
            Me.columnPoblacion_Envio = MyBase.Columns("Poblacion_Envio")
            Me.columnProvincia_Envio = MyBase.Columns("Provincia_Envio")
            Me.columnTelefono1_Envio = MyBase.Columns("Telefono1_Envio")
            Me.columnTelefono2_Envio = MyBase.Columns("Telefono2_Envio")
            Me.columnFax_Envio = MyBase.Columns("Fax_Envio")
            Me.columnEMail_Envio = MyBase.Columns("EMail_Envio")
            Me.columnForma_Envio = MyBase.Columns("Forma_Envio")
            Me.columnCodigo_Agencia_Transporte = MyBase.Columns("Codigo_Agencia_Transporte")
            Me.columnRetencion = MyBase.Columns("Retencion")
            Me.columnPorcen_Retencion = MyBase.Columns("Porcen_Retencion")
            Me.columnNum_Copias_Fra = MyBase.Columns("Num_Copias_Fra")
            Me.columnImporte_Pendiente_Pedidos = MyBase.Columns("Importe_Pendiente_Pedidos")
            Me.columnImporte_Pendiente_Albaranes = MyBase.Columns("Importe_Pendiente_Albaranes")
            Me.columnImporte_Pendiente_Facturas = MyBase.Columns("Importe_Pendiente_Facturas")
            Me.columnTotal_Credito_Disponible = MyBase.Columns("Total_Credito_Disponible")
            Me.columnBloquear_Si_Credito_Superado = MyBase.Columns("Bloquear_Si_Credito_Superado")
            Me.columnInicio_Cta_IBAN = MyBase.Columns("Inicio_Cta_IBAN")
            Me.columnNombre_Banco = MyBase.Columns("Nombre_Banco")
            Me.columnDireccion_Banco = MyBase.Columns("Direccion_Banco")
            Me.columnPoblacion_Banco = MyBase.Columns("Poblacion_Banco")
            Me.columnTelefono_Banco = MyBase.Columns("Telefono_Banco")
            Me.columnEMail_Banco = MyBase.Columns("EMail_Banco")
            Me.columnRepresentante = MyBase.Columns("Representante")
            Me.columnPorcen_Comision = MyBase.Columns("Porcen_Comision")
            Me.columnZona = MyBase.Columns("Zona")
            Me.columnBloquear_Ventas = MyBase.Columns("Bloquear_Ventas")
            Me.columnMotivo_Bloqueo = MyBase.Columns("Motivo_Bloqueo")
            Me.columnFecha_Inicio_Bloqueo = MyBase.Columns("Fecha_Inicio_Bloqueo")
            Me.columnFecha_Final_Bloqueo = MyBase.Columns("Fecha_Final_Bloqueo")
            Me.columnUna_Fra_Por_Albaran = MyBase.Columns("Una_Fra_Por_Albaran")
            Me.columnMinimo_A_Facturar = MyBase.Columns("Minimo_A_Facturar")
            Me.columnFecha_Inicio_Vacaciones1 = MyBase.Columns("Fecha_Inicio_Vacaciones1")
            Me.columnFecha_Inicio_Vacaciones2 = MyBase.Columns("Fecha_Inicio_Vacaciones2")
            Me.columnFecha_Inicio_Vacaciones3 = MyBase.Columns("Fecha_Inicio_Vacaciones3")
            Me.columnFecha_Inicio_Vacaciones4 = MyBase.Columns("Fecha_Inicio_Vacaciones4")
            Me.columnFecha_Final_Vacaciones1 = MyBase.Columns("Fecha_Final_Vacaciones1")
            Me.columnFecha_Final_Vacaciones2 = MyBase.Columns("Fecha_Final_Vacaciones2")
            Me.columnFecha_Final_Vacaciones3 = MyBase.Columns("Fecha_Final_Vacaciones3")
            Me.columnFecha_Final_Vacaciones4 = MyBase.Columns("Fecha_Final_Vacaciones4")
            Me.columnFecha_Vto_Vacaciones1 = MyBase.Columns("Fecha_Vto_Vacaciones1")
            Me.columnFecha_Vto_Vacaciones2 = MyBase.Columns("Fecha_Vto_Vacaciones2")
            Me.columnFecha_Vto_Vacaciones3 = MyBase.Columns("Fecha_Vto_Vacaciones3")
            Me.columnFecha_Vto_Vacaciones4 = MyBase.Columns("Fecha_Vto_Vacaciones4")
            Me.columnDias_Vto_Vacaciones1 = MyBase.Columns("Dias_Vto_Vacaciones1")
            Me.columnDias_Vto_Vacaciones2 = MyBase.Columns("Dias_Vto_Vacaciones2")
            Me.columnDias_Vto_Vacaciones3 = MyBase.Columns("Dias_Vto_Vacaciones3")
            Me.columnDias_Vto_Vacaciones4 = MyBase.Columns("Dias_Vto_Vacaciones4")
            Me.columnEn_Vacaciones_No_Pedidos = MyBase.Columns("En_Vacaciones_No_Pedidos")
            Me.columnEn_Vacaciones_No_Albaranes = MyBase.Columns("En_Vacaciones_No_Albaranes")
            Me.columnEn_Vacaciones_No_Facturas = MyBase.Columns("En_Vacaciones_No_Facturas")
            Me.columnResponsable_Trazabilidad = MyBase.Columns("Responsable_Trazabilidad")
            Me.columnDireccion_Trazabilidad = MyBase.Columns("Direccion_Trazabilidad")
            Me.columnCodigo_Postal_Trazabilidad = MyBase.Columns("Codigo_Postal_Trazabilidad")
            Me.columnPoblacion_Trazabilidad = MyBase.Columns("Poblacion_Trazabilidad")
            Me.columnTelefono1_Trazabilidad = MyBase.Columns("Telefono1_Trazabilidad")
            Me.columnTelefono2_Trazabilidad = MyBase.Columns("Telefono2_Trazabilidad")
            Me.columnEMail_Trazabilidad = MyBase.Columns("EMail_Trazabilidad")
            Me.columnCodigo_Iva = MyBase.Columns("Codigo_Iva")
            Me.columnPais = MyBase.Columns("Pais")
            Me.columnNoEnviar_Documentacion_Email = MyBase.Columns("NoEnviar_Documentacion_Email")
            Me.columnPersona_QueEfectua_BloqueoVentas = MyBase.Columns("Persona_QueEfectua_BloqueoVentas")
            Me.columnPorcen_Retencion_Comercial = MyBase.Columns("Porcen_Retencion_Comercial")
            Me.columnUnaFra_Por_Delegacion = MyBase.Columns("UnaFra_Por_Delegacion")
            Me.columnUsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion = MyBase.Columns("UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion")
            Me.columnTipo_Cliente = MyBase.Columns("Tipo_Cliente")
            Me.columnTpv_QueTarifaAplicar = MyBase.Columns("Tpv_QueTarifaAplicar")
            Me.columnRiesgoEnEmpresaDeCredito = MyBase.Columns("RiesgoEnEmpresaDeCredito")
            Me.columnTipo_Remesa = MyBase.Columns("Tipo_Remesa")
            Me.columnAplicar_Tarifa_En_Venta = MyBase.Columns("Aplicar_Tarifa_En_Venta")
            Me.columnAlbaranes_No_Valorados = MyBase.Columns("Albaranes_No_Valorados")
            Me.columnCliente_Modificado = MyBase.Columns("Cliente_Modificado")
            Me.columnAplicar_Ofertas_En_TPV = MyBase.Columns("Aplicar_Ofertas_En_TPV")
            Me.columnTarifa_Cliente = MyBase.Columns("Tarifa_Cliente")
            Me.columnSerie_Venta_Tpv = MyBase.Columns("Serie_Venta_Tpv")
            Me.columnOpcion_Documentos_Tpv = MyBase.Columns("Opcion_Documentos_Tpv")
            Me.columnRelaciones_Publicas = MyBase.Columns("Relaciones_Publicas")
            Me.columnClienteDePago_EnTicketsPendientes = MyBase.Columns("ClienteDePago_EnTicketsPendientes")
            Me.columnRuta_Foto = MyBase.Columns("Ruta_Foto")
            Me.columnFecha_Nacimiento = MyBase.Columns("Fecha_Nacimiento")
            Me.columnHombre_Mujer = MyBase.Columns("Hombre_Mujer")
            Me.columnRecordatorio_Fecha1 = MyBase.Columns("Recordatorio_Fecha1")
            Me.columnRecordatorio_Fecha2 = MyBase.Columns("Recordatorio_Fecha2")
            Me.columnRecordatorio_Fecha3 = MyBase.Columns("Recordatorio_Fecha3")
            Me.columnRecordatorio_Descripcion1 = MyBase.Columns("Recordatorio_Descripcion1")
            Me.columnRecordatorio_Descripcion2 = MyBase.Columns("Recordatorio_Descripcion2")
            Me.columnRecordatorio_Descripcion3 = MyBase.Columns("Recordatorio_Descripcion3")
            Me.columnRecordatorio_Dia1 = MyBase.Columns("Recordatorio_Dia1")
            Me.columnRecordatorio_Dia2 = MyBase.Columns("Recordatorio_Dia2")
            Me.columnRecordatorio_Dia3 = MyBase.Columns("Recordatorio_Dia3")
            Me.columnRecordatorio_DescDia1 = MyBase.Columns("Recordatorio_DescDia1")
            Me.columnRecordatorio_DescDia2 = MyBase.Columns("Recordatorio_DescDia2")
            Me.columnRecordatorio_DescDia3 = MyBase.Columns("Recordatorio_DescDia3")
            Me.columnRecordatorio_DiaMes1 = MyBase.Columns("Recordatorio_DiaMes1")
            Me.columnRecordatorio_DiaMes2 = MyBase.Columns("Recordatorio_DiaMes2")
            Me.columnRecordatorio_DiaMes3 = MyBase.Columns("Recordatorio_DiaMes3")
            Me.columnRecordatorio_DiaMes4 = MyBase.Columns("Recordatorio_DiaMes4")
            Me.columnRecordatorio_DiaMes5 = MyBase.Columns("Recordatorio_DiaMes5")
            Me.columnRecordatorio_DiaMes6 = MyBase.Columns("Recordatorio_DiaMes6")
            Me.columnRecordatorio_DescDiaMes1 = MyBase.Columns("Recordatorio_DescDiaMes1")
            Me.columnRecordatorio_DescDiaMes2 = MyBase.Columns("Recordatorio_DescDiaMes2")
            Me.columnRecordatorio_DescDiaMes3 = MyBase.Columns("Recordatorio_DescDiaMes3")
            Me.columnFicha_Entrada1 = MyBase.Columns("Ficha_Entrada1")
            Me.columnFicha_Entrada2 = MyBase.Columns("Ficha_Entrada2")
            Me.columnFicha_Entrada3 = MyBase.Columns("Ficha_Entrada3")
            Me.columnFicha_Entrada4 = MyBase.Columns("Ficha_Entrada4")
            Me.columnFicha_Entrada5 = MyBase.Columns("Ficha_Entrada5")
            Me.columnEnviar_Email_Publicidad = MyBase.Columns("Enviar_Email_Publicidad")
            Me.columnPuntos_Fusion = MyBase.Columns("Puntos_Fusion")
            Me.columnFecha_Fusion = MyBase.Columns("Fecha_Fusion")
            Me.columnDeshabilitar_Sin_Empleado = MyBase.Columns("Deshabilitar_Sin_Empleado")
            Me.columnImporte_Cobrado_Albaranes = MyBase.Columns("Importe_Cobrado_Albaranes")
            Me.columnSEPA_BIC = MyBase.Columns("SEPA_BIC")
            Me.columnSEPA_Estado_Recibos = MyBase.Columns("SEPA_Estado_Recibos")
            Me.columnSEPA_IBAM_Anterior = MyBase.Columns("SEPA_IBAM_Anterior")
            Me.columnSEPA_Cta_Corriente_Anterior = MyBase.Columns("SEPA_Cta_Corriente_Anterior")
            Me.columnSEPA_Notificar_Cambio_Cuenta = MyBase.Columns("SEPA_Notificar_Cambio_Cuenta")
            Me.columnSEPA_Notificar_cambio_Banco = MyBase.Columns("SEPA_Notificar_cambio_Banco")
            Me.columnSEPA_Codigo_Mandato = MyBase.Columns("SEPA_Codigo_Mandato")
            Me.columnSEPA_Fecha_Mandato = MyBase.Columns("SEPA_Fecha_Mandato")
            Me.columnSEPA_Comunicar_Ref_Mandato = MyBase.Columns("SEPA_Comunicar_Ref_Mandato")
            Me.columnSEPA_Codigo_Pais = MyBase.Columns("SEPA_Codigo_Pais")
            Me.columnCodigo_Pulsera = MyBase.Columns("Codigo_Pulsera")
            Me.columnAvisosEnAlbaranes = MyBase.Columns("AvisosEnAlbaranes")
            Me.columnCodigo_Calle_SDO = MyBase.Columns("Codigo_Calle_SDO")
            Me.columnNumero_SDO = MyBase.Columns("Numero_SDO")
            Me.columnCodigo_Calle_Envio_SDO = MyBase.Columns("Codigo_Calle_Envio_SDO")
            Me.columnDireccion_Envio_SDO = MyBase.Columns("Direccion_Envio_SDO")
            Me.columnNumero_Envio_SDO = MyBase.Columns("Numero_Envio_SDO")
            Me.columnCodigo_Postal_Envio_SDO = MyBase.Columns("Codigo_Postal_Envio_SDO")
            Me.columnPoblacion_Envio_SDO = MyBase.Columns("Poblacion_Envio_SDO")
            Me.columnTel_Fijo_Envio_SDO = MyBase.Columns("Tel_Fijo_Envio_SDO")
            Me.columnTel_Movil_Envio_SDO = MyBase.Columns("Tel_Movil_Envio_SDO")
            Me.columnEntrega_Cliente_SDO = MyBase.Columns("Entrega_Cliente_SDO")
            Me.columnNota_Ultimo_Pedido1_SDO = MyBase.Columns("Nota_Ultimo_Pedido1_SDO")
            Me.columnNota_Ultimo_Pedido2_SDO = MyBase.Columns("Nota_Ultimo_Pedido2_SDO")
            Me.columnNota_Ultimo_Pedido3_SDO = MyBase.Columns("Nota_Ultimo_Pedido3_SDO")
            Me.columnNota_Ultimo_Pedido4_SDO = MyBase.Columns("Nota_Ultimo_Pedido4_SDO")
            Me.columnTipo_Ultimo_Consumo_SDO = MyBase.Columns("Tipo_Ultimo_Consumo_SDO")
            Me.columnNumero_Ultimo_Consumo_SDO = MyBase.Columns("Numero_Ultimo_Consumo_SDO")
            Me.columnTerminal_Ultimo_Consumo_SDO = MyBase.Columns("Terminal_Ultimo_Consumo_SDO")
            Me.columnFecha_Ultimo_Consumo_SDO = MyBase.Columns("Fecha_Ultimo_Consumo_SDO")
            Me.columnImporte_Ultimo_Consumo_SDO = MyBase.Columns("Importe_Ultimo_Consumo_SDO")
            Me.columnTotal_Ventas_Mes_SDO = MyBase.Columns("Total_Ventas_Mes_SDO")
            Me.columnNumero_Ventas_Mes_SDO = MyBase.Columns("Numero_Ventas_Mes_SDO")
            Me.columnMes_Ventas_SDO = MyBase.Columns("Mes_Ventas_SDO")
            Me.columnTotal_ventas_Anyo_SDO = MyBase.Columns("Total_ventas_Anyo_SDO")
            Me.columnNumero_Ventas_Anyo_SDO = MyBase.Columns("Numero_Ventas_Anyo_SDO")
            Me.columnAnyo_Ventas_SDO = MyBase.Columns("Anyo_Ventas_SDO")
            Me.columnTotal_Ventas_SDO = MyBase.Columns("Total_Ventas_SDO")
            Me.columnNumero_Ventas_SDO = MyBase.Columns("Numero_Ventas_SDO")
            Me.columnSerie_Venta_Tpv2 = MyBase.Columns("Serie_Venta_Tpv2")
            Me.columnSerie_Venta_Tpv3 = MyBase.Columns("Serie_Venta_Tpv3")
            Me.columnPerfil_Plus = MyBase.Columns("Perfil_Plus")
            Me.columnFecha_CaducidadTarjeta = MyBase.Columns("Fecha_CaducidadTarjeta")
            Me.columnSubTarjeta_Activa = MyBase.Columns("SubTarjeta_Activa")
            Me.columnCliente_Inactivo = MyBase.Columns("Cliente_Inactivo")
            Me.columnMotivo_Cliente_Inactivo = MyBase.Columns("Motivo_Cliente_Inactivo")
            Me.columnNumero_Identificacion_Local_TarjetasPrepago = MyBase.Columns("Numero_Identificacion_Local_TarjetasPrepago")
            Me.columnTipoDocumento_Cliente = MyBase.Columns("TipoDocumento_Cliente")
            Me.columnCodigoAlternativoCliente = MyBase.Columns("CodigoAlternativoCliente")
            Me.columnSerie_Ultimo_Consumo_SDO = MyBase.Columns("Serie_Ultimo_Consumo_SDO")
            Me.columnCodigoPaisResidencia_Cliente = MyBase.Columns("CodigoPaisResidencia_Cliente")
            Me.columnNombre_Fiscal_Largo = MyBase.Columns("Nombre_Fiscal_Largo")
            Me.columnBloquearCargaTarjetaPrepago_EnVending = MyBase.Columns("BloquearCargaTarjetaPrepago_EnVending")
        End Sub
        
    End Class
    
End Class
