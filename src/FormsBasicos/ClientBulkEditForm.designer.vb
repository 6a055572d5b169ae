<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientBulkEditForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("Clientes", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Fiscal")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Comercial")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Alias")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nif")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Observaciones")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Descuento")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Habitual")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Precio")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Pago")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recargo_Equiv")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dia_Pago1")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dia_Pago2")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_Corriente")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Credito")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Facturar_Desde_Tpv_Que_Hacer")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Facturar")
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pedir_Cobro_Facturar_Tpv")
        Dim UltraGridColumn26 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Pendiente_Cobrar")
        Dim UltraGridColumn27 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Pendiente_Facturar")
        Dim UltraGridColumn28 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Credito_Pendiente")
        Dim UltraGridColumn29 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Imp_Max_Credito")
        Dim UltraGridColumn30 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Avisar_Credito_Superado")
        Dim UltraGridColumn31 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("No_Pend_Si_Credito_Superado")
        Dim UltraGridColumn32 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Emitir_Fra_Por_Empleado")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cuenta_PGC")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Alta")
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn38 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Web")
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1_Envio")
        Dim UltraGridColumn40 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2_Envio")
        Dim UltraGridColumn41 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal_Envio")
        Dim UltraGridColumn42 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio")
        Dim UltraGridColumn43 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia_Envio")
        Dim UltraGridColumn44 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Envio")
        Dim UltraGridColumn45 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Envio")
        Dim UltraGridColumn46 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax_Envio")
        Dim UltraGridColumn47 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Envio")
        Dim UltraGridColumn48 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Forma_Envio")
        Dim UltraGridColumn49 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Agencia_Transporte")
        Dim UltraGridColumn50 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Retencion")
        Dim UltraGridColumn51 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Retencion")
        Dim UltraGridColumn52 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Num_Copias_Fra")
        Dim UltraGridColumn53 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente_Pedidos")
        Dim UltraGridColumn54 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente_Albaranes")
        Dim UltraGridColumn55 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Pendiente_Facturas")
        Dim UltraGridColumn56 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Credito_Disponible")
        Dim UltraGridColumn57 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloquear_Si_Credito_Superado")
        Dim UltraGridColumn58 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Inicio_Cta_IBAN")
        Dim UltraGridColumn59 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Banco")
        Dim UltraGridColumn60 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Banco")
        Dim UltraGridColumn61 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Banco")
        Dim UltraGridColumn62 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono_Banco")
        Dim UltraGridColumn63 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Banco")
        Dim UltraGridColumn64 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Representante")
        Dim UltraGridColumn65 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Comision")
        Dim UltraGridColumn66 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Zona")
        Dim UltraGridColumn67 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Bloquear_Ventas")
        Dim UltraGridColumn68 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo_Bloqueo")
        Dim UltraGridColumn69 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Bloqueo")
        Dim UltraGridColumn70 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Bloqueo")
        Dim UltraGridColumn71 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Una_Fra_Por_Albaran")
        Dim UltraGridColumn72 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Minimo_A_Facturar")
        Dim UltraGridColumn73 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Vacaciones1")
        Dim UltraGridColumn74 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Vacaciones2")
        Dim UltraGridColumn75 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Vacaciones3")
        Dim UltraGridColumn76 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicio_Vacaciones4")
        Dim UltraGridColumn77 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Vacaciones1")
        Dim UltraGridColumn78 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Vacaciones2")
        Dim UltraGridColumn79 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Vacaciones3")
        Dim UltraGridColumn80 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final_Vacaciones4")
        Dim UltraGridColumn81 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto_Vacaciones1")
        Dim UltraGridColumn82 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto_Vacaciones2")
        Dim UltraGridColumn83 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto_Vacaciones3")
        Dim UltraGridColumn84 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Vto_Vacaciones4")
        Dim UltraGridColumn85 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dias_Vto_Vacaciones1")
        Dim UltraGridColumn86 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dias_Vto_Vacaciones2")
        Dim UltraGridColumn87 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dias_Vto_Vacaciones3")
        Dim UltraGridColumn88 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dias_Vto_Vacaciones4")
        Dim UltraGridColumn89 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("En_Vacaciones_No_Pedidos")
        Dim UltraGridColumn90 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("En_Vacaciones_No_Albaranes")
        Dim UltraGridColumn91 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("En_Vacaciones_No_Facturas")
        Dim UltraGridColumn92 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Responsable_Trazabilidad")
        Dim UltraGridColumn93 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Trazabilidad")
        Dim UltraGridColumn94 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal_Trazabilidad")
        Dim UltraGridColumn95 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Trazabilidad")
        Dim UltraGridColumn96 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1_Trazabilidad")
        Dim UltraGridColumn97 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2_Trazabilidad")
        Dim UltraGridColumn98 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("EMail_Trazabilidad")
        Dim UltraGridColumn99 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Iva")
        Dim UltraGridColumn100 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Pais")
        Dim UltraGridColumn101 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("NoEnviar_Documentacion_Email")
        Dim UltraGridColumn102 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Persona_QueEfectua_BloqueoVentas")
        Dim UltraGridColumn103 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Retencion_Comercial")
        Dim UltraGridColumn104 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UnaFra_Por_Delegacion")
        Dim UltraGridColumn105 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion")
        Dim UltraGridColumn106 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Cliente")
        Dim UltraGridColumn107 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tpv_QueTarifaAplicar")
        Dim UltraGridColumn108 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("RiesgoEnEmpresaDeCredito")
        Dim UltraGridColumn109 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Remesa")
        Dim UltraGridColumn110 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Tarifa_En_Venta")
        Dim UltraGridColumn111 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Albaranes_No_Valorados")
        Dim UltraGridColumn112 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Modificado")
        Dim UltraGridColumn113 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Aplicar_Ofertas_En_TPV")
        Dim UltraGridColumn114 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tarifa_Cliente")
        Dim UltraGridColumn115 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Venta_Tpv")
        Dim UltraGridColumn116 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Opcion_Documentos_Tpv")
        Dim UltraGridColumn117 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Relaciones_Publicas")
        Dim UltraGridColumn118 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ClienteDePago_EnTicketsPendientes")
        Dim UltraGridColumn119 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ruta_Foto")
        Dim UltraGridColumn120 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Nacimiento")
        Dim UltraGridColumn121 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Hombre_Mujer")
        Dim UltraGridColumn122 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Fecha1")
        Dim UltraGridColumn123 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Fecha2")
        Dim UltraGridColumn124 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Fecha3")
        Dim UltraGridColumn125 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Descripcion1")
        Dim UltraGridColumn126 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Descripcion2")
        Dim UltraGridColumn127 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Descripcion3")
        Dim UltraGridColumn128 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Dia1")
        Dim UltraGridColumn129 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Dia2")
        Dim UltraGridColumn130 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_Dia3")
        Dim UltraGridColumn131 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDia1")
        Dim UltraGridColumn132 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDia2")
        Dim UltraGridColumn133 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDia3")
        Dim UltraGridColumn134 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes1")
        Dim UltraGridColumn135 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes2")
        Dim UltraGridColumn136 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes3")
        Dim UltraGridColumn137 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes4")
        Dim UltraGridColumn138 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes5")
        Dim UltraGridColumn139 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DiaMes6")
        Dim UltraGridColumn140 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDiaMes1")
        Dim UltraGridColumn141 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDiaMes2")
        Dim UltraGridColumn142 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Recordatorio_DescDiaMes3")
        Dim UltraGridColumn143 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada1")
        Dim UltraGridColumn144 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada2")
        Dim UltraGridColumn145 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada3")
        Dim UltraGridColumn146 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada4")
        Dim UltraGridColumn147 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Ficha_Entrada5")
        Dim UltraGridColumn148 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Enviar_Email_Publicidad")
        Dim UltraGridColumn149 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Puntos_Fusion")
        Dim UltraGridColumn150 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Fusion")
        Dim UltraGridColumn151 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Deshabilitar_Sin_Empleado")
        Dim UltraGridColumn152 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Cobrado_Albaranes")
        Dim UltraGridColumn153 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_BIC")
        Dim UltraGridColumn154 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Estado_Recibos")
        Dim UltraGridColumn155 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_IBAM_Anterior")
        Dim UltraGridColumn156 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Cta_Corriente_Anterior")
        Dim UltraGridColumn157 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Notificar_Cambio_Cuenta")
        Dim UltraGridColumn158 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Notificar_cambio_Banco")
        Dim UltraGridColumn159 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Codigo_Mandato")
        Dim UltraGridColumn160 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Fecha_Mandato")
        Dim UltraGridColumn161 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Comunicar_Ref_Mandato")
        Dim UltraGridColumn162 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SEPA_Codigo_Pais")
        Dim UltraGridColumn163 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Pulsera")
        Dim UltraGridColumn164 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("AvisosEnAlbaranes")
        Dim UltraGridColumn165 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Calle_SDO")
        Dim UltraGridColumn166 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_SDO")
        Dim UltraGridColumn167 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Calle_Envio_SDO")
        Dim UltraGridColumn168 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion_Envio_SDO")
        Dim UltraGridColumn169 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Envio_SDO")
        Dim UltraGridColumn170 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal_Envio_SDO")
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion_Envio_SDO")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Fijo_Envio_SDO")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tel_Movil_Envio_SDO")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Entrega_Cliente_SDO")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido1_SDO")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido2_SDO")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido3_SDO")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nota_Ultimo_Pedido4_SDO")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tipo_Ultimo_Consumo_SDO")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ultimo_Consumo_SDO")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Terminal_Ultimo_Consumo_SDO")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Ultimo_Consumo_SDO")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe_Ultimo_Consumo_SDO")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas_Mes_SDO")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_Mes_SDO")
        Dim UltraGridColumn186 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Mes_Ventas_SDO")
        Dim UltraGridColumn187 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_ventas_Anyo_SDO")
        Dim UltraGridColumn188 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_Anyo_SDO")
        Dim UltraGridColumn189 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Anyo_Ventas_SDO")
        Dim UltraGridColumn190 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Total_Ventas_SDO")
        Dim UltraGridColumn191 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Numero_Ventas_SDO")
        Dim UltraGridColumn192 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Venta_Tpv2")
        Dim UltraGridColumn193 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Serie_Venta_Tpv3")
        Dim UltraGridColumn194 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Perfil_Plus")
        Dim UltraGridColumn195 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_CaducidadTarjeta")
        Dim UltraGridColumn196 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("SubTarjeta_Activa")
        Dim UltraGridColumn197 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cliente_Inactivo")
        Dim UltraGridColumn198 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Motivo_Cliente_Inactivo")
        Dim UltraGridColumn199 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Cliente_Empleados_Clientes")
        Dim UltraGridColumn200 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Clientes_Delegaciones_Clientes")
        Dim UltraGridColumn201 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Clientes_PersonasContacto_Clientes")
        Dim UltraGridColumn202 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Clientes_PreciosPactadosArticulos_Clientes")
        Dim UltraGridColumn203 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("FK_Clientes_Fotos_Clientes")
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Cliente_Empleados_Clientes", 0)
        Dim UltraGridColumn204 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn205 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn206 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Empleado")
        Dim UltraGridColumn207 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn208 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Limite_Credito_Diario")
        Dim UltraGridColumn209 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn210 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Importe")
        Dim UltraGridBand3 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Clientes_Delegaciones_Clientes", 0)
        Dim UltraGridColumn211 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn212 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn213 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Delegacion")
        Dim UltraGridColumn214 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn215 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion1")
        Dim UltraGridColumn216 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Direccion2")
        Dim UltraGridColumn217 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Postal")
        Dim UltraGridColumn218 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Poblacion")
        Dim UltraGridColumn219 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Provincia")
        Dim UltraGridColumn220 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn221 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn222 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fax")
        Dim UltraGridColumn223 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_Mail")
        Dim UltraGridColumn224 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo_Agencia")
        Dim UltraGridColumn225 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre_Agencia")
        Dim UltraGridColumn226 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Persona_Contacto")
        Dim UltraGridBand4 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Clientes_PersonasContacto_Clientes", 0)
        Dim UltraGridColumn227 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn228 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn229 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Nombre")
        Dim UltraGridColumn230 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Cargo")
        Dim UltraGridColumn231 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono1")
        Dim UltraGridColumn232 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Telefono2")
        Dim UltraGridColumn233 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("E_mail")
        Dim UltraGridBand5 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Clientes_PreciosPactadosArticulos_Clientes", 0)
        Dim UltraGridColumn234 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn235 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Articulo")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Sin_Iva")
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Precio_Con_Iva")
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto1")
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Dto2")
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Inicial")
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha_Final")
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Porcen_Comision")
        Dim UltraGridBand6 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("FK_Clientes_Fotos_Clientes", 0)
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Codigo")
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Linea")
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Fecha")
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Comentarios")
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.MassEditTab = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ClientsGrid = New CapaUtil.TellaNoGrid()
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientsDataSet = New CapaDatos.DsClientes()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.FixCodeCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.TotalClientsValueLabel = New CapaUtil.TellaNoLabelFormat()
        Me.TotalClientsCaptionLabel = New System.Windows.Forms.Label()
        Me.EditModeOptions = New Infragistics.Win.UltraWinEditors.UltraOptionSet()
        Me.ChangeColumnButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.RefreshButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.HelpButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ClientEndEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.ClientStartEditor = New CapaUtil.TellaNoEditorNumerico()
        Me.AllFieldsCheck = New Infragistics.Win.UltraWinEditors.UltraCheckEditor()
        Me.ResetButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.LoadButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SearchClientFromButton = New CapaUtil.TellaNoBotonClick()
        Me.SearchClientToButton = New CapaUtil.TellaNoBotonClick()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ClientFinalLabel = New System.Windows.Forms.Label()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.ParamsCheckList = New System.Windows.Forms.CheckedListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LoadColumnsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SelectAllColumnsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.SelectNoneColumnsButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.TabControlMain = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.KeyboardButton = New CapaUtil.TellaNoBotonSinFoco()
        Me.PanelPpal.SuspendLayout()
        Me.MassEditTab.SuspendLayout()
        CType(Me.ClientsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.EditModeOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ClientEndEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientStartEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TabControlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.TabControlMain)
        Me.PanelPpal.Size = New System.Drawing.Size(989, 692)
        '
        'MassEditTab
        '
        Me.MassEditTab.Controls.Add(Me.ClientsGrid)
        Me.MassEditTab.Controls.Add(Me.Panel2)
        Me.MassEditTab.Controls.Add(Me.Panel1)
        Me.MassEditTab.Controls.Add(Me.GroupBox1)
        Me.MassEditTab.Location = New System.Drawing.Point(1, 23)
        Me.MassEditTab.Name = "UltraTabPageControl4"
        Me.MassEditTab.Size = New System.Drawing.Size(974, 653)
        '
        'ClientsGrid
        '
        Me.ClientsGrid.ArribaAbajo = False
        Me.ClientsGrid.AsignarLayoutEdicion = False
        Me.ClientsGrid.AsignarLayoutLectura = False
        Me.ClientsGrid.BloquearEdicion = False
        Me.ClientsGrid.DataSource = Me.ClientsBindingSource
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn25.Header.VisiblePosition = 24
        UltraGridColumn26.Header.VisiblePosition = 25
        UltraGridColumn27.Header.VisiblePosition = 26
        UltraGridColumn28.Header.VisiblePosition = 27
        UltraGridColumn29.Header.VisiblePosition = 28
        UltraGridColumn30.Header.VisiblePosition = 29
        UltraGridColumn31.Header.VisiblePosition = 30
        UltraGridColumn32.Header.VisiblePosition = 31
        UltraGridColumn33.Header.VisiblePosition = 32
        UltraGridColumn34.Header.VisiblePosition = 33
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn36.Header.VisiblePosition = 35
        UltraGridColumn37.Header.VisiblePosition = 36
        UltraGridColumn38.Header.VisiblePosition = 37
        UltraGridColumn39.Header.VisiblePosition = 38
        UltraGridColumn40.Header.VisiblePosition = 39
        UltraGridColumn41.Header.VisiblePosition = 40
        UltraGridColumn42.Header.VisiblePosition = 41
        UltraGridColumn43.Header.VisiblePosition = 42
        UltraGridColumn44.Header.VisiblePosition = 43
        UltraGridColumn45.Header.VisiblePosition = 44
        UltraGridColumn46.Header.VisiblePosition = 45
        UltraGridColumn47.Header.VisiblePosition = 46
        UltraGridColumn48.Header.VisiblePosition = 47
        UltraGridColumn49.Header.VisiblePosition = 48
        UltraGridColumn50.Header.VisiblePosition = 49
        UltraGridColumn51.Header.VisiblePosition = 50
        UltraGridColumn52.Header.VisiblePosition = 51
        UltraGridColumn53.Header.VisiblePosition = 52
        UltraGridColumn54.Header.VisiblePosition = 53
        UltraGridColumn55.Header.VisiblePosition = 54
        UltraGridColumn56.Header.VisiblePosition = 55
        UltraGridColumn57.Header.VisiblePosition = 56
        UltraGridColumn58.Header.VisiblePosition = 57
        UltraGridColumn59.Header.VisiblePosition = 58
        UltraGridColumn60.Header.VisiblePosition = 59
        UltraGridColumn61.Header.VisiblePosition = 60
        UltraGridColumn62.Header.VisiblePosition = 61
        UltraGridColumn63.Header.VisiblePosition = 62
        UltraGridColumn64.Header.VisiblePosition = 63
        UltraGridColumn65.Header.VisiblePosition = 64
        UltraGridColumn66.Header.VisiblePosition = 65
        UltraGridColumn67.Header.VisiblePosition = 66
        UltraGridColumn68.Header.VisiblePosition = 67
        UltraGridColumn69.Header.VisiblePosition = 68
        UltraGridColumn70.Header.VisiblePosition = 69
        UltraGridColumn71.Header.VisiblePosition = 70
        UltraGridColumn72.Header.VisiblePosition = 71
        UltraGridColumn73.Header.VisiblePosition = 72
        UltraGridColumn74.Header.VisiblePosition = 73
        UltraGridColumn75.Header.VisiblePosition = 74
        UltraGridColumn76.Header.VisiblePosition = 75
        UltraGridColumn77.Header.VisiblePosition = 76
        UltraGridColumn78.Header.VisiblePosition = 77
        UltraGridColumn79.Header.VisiblePosition = 78
        UltraGridColumn80.Header.VisiblePosition = 79
        UltraGridColumn81.Header.VisiblePosition = 80
        UltraGridColumn82.Header.VisiblePosition = 81
        UltraGridColumn83.Header.VisiblePosition = 82
        UltraGridColumn84.Header.VisiblePosition = 83
        UltraGridColumn85.Header.VisiblePosition = 84
        UltraGridColumn86.Header.VisiblePosition = 85
        UltraGridColumn87.Header.VisiblePosition = 86
        UltraGridColumn88.Header.VisiblePosition = 87
        UltraGridColumn89.Header.VisiblePosition = 88
        UltraGridColumn90.Header.VisiblePosition = 89
        UltraGridColumn91.Header.VisiblePosition = 90
        UltraGridColumn92.Header.VisiblePosition = 91
        UltraGridColumn93.Header.VisiblePosition = 92
        UltraGridColumn94.Header.VisiblePosition = 93
        UltraGridColumn95.Header.VisiblePosition = 94
        UltraGridColumn96.Header.VisiblePosition = 95
        UltraGridColumn97.Header.VisiblePosition = 96
        UltraGridColumn98.Header.VisiblePosition = 97
        UltraGridColumn99.Header.VisiblePosition = 98
        UltraGridColumn100.Header.VisiblePosition = 99
        UltraGridColumn101.Header.VisiblePosition = 100
        UltraGridColumn102.Header.VisiblePosition = 101
        UltraGridColumn103.Header.VisiblePosition = 102
        UltraGridColumn104.Header.VisiblePosition = 103
        UltraGridColumn105.Header.VisiblePosition = 104
        UltraGridColumn106.Header.VisiblePosition = 105
        UltraGridColumn107.Header.VisiblePosition = 106
        UltraGridColumn108.Header.VisiblePosition = 107
        UltraGridColumn109.Header.VisiblePosition = 108
        UltraGridColumn110.Header.VisiblePosition = 109
        UltraGridColumn111.Header.VisiblePosition = 110
        UltraGridColumn112.Header.VisiblePosition = 111
        UltraGridColumn113.Header.VisiblePosition = 112
        UltraGridColumn114.Header.VisiblePosition = 113
        UltraGridColumn115.Header.VisiblePosition = 114
        UltraGridColumn116.Header.VisiblePosition = 115
        UltraGridColumn117.Header.VisiblePosition = 117
        UltraGridColumn118.Header.VisiblePosition = 116
        UltraGridColumn119.Header.VisiblePosition = 118
        UltraGridColumn120.Header.VisiblePosition = 119
        UltraGridColumn121.Header.VisiblePosition = 121
        UltraGridColumn122.Header.VisiblePosition = 123
        UltraGridColumn123.Header.VisiblePosition = 125
        UltraGridColumn124.Header.VisiblePosition = 127
        UltraGridColumn125.Header.VisiblePosition = 128
        UltraGridColumn126.Header.VisiblePosition = 129
        UltraGridColumn127.Header.VisiblePosition = 130
        UltraGridColumn128.Header.VisiblePosition = 131
        UltraGridColumn129.Header.VisiblePosition = 132
        UltraGridColumn130.Header.VisiblePosition = 133
        UltraGridColumn131.Header.VisiblePosition = 134
        UltraGridColumn132.Header.VisiblePosition = 135
        UltraGridColumn133.Header.VisiblePosition = 136
        UltraGridColumn134.Header.VisiblePosition = 137
        UltraGridColumn135.Header.VisiblePosition = 138
        UltraGridColumn136.Header.VisiblePosition = 139
        UltraGridColumn137.Header.VisiblePosition = 140
        UltraGridColumn138.Header.VisiblePosition = 141
        UltraGridColumn139.Header.VisiblePosition = 142
        UltraGridColumn140.Header.VisiblePosition = 143
        UltraGridColumn141.Header.VisiblePosition = 144
        UltraGridColumn142.Header.VisiblePosition = 145
        UltraGridColumn143.Header.VisiblePosition = 146
        UltraGridColumn144.Header.VisiblePosition = 147
        UltraGridColumn145.Header.VisiblePosition = 148
        UltraGridColumn146.Header.VisiblePosition = 149
        UltraGridColumn147.Header.VisiblePosition = 150
        UltraGridColumn148.Header.VisiblePosition = 151
        UltraGridColumn149.Header.VisiblePosition = 153
        UltraGridColumn150.Header.VisiblePosition = 155
        UltraGridColumn151.Header.VisiblePosition = 157
        UltraGridColumn152.Header.VisiblePosition = 152
        UltraGridColumn153.Header.VisiblePosition = 154
        UltraGridColumn154.Header.VisiblePosition = 156
        UltraGridColumn155.Header.VisiblePosition = 158
        UltraGridColumn156.Header.VisiblePosition = 159
        UltraGridColumn157.Header.VisiblePosition = 161
        UltraGridColumn158.Header.VisiblePosition = 162
        UltraGridColumn159.Header.VisiblePosition = 163
        UltraGridColumn160.Header.VisiblePosition = 164
        UltraGridColumn161.Header.VisiblePosition = 165
        UltraGridColumn162.Header.VisiblePosition = 166
        UltraGridColumn163.Header.VisiblePosition = 167
        UltraGridColumn164.Header.VisiblePosition = 168
        UltraGridColumn165.Header.VisiblePosition = 169
        UltraGridColumn166.Header.VisiblePosition = 170
        UltraGridColumn167.Header.VisiblePosition = 171
        UltraGridColumn168.Header.VisiblePosition = 172
        UltraGridColumn169.Header.VisiblePosition = 173
        UltraGridColumn170.Header.VisiblePosition = 174
        UltraGridColumn171.Header.VisiblePosition = 175
        UltraGridColumn172.Header.VisiblePosition = 176
        UltraGridColumn173.Header.VisiblePosition = 177
        UltraGridColumn174.Header.VisiblePosition = 178
        UltraGridColumn175.Header.VisiblePosition = 179
        UltraGridColumn176.Header.VisiblePosition = 180
        UltraGridColumn177.Header.VisiblePosition = 181
        UltraGridColumn178.Header.VisiblePosition = 182
        UltraGridColumn179.Header.VisiblePosition = 183
        UltraGridColumn180.Header.VisiblePosition = 184
        UltraGridColumn181.Header.VisiblePosition = 185
        UltraGridColumn182.Header.VisiblePosition = 186
        UltraGridColumn183.Header.VisiblePosition = 187
        UltraGridColumn184.Header.VisiblePosition = 188
        UltraGridColumn185.Header.VisiblePosition = 189
        UltraGridColumn186.Header.VisiblePosition = 190
        UltraGridColumn187.Header.VisiblePosition = 191
        UltraGridColumn188.Header.VisiblePosition = 192
        UltraGridColumn189.Header.VisiblePosition = 193
        UltraGridColumn190.Header.VisiblePosition = 194
        UltraGridColumn191.Header.VisiblePosition = 195
        UltraGridColumn192.Header.VisiblePosition = 196
        UltraGridColumn193.Header.VisiblePosition = 197
        UltraGridColumn194.Header.VisiblePosition = 198
        UltraGridColumn195.Header.VisiblePosition = 199
        UltraGridColumn196.Header.VisiblePosition = 200
        UltraGridColumn197.Header.VisiblePosition = 201
        UltraGridColumn198.Header.VisiblePosition = 202
        UltraGridColumn199.Header.VisiblePosition = 120
        UltraGridColumn200.Header.VisiblePosition = 122
        UltraGridColumn201.Header.VisiblePosition = 124
        UltraGridColumn202.Header.VisiblePosition = 126
        UltraGridColumn203.Header.VisiblePosition = 160
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24, UltraGridColumn25, UltraGridColumn26, UltraGridColumn27, UltraGridColumn28, UltraGridColumn29, UltraGridColumn30, UltraGridColumn31, UltraGridColumn32, UltraGridColumn33, UltraGridColumn34, UltraGridColumn35, UltraGridColumn36, UltraGridColumn37, UltraGridColumn38, UltraGridColumn39, UltraGridColumn40, UltraGridColumn41, UltraGridColumn42, UltraGridColumn43, UltraGridColumn44, UltraGridColumn45, UltraGridColumn46, UltraGridColumn47, UltraGridColumn48, UltraGridColumn49, UltraGridColumn50, UltraGridColumn51, UltraGridColumn52, UltraGridColumn53, UltraGridColumn54, UltraGridColumn55, UltraGridColumn56, UltraGridColumn57, UltraGridColumn58, UltraGridColumn59, UltraGridColumn60, UltraGridColumn61, UltraGridColumn62, UltraGridColumn63, UltraGridColumn64, UltraGridColumn65, UltraGridColumn66, UltraGridColumn67, UltraGridColumn68, UltraGridColumn69, UltraGridColumn70, UltraGridColumn71, UltraGridColumn72, UltraGridColumn73, UltraGridColumn74, UltraGridColumn75, UltraGridColumn76, UltraGridColumn77, UltraGridColumn78, UltraGridColumn79, UltraGridColumn80, UltraGridColumn81, UltraGridColumn82, UltraGridColumn83, UltraGridColumn84, UltraGridColumn85, UltraGridColumn86, UltraGridColumn87, UltraGridColumn88, UltraGridColumn89, UltraGridColumn90, UltraGridColumn91, UltraGridColumn92, UltraGridColumn93, UltraGridColumn94, UltraGridColumn95, UltraGridColumn96, UltraGridColumn97, UltraGridColumn98, UltraGridColumn99, UltraGridColumn100, UltraGridColumn101, UltraGridColumn102, UltraGridColumn103, UltraGridColumn104, UltraGridColumn105, UltraGridColumn106, UltraGridColumn107, UltraGridColumn108, UltraGridColumn109, UltraGridColumn110, UltraGridColumn111, UltraGridColumn112, UltraGridColumn113, UltraGridColumn114, UltraGridColumn115, UltraGridColumn116, UltraGridColumn117, UltraGridColumn118, UltraGridColumn119, UltraGridColumn120, UltraGridColumn121, UltraGridColumn122, UltraGridColumn123, UltraGridColumn124, UltraGridColumn125, UltraGridColumn126, UltraGridColumn127, UltraGridColumn128, UltraGridColumn129, UltraGridColumn130, UltraGridColumn131, UltraGridColumn132, UltraGridColumn133, UltraGridColumn134, UltraGridColumn135, UltraGridColumn136, UltraGridColumn137, UltraGridColumn138, UltraGridColumn139, UltraGridColumn140, UltraGridColumn141, UltraGridColumn142, UltraGridColumn143, UltraGridColumn144, UltraGridColumn145, UltraGridColumn146, UltraGridColumn147, UltraGridColumn148, UltraGridColumn149, UltraGridColumn150, UltraGridColumn151, UltraGridColumn152, UltraGridColumn153, UltraGridColumn154, UltraGridColumn155, UltraGridColumn156, UltraGridColumn157, UltraGridColumn158, UltraGridColumn159, UltraGridColumn160, UltraGridColumn161, UltraGridColumn162, UltraGridColumn163, UltraGridColumn164, UltraGridColumn165, UltraGridColumn166, UltraGridColumn167, UltraGridColumn168, UltraGridColumn169, UltraGridColumn170, UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185, UltraGridColumn186, UltraGridColumn187, UltraGridColumn188, UltraGridColumn189, UltraGridColumn190, UltraGridColumn191, UltraGridColumn192, UltraGridColumn193, UltraGridColumn194, UltraGridColumn195, UltraGridColumn196, UltraGridColumn197, UltraGridColumn198, UltraGridColumn199, UltraGridColumn200, UltraGridColumn201, UltraGridColumn202, UltraGridColumn203})
        UltraGridColumn204.Header.VisiblePosition = 0
        UltraGridColumn205.Header.VisiblePosition = 1
        UltraGridColumn206.Header.VisiblePosition = 2
        UltraGridColumn207.Header.VisiblePosition = 3
        UltraGridColumn208.Header.VisiblePosition = 4
        UltraGridColumn209.Header.VisiblePosition = 5
        UltraGridColumn210.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn204, UltraGridColumn205, UltraGridColumn206, UltraGridColumn207, UltraGridColumn208, UltraGridColumn209, UltraGridColumn210})
        UltraGridColumn211.Header.VisiblePosition = 0
        UltraGridColumn212.Header.VisiblePosition = 1
        UltraGridColumn213.Header.VisiblePosition = 2
        UltraGridColumn214.Header.VisiblePosition = 3
        UltraGridColumn215.Header.VisiblePosition = 4
        UltraGridColumn216.Header.VisiblePosition = 5
        UltraGridColumn217.Header.VisiblePosition = 6
        UltraGridColumn218.Header.VisiblePosition = 7
        UltraGridColumn219.Header.VisiblePosition = 8
        UltraGridColumn220.Header.VisiblePosition = 9
        UltraGridColumn221.Header.VisiblePosition = 10
        UltraGridColumn222.Header.VisiblePosition = 11
        UltraGridColumn223.Header.VisiblePosition = 12
        UltraGridColumn224.Header.VisiblePosition = 13
        UltraGridColumn225.Header.VisiblePosition = 14
        UltraGridColumn226.Header.VisiblePosition = 15
        UltraGridBand3.Columns.AddRange(New Object() {UltraGridColumn211, UltraGridColumn212, UltraGridColumn213, UltraGridColumn214, UltraGridColumn215, UltraGridColumn216, UltraGridColumn217, UltraGridColumn218, UltraGridColumn219, UltraGridColumn220, UltraGridColumn221, UltraGridColumn222, UltraGridColumn223, UltraGridColumn224, UltraGridColumn225, UltraGridColumn226})
        UltraGridColumn227.Header.VisiblePosition = 0
        UltraGridColumn228.Header.VisiblePosition = 1
        UltraGridColumn229.Header.VisiblePosition = 2
        UltraGridColumn230.Header.VisiblePosition = 3
        UltraGridColumn231.Header.VisiblePosition = 4
        UltraGridColumn232.Header.VisiblePosition = 5
        UltraGridColumn233.Header.VisiblePosition = 6
        UltraGridBand4.Columns.AddRange(New Object() {UltraGridColumn227, UltraGridColumn228, UltraGridColumn229, UltraGridColumn230, UltraGridColumn231, UltraGridColumn232, UltraGridColumn233})
        UltraGridColumn234.Header.VisiblePosition = 0
        UltraGridColumn235.Header.VisiblePosition = 1
        UltraGridColumn236.Header.VisiblePosition = 2
        UltraGridColumn237.Header.VisiblePosition = 3
        UltraGridColumn238.Header.VisiblePosition = 4
        UltraGridColumn239.Header.VisiblePosition = 5
        UltraGridColumn240.Header.VisiblePosition = 6
        UltraGridColumn241.Header.VisiblePosition = 7
        UltraGridColumn242.Header.VisiblePosition = 8
        UltraGridColumn243.Header.VisiblePosition = 9
        UltraGridBand5.Columns.AddRange(New Object() {UltraGridColumn234, UltraGridColumn235, UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243})
        UltraGridColumn244.Header.VisiblePosition = 0
        UltraGridColumn245.Header.VisiblePosition = 1
        UltraGridColumn246.Header.VisiblePosition = 2
        UltraGridColumn247.Header.VisiblePosition = 3
        UltraGridBand6.Columns.AddRange(New Object() {UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247})
        Me.ClientsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ClientsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ClientsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand3)
        Me.ClientsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand4)
        Me.ClientsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand5)
        Me.ClientsGrid.DisplayLayout.BandsSerializer.Add(UltraGridBand6)
        Me.ClientsGrid.DisplayLayout.EmptyRowSettings.ShowEmptyRows = True
        Me.ClientsGrid.DisplayLayout.EmptyRowSettings.Style = CType(2, Infragistics.Win.UltraWinGrid.EmptyRowStyle)
        Me.ClientsGrid.DisplayLayout.MaxColScrollRegions = 1
        Me.ClientsGrid.DisplayLayout.MaxRowScrollRegions = 1
        Me.ClientsGrid.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ClientsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientsGrid.Location = New System.Drawing.Point(12, 76)
        Me.ClientsGrid.Name = "ug_clientes"
        Me.ClientsGrid.Size = New System.Drawing.Size(945, 490)
        Me.ClientsGrid.TabIndex = 72
        '
        'ClientsBindingSource
        '
        Me.ClientsBindingSource.DataMember = "Clientes"
        Me.ClientsBindingSource.DataSource = Me.ClientsDataSet
        '
        'ClientsDataSet
        '
        Me.ClientsDataSet.DataSetName = "DsClientes"
        Me.ClientsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.FixCodeCheck)
        Me.Panel2.Controls.Add(Me.TotalClientsValueLabel)
        Me.Panel2.Controls.Add(Me.TotalClientsCaptionLabel)
        Me.Panel2.Controls.Add(Me.EditModeOptions)
        Me.Panel2.Controls.Add(Me.ChangeColumnButton)
        Me.Panel2.Location = New System.Drawing.Point(12, 572)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(501, 64)
        Me.Panel2.TabIndex = 72
        '
        'FixCodeCheck
        '
        Appearance1.FontData.BoldAsString = "True"
        Appearance1.FontData.SizeInPoints = 9.0!
        Me.FixCodeCheck.Appearance = Appearance1
        Me.FixCodeCheck.Location = New System.Drawing.Point(5, 3)
        Me.FixCodeCheck.Name = "uchk_fijarcodesc"
        Me.FixCodeCheck.Size = New System.Drawing.Size(172, 20)
        Me.FixCodeCheck.TabIndex = 83
        Me.FixCodeCheck.Text = "Fijar Código"
        '
        'TotalClientsValueLabel
        '
        Me.TotalClientsValueLabel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TotalClientsValueLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalClientsValueLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalClientsValueLabel.Location = New System.Drawing.Point(394, 32)
        Me.TotalClientsValueLabel.Name = "lbl_total"
        Me.TotalClientsValueLabel.Size = New System.Drawing.Size(84, 23)
        Me.TotalClientsValueLabel.TabIndex = 65
        Me.TotalClientsValueLabel.Text = "0"
        Me.TotalClientsValueLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TotalClientsValueLabel.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TotalClientsValueLabel.VerFechaLimite = New Date(CType(0, Long))
        '
        'TotalClientsCaptionLabel
        '
        Me.TotalClientsCaptionLabel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalClientsCaptionLabel.Location = New System.Drawing.Point(358, 7)
        Me.TotalClientsCaptionLabel.Name = "LblFecha"
        Me.TotalClientsCaptionLabel.Size = New System.Drawing.Size(151, 19)
        Me.TotalClientsCaptionLabel.TabIndex = 64
        Me.TotalClientsCaptionLabel.Text = "Total Clientes Cargados"
        Me.TotalClientsCaptionLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EditModeOptions
        '
        Appearance2.FontData.BoldAsString = "True"
        Appearance2.FontData.SizeInPoints = 9.0!
        Me.EditModeOptions.Appearance = Appearance2
        Me.EditModeOptions.BorderStyle = Infragistics.Win.UIElementBorderStyle.None
        Me.EditModeOptions.CheckedIndex = 0
        Me.EditModeOptions.ItemAppearance = Appearance3
        ValueListItem1.DataValue = 0
        ValueListItem1.DisplayText = "Izquierda-Derecha"
        ValueListItem2.DataValue = 1
        ValueListItem2.DisplayText = "Arriba-Abajo"
        Me.EditModeOptions.Items.Add(ValueListItem1)
        Me.EditModeOptions.Items.Add(ValueListItem2)
        Me.EditModeOptions.Location = New System.Drawing.Point(5, 24)
        Me.EditModeOptions.Name = "uopt_edicion"
        Me.EditModeOptions.Size = New System.Drawing.Size(155, 35)
        Me.EditModeOptions.TabIndex = 22
        Me.EditModeOptions.Text = "Izquierda-Derecha"
        '
        'ChangeColumnButton
        '
        Me.ChangeColumnButton.Appearance = Appearance4
        Me.ChangeColumnButton.BackColor = System.Drawing.Color.Transparent
        Me.ChangeColumnButton.ConHover = True
        Me.ChangeColumnButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ChangeColumnButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.ChangeColumnButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeColumnButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ChangeColumnButton.Image = Nothing
        Me.ChangeColumnButton.Location = New System.Drawing.Point(206, 10)
        Me.ChangeColumnButton.Name = "btn_cambiar_col"
        Me.ChangeColumnButton.PressedAppearance = Appearance4
        Me.ChangeColumnButton.Size = New System.Drawing.Size(125, 43)
        Me.ChangeColumnButton.TabIndex = 23
        Me.ChangeColumnButton.Text = "CAMBIAR TODA LA COLUMNA"
        Me.ChangeColumnButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChangeColumnButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.KeyboardButton)
        Me.Panel1.Controls.Add(Me.ExitButton)
        Me.Panel1.Controls.Add(Me.RefreshButton)
        Me.Panel1.Controls.Add(Me.HelpButton)
        Me.Panel1.Location = New System.Drawing.Point(519, 572)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(438, 64)
        Me.Panel1.TabIndex = 71
        '
        'ExitButton
        '
        Me.ExitButton.Appearance = Appearance5
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Salir
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(328, 10)
        Me.ExitButton.Name = "btn_salir"
        Me.ExitButton.PressedAppearance = Appearance5
        Me.ExitButton.Size = New System.Drawing.Size(99, 43)
        Me.ExitButton.TabIndex = 27
        Me.ExitButton.Text = "SALIR"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'RefreshButton
        '
        Me.RefreshButton.Appearance = Appearance6
        Me.RefreshButton.BackColor = System.Drawing.Color.Transparent
        Me.RefreshButton.ConHover = True
        Me.RefreshButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.RefreshButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RefreshButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.RefreshButton.Image = Nothing
        Me.RefreshButton.Location = New System.Drawing.Point(220, 10)
        Me.RefreshButton.Name = "btn_actualizar"
        Me.RefreshButton.PressedAppearance = Appearance6
        Me.RefreshButton.Size = New System.Drawing.Size(99, 43)
        Me.RefreshButton.TabIndex = 26
        Me.RefreshButton.Text = "ACTUALIZAR"
        Me.RefreshButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RefreshButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'HelpButton
        '
        Me.HelpButton.Appearance = Appearance7
        Me.HelpButton.BackColor = System.Drawing.Color.Transparent
        Me.HelpButton.ConHover = True
        Me.HelpButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ayuda
        Me.HelpButton.Image = Nothing
        Me.HelpButton.Location = New System.Drawing.Point(8, 10)
        Me.HelpButton.Name = "btn_ayuda"
        Me.HelpButton.PressedAppearance = Appearance7
        Me.HelpButton.Size = New System.Drawing.Size(99, 43)
        Me.HelpButton.TabIndex = 25
        Me.HelpButton.Text = "AYUDA"
        Me.HelpButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HelpButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Ayuda
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.ClientEndEditor)
        Me.GroupBox1.Controls.Add(Me.ClientStartEditor)
        Me.GroupBox1.Controls.Add(Me.AllFieldsCheck)
        Me.GroupBox1.Controls.Add(Me.ResetButton)
        Me.GroupBox1.Controls.Add(Me.LoadButton)
        Me.GroupBox1.Controls.Add(Me.SearchClientFromButton)
        Me.GroupBox1.Controls.Add(Me.SearchClientToButton)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ClientFinalLabel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(945, 58)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parámetros de Selección"
        '
        'ClientEndEditor
        '
        Me.ClientEndEditor.Location = New System.Drawing.Point(395, 21)
        Me.ClientEndEditor.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.ClientEndEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ClientEndEditor.Name = "clientefin"
        Me.ClientEndEditor.Size = New System.Drawing.Size(106, 22)
        Me.ClientEndEditor.TabIndex = 3
        Me.ClientEndEditor.Value = Nothing
        '
        'ClientStartEditor
        '
        Me.ClientStartEditor.Location = New System.Drawing.Point(129, 22)
        Me.ClientStartEditor.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.ClientStartEditor.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ClientStartEditor.Name = "clienteini"
        Me.ClientStartEditor.Size = New System.Drawing.Size(106, 22)
        Me.ClientStartEditor.TabIndex = 1
        Me.ClientStartEditor.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'AllFieldsCheck
        '
        Appearance8.FontData.BoldAsString = "True"
        Appearance8.FontData.SizeInPoints = 9.0!
        Me.AllFieldsCheck.Appearance = Appearance8
        Me.AllFieldsCheck.Location = New System.Drawing.Point(555, 21)
        Me.AllFieldsCheck.Name = "uchk_tottot"
        Me.AllFieldsCheck.Size = New System.Drawing.Size(155, 20)
        Me.AllFieldsCheck.TabIndex = 17
        Me.AllFieldsCheck.Text = "Todos los Campos"
        '
        'ResetButton
        '
        Me.ResetButton.Appearance = Appearance9
        Me.ResetButton.BackColor = System.Drawing.Color.Transparent
        Me.ResetButton.ConHover = True
        Me.ResetButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ResetButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.ResetButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ResetButton.Image = Nothing
        Me.ResetButton.Location = New System.Drawing.Point(837, 14)
        Me.ResetButton.Name = "btn_inicializar"
        Me.ResetButton.PressedAppearance = Appearance9
        Me.ResetButton.Size = New System.Drawing.Size(94, 31)
        Me.ResetButton.TabIndex = 21
        Me.ResetButton.Tag = "2"
        Me.ResetButton.Text = "Inicializar"
        Me.ResetButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ResetButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'LoadButton
        '
        Me.LoadButton.Appearance = Appearance10
        Me.LoadButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadButton.ConHover = True
        Me.LoadButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.LoadButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadButton.Image = Nothing
        Me.LoadButton.Location = New System.Drawing.Point(721, 14)
        Me.LoadButton.Name = "btn_cargar"
        Me.LoadButton.PressedAppearance = Appearance10
        Me.LoadButton.Size = New System.Drawing.Size(94, 31)
        Me.LoadButton.TabIndex = 20
        Me.LoadButton.Tag = "2"
        Me.LoadButton.Text = "Cargar"
        Me.LoadButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SearchClientFromButton
        '
        Me.SearchClientFromButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchClientFromButton.CausesValidation = False
        Me.SearchClientFromButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchClientFromButton.Location = New System.Drawing.Point(507, 20)
        Me.SearchClientFromButton.Name = "btn_buscar_Clifin"
        Me.SearchClientFromButton.Size = New System.Drawing.Size(42, 23)
        Me.SearchClientFromButton.TabIndex = 4
        Me.SearchClientFromButton.TabStop = False
        Me.SearchClientFromButton.Tag = "2"
        Me.SearchClientFromButton.Text = ". . ."
        Me.SearchClientFromButton.UseVisualStyleBackColor = False
        '
        'SearchClientToButton
        '
        Me.SearchClientToButton.BackColor = System.Drawing.Color.Transparent
        Me.SearchClientToButton.CausesValidation = False
        Me.SearchClientToButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SearchClientToButton.Location = New System.Drawing.Point(241, 20)
        Me.SearchClientToButton.Name = "btn_buscarCLini"
        Me.SearchClientToButton.Size = New System.Drawing.Size(42, 23)
        Me.SearchClientToButton.TabIndex = 2
        Me.SearchClientToButton.TabStop = False
        Me.SearchClientToButton.Tag = "1"
        Me.SearchClientToButton.Text = ". . ."
        Me.SearchClientToButton.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 23)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Cliente Inicial"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ClientFinalLabel
        '
        Me.ClientFinalLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientFinalLabel.Location = New System.Drawing.Point(298, 20)
        Me.ClientFinalLabel.Name = "LblTerminal"
        Me.ClientFinalLabel.Size = New System.Drawing.Size(94, 23)
        Me.ClientFinalLabel.TabIndex = 60
        Me.ClientFinalLabel.Text = "Cliente Final"
        Me.ClientFinalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.ParamsCheckList)
        Me.UltraTabPageControl1.Controls.Add(Me.GroupBox2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(974, 653)
        '
        'ParamsCheckList
        '
        Me.ParamsCheckList.BackColor = System.Drawing.Color.White
        Me.ParamsCheckList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ParamsCheckList.CheckOnClick = True
        Me.ParamsCheckList.ColumnWidth = 300
        Me.ParamsCheckList.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ParamsCheckList.FormattingEnabled = True
        Me.ParamsCheckList.Location = New System.Drawing.Point(18, 34)
        Me.ParamsCheckList.MultiColumn = True
        Me.ParamsCheckList.Name = "chk_paramgen"
        Me.ParamsCheckList.Size = New System.Drawing.Size(933, 560)
        Me.ParamsCheckList.TabIndex = 79
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.LoadColumnsButton)
        Me.GroupBox2.Controls.Add(Me.SelectAllColumnsButton)
        Me.GroupBox2.Controls.Add(Me.SelectNoneColumnsButton)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(945, 621)
        Me.GroupBox2.TabIndex = 81
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Selección de Columnas"
        '
        'LoadColumnsButton
        '
        Me.LoadColumnsButton.Appearance = Appearance11
        Me.LoadColumnsButton.BackColor = System.Drawing.Color.Transparent
        Me.LoadColumnsButton.ConHover = True
        Me.LoadColumnsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.LoadColumnsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.LoadColumnsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadColumnsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.LoadColumnsButton.Image = Nothing
        Me.LoadColumnsButton.Location = New System.Drawing.Point(724, 581)
        Me.LoadColumnsButton.Name = "btn_cargar_gen"
        Me.LoadColumnsButton.PressedAppearance = Appearance11
        Me.LoadColumnsButton.Size = New System.Drawing.Size(94, 34)
        Me.LoadColumnsButton.TabIndex = 81
        Me.LoadColumnsButton.Tag = "2"
        Me.LoadColumnsButton.Text = "Cargar"
        Me.LoadColumnsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LoadColumnsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SelectAllColumnsButton
        '
        Me.SelectAllColumnsButton.Appearance = Appearance12
        Me.SelectAllColumnsButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectAllColumnsButton.ConHover = True
        Me.SelectAllColumnsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectAllColumnsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.SelectAllColumnsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectAllColumnsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectAllColumnsButton.Image = Nothing
        Me.SelectAllColumnsButton.Location = New System.Drawing.Point(843, 581)
        Me.SelectAllColumnsButton.Name = "btn_todo_gen"
        Me.SelectAllColumnsButton.PressedAppearance = Appearance12
        Me.SelectAllColumnsButton.Size = New System.Drawing.Size(45, 34)
        Me.SelectAllColumnsButton.TabIndex = 8
        Me.SelectAllColumnsButton.Text = "T"
        Me.SelectAllColumnsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectAllColumnsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'SelectNoneColumnsButton
        '
        Me.SelectNoneColumnsButton.Appearance = Appearance13
        Me.SelectNoneColumnsButton.BackColor = System.Drawing.Color.Transparent
        Me.SelectNoneColumnsButton.ConHover = True
        Me.SelectNoneColumnsButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SelectNoneColumnsButton.EstiloVisual = CapaRecursos.BotonNaranja.TipoEstiloVisual.Secundario
        Me.SelectNoneColumnsButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SelectNoneColumnsButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SelectNoneColumnsButton.Image = Nothing
        Me.SelectNoneColumnsButton.Location = New System.Drawing.Point(894, 581)
        Me.SelectNoneColumnsButton.Name = "btn_ningun_gen"
        Me.SelectNoneColumnsButton.PressedAppearance = Appearance13
        Me.SelectNoneColumnsButton.Size = New System.Drawing.Size(45, 34)
        Me.SelectNoneColumnsButton.TabIndex = 80
        Me.SelectNoneColumnsButton.Text = "N"
        Me.SelectNoneColumnsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SelectNoneColumnsButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'TabControlMain
        '
        Me.TabControlMain.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.TabControlMain.Controls.Add(Me.UltraTabPageControl1)
        Me.TabControlMain.Controls.Add(Me.MassEditTab)
        Me.TabControlMain.Location = New System.Drawing.Point(6, 6)
        Me.TabControlMain.Name = "ut_com"
        Me.TabControlMain.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.TabControlMain.Size = New System.Drawing.Size(978, 679)
        Me.TabControlMain.TabIndex = 67
        UltraTab1.TabPage = Me.MassEditTab
        UltraTab1.Text = "Modificación Masiva"
        UltraTab2.TabPage = Me.UltraTabPageControl1
        UltraTab2.Text = "Parámetros Generales"
        Me.TabControlMain.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(974, 653)
        '
        'KeyboardButton
        '
        Me.KeyboardButton.Appearance = Appearance14
        Me.KeyboardButton.BackColor = System.Drawing.Color.Transparent
        Me.KeyboardButton.ConHover = True
        Me.KeyboardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.KeyboardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeyboardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.KeyboardButton.Image = Nothing
        Me.KeyboardButton.Location = New System.Drawing.Point(113, 10)
        Me.KeyboardButton.Name = "btn_Teclado"
        Me.KeyboardButton.PressedAppearance = Appearance14
        Me.KeyboardButton.Size = New System.Drawing.Size(99, 43)
        Me.KeyboardButton.TabIndex = 116
        Me.KeyboardButton.Text = "Teclado"
        Me.KeyboardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KeyboardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'ClientBulkEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(989, 692)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "FormModMasivaClientes"
        Me.ShowInTaskbar = False
        Me.Text = "MODIFICACIÓN MASIVA DE CLIENTES"
        Me.PanelPpal.ResumeLayout(False)
        Me.MassEditTab.ResumeLayout(False)
        CType(Me.ClientsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.EditModeOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ClientEndEditor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientStartEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TabControlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControlMain As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents MassEditTab As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents ParamsCheckList As System.Windows.Forms.CheckedListBox
    Friend WithEvents SelectNoneColumnsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SelectAllColumnsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SearchClientFromButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents SearchClientToButton As CapaUtil.TellaNoBotonClick
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ClientFinalLabel As System.Windows.Forms.Label
    Friend WithEvents AllFieldsCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ResetButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents LoadButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents EditModeOptions As Infragistics.Win.UltraWinEditors.UltraOptionSet
    Friend WithEvents ChangeColumnButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents RefreshButton As CapaUtil.TellaNoBotonSinFoco
    Friend Shadows WithEvents HelpButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClientStartEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents ClientEndEditor As CapaUtil.TellaNoEditorNumerico
    Friend WithEvents TotalClientsValueLabel As CapaUtil.TellaNoLabelFormat
    Friend WithEvents TotalClientsCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents LoadColumnsButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents FixCodeCheck As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents ClientsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsDataSet As CapaDatos.DsClientes
    Friend WithEvents KeyboardButton As CapaUtil.TellaNoBotonSinFoco
End Class
