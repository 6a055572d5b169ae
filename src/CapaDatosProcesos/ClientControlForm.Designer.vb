<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientControlForm
    Inherits CapaUtil.FormBaseVisual

    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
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
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.SidePanel = New System.Windows.Forms.Panel
        Me.CopyDataButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ExitButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ClientCardButton = New CapaUtil.TellaNoBotonSinFoco
        Me.SaveSelectButton = New CapaUtil.TellaNoBotonSinFoco
        Me.ClientsGrid = New CapaUtil.TellaNoGrid
        Me.ClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ClientsDataSet = New CapaDatos.DsClientes
        Me.TouchKeyboard = New CapaUtil.zTecladoTactil
        Me.NifWarningLabel = New CapaUtil.TellaNoLabelParpadeo
        Me.PanelPpal.SuspendLayout()
        Me.SidePanel.SuspendLayout()
        CType(Me.ClientsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelPpal
        '
        Me.PanelPpal.Controls.Add(Me.ClientsGrid)
        Me.PanelPpal.Controls.Add(Me.SidePanel)
        Me.PanelPpal.Controls.Add(Me.TouchKeyboard)
        Me.PanelPpal.Size = New System.Drawing.Size(772, 543)
        '
        'Panel2
        '
        Me.SidePanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.SidePanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SidePanel.Controls.Add(Me.NifWarningLabel)
        Me.SidePanel.Controls.Add(Me.CopyDataButton)
        Me.SidePanel.Controls.Add(Me.ExitButton)
        Me.SidePanel.Controls.Add(Me.ClientCardButton)
        Me.SidePanel.Controls.Add(Me.SaveSelectButton)
        Me.SidePanel.Location = New System.Drawing.Point(629, 4)
        Me.SidePanel.Name = "Panel2"
        Me.SidePanel.Size = New System.Drawing.Size(140, 308)
        Me.SidePanel.TabIndex = 27
        '
        'Funcion2
        '
        Me.CopyDataButton.Appearance = Appearance1
        Me.CopyDataButton.BackColor = System.Drawing.Color.Transparent
        Me.CopyDataButton.ConHover = True
        Me.CopyDataButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.CopyDataButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyDataButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.CopyDataButton.Image = Nothing
        Me.CopyDataButton.Location = New System.Drawing.Point(9, 177)
        Me.CopyDataButton.Name = "Funcion2"
        Me.CopyDataButton.PressedAppearance = Appearance1
        Me.CopyDataButton.Size = New System.Drawing.Size(120, 50)
        Me.CopyDataButton.TabIndex = 50
        Me.CopyDataButton.Text = "Copiar Datos Para Envío"
        Me.CopyDataButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CopyDataButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        Me.CopyDataButton.Visible = False
        '
        'Funcion1
        '
        Me.ExitButton.Appearance = Appearance2
        Me.ExitButton.BackColor = System.Drawing.Color.Transparent
        Me.ExitButton.ConHover = True
        Me.ExitButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ExitButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Eliminar
        Me.ExitButton.Image = Nothing
        Me.ExitButton.Location = New System.Drawing.Point(9, 242)
        Me.ExitButton.Name = "Funcion1"
        Me.ExitButton.PressedAppearance = Appearance2
        Me.ExitButton.Size = New System.Drawing.Size(120, 50)
        Me.ExitButton.TabIndex = 48
        Me.ExitButton.Text = "Salir"
        Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ExitButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Salir
        '
        'Funcion3
        '
        Me.ClientCardButton.Appearance = Appearance3
        Me.ClientCardButton.BackColor = System.Drawing.Color.Transparent
        Me.ClientCardButton.ConHover = True
        Me.ClientCardButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.ClientCardButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientCardButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.ClientCardButton.Image = Nothing
        Me.ClientCardButton.Location = New System.Drawing.Point(9, 108)
        Me.ClientCardButton.Name = "Funcion3"
        Me.ClientCardButton.PressedAppearance = Appearance3
        Me.ClientCardButton.Size = New System.Drawing.Size(120, 50)
        Me.ClientCardButton.TabIndex = 47
        Me.ClientCardButton.Text = "Ficha Cliente"
        Me.ClientCardButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClientCardButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'Funcion5
        '
        Me.SaveSelectButton.Appearance = Appearance4
        Me.SaveSelectButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveSelectButton.ConHover = True
        Me.SaveSelectButton.DialogResult = System.Windows.Forms.DialogResult.None
        Me.SaveSelectButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveSelectButton.Icono = CapaRecursos.BotonNaranja.IconoBoton.Ninguno
        Me.SaveSelectButton.Image = Nothing
        Me.SaveSelectButton.Location = New System.Drawing.Point(9, 38)
        Me.SaveSelectButton.Name = "Funcion5"
        Me.SaveSelectButton.PressedAppearance = Appearance4
        Me.SaveSelectButton.Size = New System.Drawing.Size(120, 50)
        Me.SaveSelectButton.TabIndex = 46
        Me.SaveSelectButton.Text = "Grabar/Selec."
        Me.SaveSelectButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SaveSelectButton.VerBotonComo = CapaUtil.TellaNoBotonSinFoco.TipoBoton.Normal
        '
        'GClientes
        '
        Me.ClientsGrid.ArribaAbajo = False
        Me.ClientsGrid.AsignarLayoutEdicion = False
        Me.ClientsGrid.AsignarLayoutLectura = True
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
        UltraGridColumn22.Header.VisiblePosition = 23
        UltraGridColumn23.Header.VisiblePosition = 24
        UltraGridColumn24.Header.VisiblePosition = 25
        UltraGridColumn25.Header.VisiblePosition = 26
        UltraGridColumn26.Header.VisiblePosition = 27
        UltraGridColumn27.Header.VisiblePosition = 28
        UltraGridColumn28.Header.VisiblePosition = 29
        UltraGridColumn29.Header.VisiblePosition = 30
        UltraGridColumn30.Header.VisiblePosition = 31
        UltraGridColumn31.Header.VisiblePosition = 35
        UltraGridColumn32.Header.VisiblePosition = 33
        UltraGridColumn33.Header.VisiblePosition = 21
        UltraGridColumn34.Header.VisiblePosition = 32
        UltraGridColumn35.Header.VisiblePosition = 34
        UltraGridColumn36.Header.VisiblePosition = 36
        UltraGridColumn37.Header.VisiblePosition = 37
        UltraGridColumn38.Header.VisiblePosition = 38
        UltraGridColumn39.Header.VisiblePosition = 40
        UltraGridColumn40.Header.VisiblePosition = 41
        UltraGridColumn41.Header.VisiblePosition = 42
        UltraGridColumn42.Header.VisiblePosition = 43
        UltraGridColumn43.Header.VisiblePosition = 44
        UltraGridColumn44.Header.VisiblePosition = 45
        UltraGridColumn45.Header.VisiblePosition = 46
        UltraGridColumn46.Header.VisiblePosition = 47
        UltraGridColumn47.Header.VisiblePosition = 48
        UltraGridColumn48.Header.VisiblePosition = 49
        UltraGridColumn49.Header.VisiblePosition = 50
        UltraGridColumn50.Header.VisiblePosition = 51
        UltraGridColumn51.Header.VisiblePosition = 52
        UltraGridColumn52.Header.VisiblePosition = 53
        UltraGridColumn53.Header.VisiblePosition = 54
        UltraGridColumn54.Header.VisiblePosition = 55
        UltraGridColumn55.Header.VisiblePosition = 56
        UltraGridColumn56.Header.VisiblePosition = 57
        UltraGridColumn57.Header.VisiblePosition = 58
        UltraGridColumn58.Header.VisiblePosition = 59
        UltraGridColumn59.Header.VisiblePosition = 60
        UltraGridColumn60.Header.VisiblePosition = 61
        UltraGridColumn61.Header.VisiblePosition = 62
        UltraGridColumn62.Header.VisiblePosition = 63
        UltraGridColumn63.Header.VisiblePosition = 64
        UltraGridColumn64.Header.VisiblePosition = 65
        UltraGridColumn65.Header.VisiblePosition = 66
        UltraGridColumn66.Header.VisiblePosition = 67
        UltraGridColumn67.Header.VisiblePosition = 68
        UltraGridColumn68.Header.VisiblePosition = 69
        UltraGridColumn69.Header.VisiblePosition = 70
        UltraGridColumn70.Header.VisiblePosition = 71
        UltraGridColumn71.Header.VisiblePosition = 72
        UltraGridColumn72.Header.VisiblePosition = 73
        UltraGridColumn73.Header.VisiblePosition = 74
        UltraGridColumn74.Header.VisiblePosition = 75
        UltraGridColumn75.Header.VisiblePosition = 76
        UltraGridColumn76.Header.VisiblePosition = 77
        UltraGridColumn77.Header.VisiblePosition = 78
        UltraGridColumn78.Header.VisiblePosition = 79
        UltraGridColumn79.Header.VisiblePosition = 80
        UltraGridColumn80.Header.VisiblePosition = 81
        UltraGridColumn81.Header.VisiblePosition = 82
        UltraGridColumn82.Header.VisiblePosition = 83
        UltraGridColumn83.Header.VisiblePosition = 84
        UltraGridColumn84.Header.VisiblePosition = 85
        UltraGridColumn85.Header.VisiblePosition = 86
        UltraGridColumn86.Header.VisiblePosition = 87
        UltraGridColumn87.Header.VisiblePosition = 88
        UltraGridColumn88.Header.VisiblePosition = 89
        UltraGridColumn89.Header.VisiblePosition = 90
        UltraGridColumn90.Header.VisiblePosition = 91
        UltraGridColumn91.Header.VisiblePosition = 92
        UltraGridColumn92.Header.VisiblePosition = 93
        UltraGridColumn93.Header.VisiblePosition = 94
        UltraGridColumn94.Header.VisiblePosition = 95
        UltraGridColumn95.Header.VisiblePosition = 96
        UltraGridColumn96.Header.VisiblePosition = 97
        UltraGridColumn97.Header.VisiblePosition = 98
        UltraGridColumn98.Header.VisiblePosition = 99
        UltraGridColumn99.Header.VisiblePosition = 100
        UltraGridColumn100.Header.VisiblePosition = 101
        UltraGridColumn101.Header.VisiblePosition = 102
        UltraGridColumn102.Header.VisiblePosition = 103
        UltraGridColumn103.Header.VisiblePosition = 104
        UltraGridColumn104.Header.VisiblePosition = 105
        UltraGridColumn105.Header.VisiblePosition = 106
        UltraGridColumn106.Header.VisiblePosition = 107
        UltraGridColumn107.Header.VisiblePosition = 108
        UltraGridColumn108.Header.VisiblePosition = 109
        UltraGridColumn109.Header.VisiblePosition = 110
        UltraGridColumn110.Header.VisiblePosition = 22
        UltraGridColumn111.Header.VisiblePosition = 111
        UltraGridColumn112.Header.VisiblePosition = 112
        UltraGridColumn113.Header.VisiblePosition = 113
        UltraGridColumn114.Header.VisiblePosition = 114
        UltraGridColumn115.Header.VisiblePosition = 115
        UltraGridColumn116.Header.VisiblePosition = 116
        UltraGridColumn117.Header.VisiblePosition = 117
        UltraGridColumn118.Header.VisiblePosition = 118
        UltraGridColumn119.Header.VisiblePosition = 119
        UltraGridColumn120.Header.VisiblePosition = 120
        UltraGridColumn121.Header.VisiblePosition = 121
        UltraGridColumn122.Header.VisiblePosition = 122
        UltraGridColumn123.Header.VisiblePosition = 123
        UltraGridColumn124.Header.VisiblePosition = 124
        UltraGridColumn125.Header.VisiblePosition = 125
        UltraGridColumn126.Header.VisiblePosition = 126
        UltraGridColumn127.Header.VisiblePosition = 127
        UltraGridColumn128.Header.VisiblePosition = 128
        UltraGridColumn129.Header.VisiblePosition = 129
        UltraGridColumn130.Header.VisiblePosition = 130
        UltraGridColumn131.Header.VisiblePosition = 131
        UltraGridColumn132.Header.VisiblePosition = 132
        UltraGridColumn133.Header.VisiblePosition = 133
        UltraGridColumn134.Header.VisiblePosition = 134
        UltraGridColumn135.Header.VisiblePosition = 135
        UltraGridColumn136.Header.VisiblePosition = 136
        UltraGridColumn137.Header.VisiblePosition = 137
        UltraGridColumn138.Header.VisiblePosition = 138
        UltraGridColumn139.Header.VisiblePosition = 139
        UltraGridColumn140.Header.VisiblePosition = 140
        UltraGridColumn141.Header.VisiblePosition = 141
        UltraGridColumn142.Header.VisiblePosition = 142
        UltraGridColumn143.Header.VisiblePosition = 143
        UltraGridColumn144.Header.VisiblePosition = 144
        UltraGridColumn145.Header.VisiblePosition = 145
        UltraGridColumn146.Header.VisiblePosition = 146
        UltraGridColumn147.Header.VisiblePosition = 147
        UltraGridColumn148.Header.VisiblePosition = 148
        UltraGridColumn149.Header.VisiblePosition = 149
        UltraGridColumn150.Header.VisiblePosition = 150
        UltraGridColumn151.Header.VisiblePosition = 151
        UltraGridColumn152.Header.VisiblePosition = 152
        UltraGridColumn153.Header.VisiblePosition = 153
        UltraGridColumn154.Header.VisiblePosition = 154
        UltraGridColumn155.Header.VisiblePosition = 155
        UltraGridColumn156.Header.VisiblePosition = 156
        UltraGridColumn157.Header.VisiblePosition = 157
        UltraGridColumn158.Header.VisiblePosition = 158
        UltraGridColumn159.Header.VisiblePosition = 159
        UltraGridColumn160.Header.VisiblePosition = 160
        UltraGridColumn161.Header.VisiblePosition = 161
        UltraGridColumn162.Header.VisiblePosition = 162
        UltraGridColumn163.Header.VisiblePosition = 163
        UltraGridColumn164.Header.VisiblePosition = 164
        UltraGridColumn165.Header.VisiblePosition = 165
        UltraGridColumn166.Header.VisiblePosition = 166
        UltraGridColumn167.Header.VisiblePosition = 167
        UltraGridColumn168.Header.VisiblePosition = 168
        UltraGridColumn169.Header.VisiblePosition = 169
        UltraGridColumn170.Header.VisiblePosition = 170
        UltraGridColumn171.Header.VisiblePosition = 171
        UltraGridColumn172.Header.VisiblePosition = 172
        UltraGridColumn173.Header.VisiblePosition = 173
        UltraGridColumn174.Header.VisiblePosition = 174
        UltraGridColumn175.Header.VisiblePosition = 175
        UltraGridColumn176.Header.VisiblePosition = 176
        UltraGridColumn177.Header.VisiblePosition = 177
        UltraGridColumn178.Header.VisiblePosition = 178
        UltraGridColumn179.Header.VisiblePosition = 179
        UltraGridColumn180.Header.VisiblePosition = 180
        UltraGridColumn181.Header.VisiblePosition = 181
        UltraGridColumn182.Header.VisiblePosition = 182
        UltraGridColumn183.Header.VisiblePosition = 183
        UltraGridColumn184.Header.VisiblePosition = 184
        UltraGridColumn185.Header.VisiblePosition = 185
        UltraGridColumn186.Header.VisiblePosition = 186
        UltraGridColumn187.Header.VisiblePosition = 187
        UltraGridColumn188.Header.VisiblePosition = 188
        UltraGridColumn189.Header.VisiblePosition = 189
        UltraGridColumn190.Header.VisiblePosition = 190
        UltraGridColumn191.Header.VisiblePosition = 191
        UltraGridColumn192.Header.VisiblePosition = 192
        UltraGridColumn193.Header.VisiblePosition = 193
        UltraGridColumn194.Header.VisiblePosition = 195
        UltraGridColumn195.Header.VisiblePosition = 197
        UltraGridColumn196.Header.VisiblePosition = 199
        UltraGridColumn197.Header.VisiblePosition = 201
        UltraGridColumn198.Header.VisiblePosition = 202
        UltraGridColumn199.Header.VisiblePosition = 39
        UltraGridColumn200.Header.VisiblePosition = 194
        UltraGridColumn201.Header.VisiblePosition = 196
        UltraGridColumn202.Header.VisiblePosition = 198
        UltraGridColumn203.Header.VisiblePosition = 200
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
        Me.ClientsGrid.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
        Appearance5.BackColor = System.Drawing.Color.Lavender
        Appearance5.BackColor2 = System.Drawing.Color.SlateGray
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance5.FontData.BoldAsString = "True"
        Appearance5.FontData.Name = "Arial"
        Appearance5.FontData.SizeInPoints = 9.0!
        Appearance5.ForeColor = System.Drawing.Color.Black
        Appearance5.ThemedElementAlpha = Infragistics.Win.Alpha.Transparent
        Me.ClientsGrid.DisplayLayout.Override.HeaderAppearance = Appearance5
        Me.ClientsGrid.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortSingle
        Appearance6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientsGrid.DisplayLayout.Override.RowAlternateAppearance = Appearance6
        Appearance7.BackColor = System.Drawing.Color.Lavender
        Appearance7.ForeColor = System.Drawing.Color.Black
        Me.ClientsGrid.DisplayLayout.Override.RowAppearance = Appearance7
        Appearance8.BackColor = System.Drawing.Color.Lavender
        Me.ClientsGrid.DisplayLayout.Override.RowSelectorAppearance = Appearance8
        Me.ClientsGrid.DisplayLayout.Override.SummaryDisplayArea = Infragistics.Win.UltraWinGrid.SummaryDisplayAreas.InGroupByRows
        Appearance9.BackColor = System.Drawing.Color.SlateGray
        Appearance9.FontData.BoldAsString = "True"
        Appearance9.FontData.Name = "Arial"
        Appearance9.FontData.SizeInPoints = 9.0!
        Appearance9.ForeColor = System.Drawing.Color.White
        Me.ClientsGrid.DisplayLayout.Override.SummaryFooterCaptionAppearance = Appearance9
        Me.ClientsGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClientsGrid.Location = New System.Drawing.Point(4, 4)
        Me.ClientsGrid.Name = "GClientes"
        Me.ClientsGrid.Size = New System.Drawing.Size(619, 308)
        Me.ClientsGrid.TabIndex = 29
        '
        'BindingSource1
        '
        Me.ClientsBindingSource.DataMember = "Clientes"
        Me.ClientsBindingSource.DataSource = Me.ClientsDataSet
        '
        'DsClientes1
        '
        Me.ClientsDataSet.DataSetName = "DsClientes"
        Me.ClientsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ZTecladoTactil1
        '
        Me.TouchKeyboard.BackColor = System.Drawing.SystemColors.Control
        Me.TouchKeyboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TouchKeyboard.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TouchKeyboard.Location = New System.Drawing.Point(4, 318)
        Me.TouchKeyboard.Name = "ZTecladoTactil1"
        Me.TouchKeyboard.Size = New System.Drawing.Size(765, 222)
        Me.TouchKeyboard.TabIndex = 26
        Me.TouchKeyboard.zColorFondoTitulo = System.Drawing.Color.White
        Me.TouchKeyboard.zColorFuenteTitulo = System.Drawing.Color.Red
        Me.TouchKeyboard.zControlTexto = Nothing
        Me.TouchKeyboard.zCursores = True
        Me.TouchKeyboard.zEntradaTexto = False
        Me.TouchKeyboard.zEnviarPulsacionToParentOwner = False
        Me.TouchKeyboard.zPosicionFija = False
        Me.TouchKeyboard.zTitulo = "Descripción Teclado"
        Me.TouchKeyboard.zVisualizarTitulo = False
        '
        'lblAvisoNIF
        '
        Me.NifWarningLabel.Activo = False
        Me.NifWarningLabel.BackColor = System.Drawing.Color.Red
        Me.NifWarningLabel.BackColor1 = System.Drawing.Color.Blue
        Me.NifWarningLabel.BackColor2 = System.Drawing.Color.Red
        Me.NifWarningLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NifWarningLabel.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NifWarningLabel.ForeColor = System.Drawing.Color.White
        Me.NifWarningLabel.ForeColor1 = System.Drawing.Color.Yellow
        Me.NifWarningLabel.ForeColor2 = System.Drawing.Color.White
        Me.NifWarningLabel.Intervalo = 500
        Me.NifWarningLabel.Location = New System.Drawing.Point(9, 4)
        Me.NifWarningLabel.Name = "lblAvisoNIF"
        Me.NifWarningLabel.Size = New System.Drawing.Size(38, 25)
        Me.NifWarningLabel.TabIndex = 412
        Me.NifWarningLabel.Text = "!"
        Me.NifWarningLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.NifWarningLabel.Visible = False
        '
        'FormTpvClientesTactil
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(772, 543)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.Name = "FormTpvClientesTactil"
        Me.ShowInTaskbar = False
        Me.Text = "CONTROL DE CLIENTES"
        Me.PanelPpal.ResumeLayout(False)
        Me.SidePanel.ResumeLayout(False)
        CType(Me.ClientsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TouchKeyboard As CapaUtil.zTecladoTactil
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents ClientsDataSet As CapaDatos.DsClientes
    Friend WithEvents ClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ClientsGrid As CapaUtil.TellaNoGrid
    Friend WithEvents ExitButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents CopyDataButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents ClientCardButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents SaveSelectButton As CapaUtil.TellaNoBotonSinFoco
    Friend WithEvents NifWarningLabel As CapaUtil.TellaNoLabelParpadeo
End Class
