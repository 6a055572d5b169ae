Namespace DsClientesTableAdapters
    
    Partial Public Class ClientesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overridable Overloads Function Delete(ByVal Original_Codigo As Decimal, ByVal Original_Nombre_Fiscal As String, ByVal Original_Nombre_Comercial As String, ByVal Original_Alias As String, ByVal Original_Direccion As String, ByVal Original_Codigo_Postal As String, ByVal Original_Poblacion As String, ByVal Original_Provincia As String, ByVal Original_Tel_Fijo As String, ByVal Original_Tel_Movil As String, ByVal Original_Nif As String, ByVal Original_E_Mail As String, ByVal Original_Observaciones As String, ByVal Original_Descuento As Decimal, ByVal Original_Cliente_Habitual As Boolean, ByVal Original_Tipo_Precio As Decimal, ByVal Original_Forma_Pago As Decimal, ByVal Original_Recargo_Equiv As Boolean, ByVal Original_Dia_Pago1 As Decimal, ByVal Original_Dia_Pago2 As Decimal, ByVal Original_Cuenta_Corriente As String, ByVal Original_Credito As Boolean, ByVal Original_Facturar_Desde_Tpv_Que_Hacer As Decimal, ByVal Original_Terminal_Facturar As Decimal, ByVal Original_Pedir_Cobro_Facturar_Tpv As Boolean, ByVal Original_Imp_Pendiente_Cobrar As Decimal, ByVal Original_Imp_Pendiente_Facturar As Decimal, ByVal Original_Total_Credito_Pendiente As Decimal, ByVal Original_Imp_Max_Credito As Decimal, ByVal Original_Avisar_Credito_Superado As Boolean, ByVal Original_No_Pend_Si_Credito_Superado As Boolean, ByVal Original_Emitir_Fra_Por_Empleado As Boolean, ByVal Original_Cuenta_PGC As String, ByVal Original_Bloquear_Si_Credito_Superado As Boolean, ByVal Original_Bloquear_Ventas As Boolean, ByVal Original_Codigo_Agencia_Transporte As Decimal, ByVal Original_Codigo_Postal_Envio As String, ByVal Original_Codigo_Postal_Trazabilidad As String, ByVal Original_Dias_Vto_Vacaciones1 As Decimal, ByVal Original_Dias_Vto_Vacaciones2 As Decimal, ByVal Original_Dias_Vto_Vacaciones3 As Decimal, ByVal Original_Dias_Vto_Vacaciones4 As Decimal, ByVal Original_Direccion1_Envio As String, ByVal Original_Direccion2 As String, ByVal Original_Direccion2_Envio As String, ByVal Original_Direccion_Banco As String, ByVal Original_Direccion_Trazabilidad As String, ByVal Original_EMail_Banco As String, ByVal Original_EMail_Envio As String, ByVal Original_EMail_Trazabilidad As String, ByVal Original_En_Vacaciones_No_Albaranes As Boolean, ByVal Original_En_Vacaciones_No_Facturas As Boolean, ByVal Original_En_Vacaciones_No_Pedidos As Boolean, ByVal Original_Fax As String, ByVal Original_Fax_Envio As String, ByVal Original_Fecha_Alta As Date, ByVal Original_Fecha_Final_Bloqueo As Date, ByVal Original_Fecha_Final_Vacaciones1 As Date, ByVal Original_Fecha_Final_Vacaciones2 As Date, ByVal Original_Fecha_Final_Vacaciones3 As Date, ByVal Original_Fecha_Final_Vacaciones4 As Date, ByVal Original_Fecha_Inicio_Bloqueo As Date, ByVal Original_Fecha_Inicio_Vacaciones1 As Date, ByVal Original_Fecha_Inicio_Vacaciones2 As Date, ByVal Original_Fecha_Inicio_Vacaciones3 As Date, ByVal Original_Fecha_Inicio_Vacaciones4 As Date, ByVal Original_Fecha_Vto_Vacaciones1 As Date, ByVal Original_Fecha_Vto_Vacaciones2 As Date, ByVal Original_Fecha_Vto_Vacaciones3 As Date, ByVal Original_Fecha_Vto_Vacaciones4 As Date, ByVal Original_Forma_Envio As String, ByVal Original_Importe_Pendiente_Albaranes As Decimal, ByVal Original_Importe_Pendiente_Facturas As Decimal, ByVal Original_Importe_Pendiente_Pedidos As Decimal, ByVal Original_Inicio_Cta_IBAN As String, ByVal Original_Minimo_A_Facturar As Decimal, ByVal Original_Motivo_Bloqueo As String, ByVal Original_Nombre_Banco As String, ByVal Original_Num_Copias_Fra As Decimal, ByVal Original_Poblacion_Banco As String, ByVal Original_Poblacion_Envio As String, ByVal Original_Poblacion_Trazabilidad As String, ByVal Original_Porcen_Comision As Decimal, ByVal Original_Porcen_Retencion As Decimal, ByVal Original_Provincia_Envio As String, ByVal Original_Representante As Decimal, ByVal Original_Responsable_Trazabilidad As String, ByVal Original_Retencion As Boolean, ByVal Original_Telefono1_Envio As String, ByVal Original_Telefono1_Trazabilidad As String, ByVal Original_Telefono2 As String, ByVal Original_Telefono2_Envio As String, ByVal Original_Telefono2_Trazabilidad As String, ByVal Original_Telefono_Banco As String, ByVal Original_Total_Credito_Disponible As Decimal, ByVal Original_Una_Fra_Por_Albaran As Boolean, ByVal Original_Web As String, ByVal Original_Zona As Decimal, ByVal Original_Codigo_Iva As Decimal, ByVal Original_NoEnviar_Documentacion_Email As Boolean, ByVal Original_Pais As String, ByVal Original_Persona_QueEfectua_BloqueoVentas As String, ByVal Original_Porcen_Retencion_Comercial As Decimal, ByVal Original_RiesgoEnEmpresaDeCredito As Decimal, ByVal Original_Tipo_Cliente As Decimal, ByVal Original_Tipo_Remesa As Decimal, ByVal Original_Tpv_QueTarifaAplicar As Decimal, ByVal Original_UnaFra_Por_Delegacion As Boolean, ByVal Original_UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion As Boolean, ByVal Original_Aplicar_Tarifa_En_Venta As Boolean, ByVal Original_Albaranes_No_Valorados As Boolean, ByVal Original_Aplicar_Ofertas_En_TPV As Boolean, ByVal Original_Cliente_Modificado As Boolean, ByVal Original_Tarifa_Cliente As Decimal, ByVal Original_Opcion_Documentos_Tpv As Decimal, ByVal Original_Serie_Venta_Tpv As String, ByVal Original_Relaciones_Publicas As Decimal, ByVal Original_ClienteDePago_EnTicketsPendientes As Decimal, ByVal Original_Fecha_Nacimiento As Date, ByVal Original_Ficha_Entrada1 As Decimal, ByVal Original_Ficha_Entrada2 As Decimal, ByVal Original_Ficha_Entrada3 As Decimal, ByVal Original_Ficha_Entrada4 As Decimal, ByVal Original_Ficha_Entrada5 As Decimal, ByVal Original_Hombre_Mujer As Decimal, ByVal Original_Recordatorio_DescDia1 As String, ByVal Original_Recordatorio_DescDia2 As String, ByVal Original_Recordatorio_DescDia3 As String, ByVal Original_Recordatorio_DescDiaMes1 As String, ByVal Original_Recordatorio_DescDiaMes2 As String, ByVal Original_Recordatorio_DescDiaMes3 As String, ByVal Original_Recordatorio_Descripcion1 As String, ByVal Original_Recordatorio_Descripcion2 As String, ByVal Original_Recordatorio_Descripcion3 As String, ByVal Original_Recordatorio_Dia1 As Decimal, ByVal Original_Recordatorio_Dia2 As Decimal, ByVal Original_Recordatorio_Dia3 As Decimal, ByVal Original_Recordatorio_DiaMes1 As Decimal, ByVal Original_Recordatorio_DiaMes2 As Decimal, ByVal Original_Recordatorio_DiaMes3 As Decimal, ByVal Original_Recordatorio_DiaMes4 As Decimal, ByVal Original_Recordatorio_DiaMes5 As Decimal, ByVal Original_Recordatorio_DiaMes6 As Decimal, ByVal Original_Recordatorio_Fecha1 As Date, ByVal Original_Recordatorio_Fecha2 As Date, ByVal Original_Recordatorio_Fecha3 As Date, ByVal Original_Ruta_Foto As String, ByVal Original_Enviar_Email_Publicidad As Boolean, ByVal Original_Fecha_Fusion As Date, ByVal Original_Puntos_Fusion As Decimal, ByVal Original_Deshabilitar_Sin_Empleado As Boolean, ByVal Original_Importe_Cobrado_Albaranes As Decimal, ByVal Original_SEPA_BIC As String, ByVal Original_SEPA_Estado_Recibos As Decimal, ByVal Original_SEPA_IBAM_Anterior As String, ByVal Original_SEPA_Cta_Corriente_Anterior As String, ByVal Original_SEPA_Notificar_Cambio_Cuenta As Boolean, ByVal Original_SEPA_Notificar_cambio_Banco As Boolean, ByVal Original_SEPA_Codigo_Mandato As String, ByVal Original_SEPA_Fecha_Mandato As Date, ByVal Original_SEPA_Comunicar_Ref_Mandato As Boolean, ByVal Original_SEPA_Codigo_Pais As String, ByVal Original_Codigo_Pulsera As String, ByVal Original_AvisosEnAlbaranes As String, ByVal Original_Codigo_Calle_SDO As Decimal, ByVal Original_Numero_SDO As String, ByVal Original_Codigo_Calle_Envio_SDO As Decimal, ByVal Original_Direccion_Envio_SDO As String, ByVal Original_Numero_Envio_SDO As String, ByVal Original_Codigo_Postal_Envio_SDO As String, ByVal Original_Poblacion_Envio_SDO As String, ByVal Original_Tel_Fijo_Envio_SDO As String, ByVal Original_Tel_Movil_Envio_SDO As String, ByVal Original_Entrega_Cliente_SDO As Decimal, ByVal Original_Nota_Ultimo_Pedido1_SDO As String, ByVal Original_Nota_Ultimo_Pedido2_SDO As String, ByVal Original_Nota_Ultimo_Pedido3_SDO As String, ByVal Original_Nota_Ultimo_Pedido4_SDO As String, ByVal Original_Tipo_Ultimo_Consumo_SDO As Decimal, ByVal Original_Numero_Ultimo_Consumo_SDO As Decimal, ByVal Original_Terminal_Ultimo_Consumo_SDO As Decimal, ByVal Original_Fecha_Ultimo_Consumo_SDO As Date, ByVal Original_Importe_Ultimo_Consumo_SDO As Decimal, ByVal Original_Total_Ventas_Mes_SDO As Decimal, ByVal Original_Numero_Ventas_Mes_SDO As Decimal, ByVal Original_Mes_Ventas_SDO As Decimal, ByVal Original_Total_ventas_Anyo_SDO As Decimal, ByVal Original_Numero_Ventas_Anyo_SDO As Decimal, ByVal Original_Anyo_Ventas_SDO As Decimal, ByVal Original_Total_Ventas_SDO As Decimal, ByVal Original_Numero_Ventas_SDO As Decimal, ByVal Original_Serie_Venta_Tpv2 As String, ByVal Original_Serie_Venta_Tpv3 As String, ByVal Original_Perfil_Plus As Decimal, ByVal Original_Fecha_CaducidadTarjeta As Date, ByVal Original_SubTarjeta_Activa As Decimal, ByVal Original_Cliente_Inactivo As Boolean, ByVal Original_Motivo_Cliente_Inactivo As String, ByVal Original_Numero_Identificacion_Local_TarjetasPrepago As String, ByVal Original_TipoDocumento_Cliente As Decimal, ByVal Original_CodigoAlternativoCliente As String, ByVal Original_Serie_Ultimo_Consumo_SDO As String, ByVal Original_CodigoPaisResidencia_Cliente As Integer, ByVal Original_Nombre_Fiscal_Largo As String, ByVal Original_BloquearCargaTarjetaPrepago_EnVending As Boolean) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Codigo,Decimal)
            If (Original_Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_Nombre_Fiscal,String)
            End If
            If (Original_Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Comercial")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Nombre_Comercial,String)
            End If
            If (Original_Alias Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Alias")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_Alias,String)
            End If
            If (Original_Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Direccion,String)
            End If
            If (Original_Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Codigo_Postal,String)
            End If
            If (Original_Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Poblacion,String)
            End If
            If (Original_Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Provincia,String)
            End If
            If (Original_Tel_Fijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Tel_Fijo,String)
            End If
            If (Original_Tel_Movil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Tel_Movil,String)
            End If
            If (Original_Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nif")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Nif,String)
            End If
            If (Original_E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_E_Mail")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_E_Mail,String)
            End If
            If (Original_Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Observaciones")
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Observaciones,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Descuento,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Cliente_Habitual,Boolean)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_Tipo_Precio,Decimal)
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Forma_Pago,Decimal)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Recargo_Equiv,Boolean)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_Dia_Pago1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Dia_Pago2,Decimal)
            If (Original_Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_Corriente")
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_Cuenta_Corriente,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_Credito,Boolean)
            Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_Facturar_Desde_Tpv_Que_Hacer,Decimal)
            Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Terminal_Facturar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_Pedir_Cobro_Facturar_Tpv,Boolean)
            Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Imp_Pendiente_Cobrar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_Imp_Pendiente_Facturar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_Total_Credito_Pendiente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_Imp_Max_Credito,Decimal)
            Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_Avisar_Credito_Superado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_No_Pend_Si_Credito_Superado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_Emitir_Fra_Por_Empleado,Boolean)
            If (Original_Cuenta_PGC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Cuenta_PGC")
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_Cuenta_PGC,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_Bloquear_Si_Credito_Superado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_Bloquear_Ventas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_Codigo_Agencia_Transporte,Decimal)
            If (Original_Codigo_Postal_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_Codigo_Postal_Envio,String)
            End If
            If (Original_Codigo_Postal_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_Codigo_Postal_Trazabilidad,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_Dias_Vto_Vacaciones1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_Dias_Vto_Vacaciones2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(40).Value = CType(Original_Dias_Vto_Vacaciones3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_Dias_Vto_Vacaciones4,Decimal)
            If (Original_Direccion1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion1_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(Original_Direccion1_Envio,String)
            End If
            If (Original_Direccion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2")
            Else
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_Direccion2,String)
            End If
            If (Original_Direccion2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion2_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(Original_Direccion2_Envio,String)
            End If
            If (Original_Direccion_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Banco")
            Else
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_Direccion_Banco,String)
            End If
            If (Original_Direccion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(Original_Direccion_Trazabilidad,String)
            End If
            If (Original_EMail_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Banco")
            Else
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_EMail_Banco,String)
            End If
            If (Original_EMail_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(Original_EMail_Envio,String)
            End If
            If (Original_EMail_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EMail_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_EMail_Trazabilidad,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(50).Value = CType(Original_En_Vacaciones_No_Albaranes,Boolean)
            Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_En_Vacaciones_No_Facturas,Boolean)
            Me.Adapter.DeleteCommand.Parameters(52).Value = CType(Original_En_Vacaciones_No_Pedidos,Boolean)
            If (Original_Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax")
            Else
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_Fax,String)
            End If
            If (Original_Fax_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Fax_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(Original_Fax_Envio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_Fecha_Alta,Date)
            Me.Adapter.DeleteCommand.Parameters(56).Value = CType(Original_Fecha_Final_Bloqueo,Date)
            Me.Adapter.DeleteCommand.Parameters(57).Value = CType(Original_Fecha_Final_Vacaciones1,Date)
            Me.Adapter.DeleteCommand.Parameters(58).Value = CType(Original_Fecha_Final_Vacaciones2,Date)
            Me.Adapter.DeleteCommand.Parameters(59).Value = CType(Original_Fecha_Final_Vacaciones3,Date)
            Me.Adapter.DeleteCommand.Parameters(60).Value = CType(Original_Fecha_Final_Vacaciones4,Date)
            Me.Adapter.DeleteCommand.Parameters(61).Value = CType(Original_Fecha_Inicio_Bloqueo,Date)
            Me.Adapter.DeleteCommand.Parameters(62).Value = CType(Original_Fecha_Inicio_Vacaciones1,Date)
            Me.Adapter.DeleteCommand.Parameters(63).Value = CType(Original_Fecha_Inicio_Vacaciones2,Date)
            Me.Adapter.DeleteCommand.Parameters(64).Value = CType(Original_Fecha_Inicio_Vacaciones3,Date)
            Me.Adapter.DeleteCommand.Parameters(65).Value = CType(Original_Fecha_Inicio_Vacaciones4,Date)
            Me.Adapter.DeleteCommand.Parameters(66).Value = CType(Original_Fecha_Vto_Vacaciones1,Date)
            Me.Adapter.DeleteCommand.Parameters(67).Value = CType(Original_Fecha_Vto_Vacaciones2,Date)
            Me.Adapter.DeleteCommand.Parameters(68).Value = CType(Original_Fecha_Vto_Vacaciones3,Date)
            Me.Adapter.DeleteCommand.Parameters(69).Value = CType(Original_Fecha_Vto_Vacaciones4,Date)
            If (Original_Forma_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Forma_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(70).Value = CType(Original_Forma_Envio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(71).Value = CType(Original_Importe_Pendiente_Albaranes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(72).Value = CType(Original_Importe_Pendiente_Facturas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(73).Value = CType(Original_Importe_Pendiente_Pedidos,Decimal)
            If (Original_Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Inicio_Cta_IBAN")
            Else
                Me.Adapter.DeleteCommand.Parameters(74).Value = CType(Original_Inicio_Cta_IBAN,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(75).Value = CType(Original_Minimo_A_Facturar,Decimal)
            If (Original_Motivo_Bloqueo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Bloqueo")
            Else
                Me.Adapter.DeleteCommand.Parameters(76).Value = CType(Original_Motivo_Bloqueo,String)
            End If
            If (Original_Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Banco")
            Else
                Me.Adapter.DeleteCommand.Parameters(77).Value = CType(Original_Nombre_Banco,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(78).Value = CType(Original_Num_Copias_Fra,Decimal)
            If (Original_Poblacion_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Banco")
            Else
                Me.Adapter.DeleteCommand.Parameters(79).Value = CType(Original_Poblacion_Banco,String)
            End If
            If (Original_Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(80).Value = CType(Original_Poblacion_Envio,String)
            End If
            If (Original_Poblacion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(81).Value = CType(Original_Poblacion_Trazabilidad,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(82).Value = CType(Original_Porcen_Comision,Decimal)
            Me.Adapter.DeleteCommand.Parameters(83).Value = CType(Original_Porcen_Retencion,Decimal)
            If (Original_Provincia_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Provincia_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(84).Value = CType(Original_Provincia_Envio,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(85).Value = CType(Original_Representante,Decimal)
            If (Original_Responsable_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Responsable_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(86).Value = CType(Original_Responsable_Trazabilidad,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(87).Value = CType(Original_Retencion,Boolean)
            If (Original_Telefono1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(88).Value = CType(Original_Telefono1_Envio,String)
            End If
            If (Original_Telefono1_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono1_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(89).Value = CType(Original_Telefono1_Trazabilidad,String)
            End If
            If (Original_Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2")
            Else
                Me.Adapter.DeleteCommand.Parameters(90).Value = CType(Original_Telefono2,String)
            End If
            If (Original_Telefono2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Envio")
            Else
                Me.Adapter.DeleteCommand.Parameters(91).Value = CType(Original_Telefono2_Envio,String)
            End If
            If (Original_Telefono2_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono2_Trazabilidad")
            Else
                Me.Adapter.DeleteCommand.Parameters(92).Value = CType(Original_Telefono2_Trazabilidad,String)
            End If
            If (Original_Telefono_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Telefono_Banco")
            Else
                Me.Adapter.DeleteCommand.Parameters(93).Value = CType(Original_Telefono_Banco,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(94).Value = CType(Original_Total_Credito_Disponible,Decimal)
            Me.Adapter.DeleteCommand.Parameters(95).Value = CType(Original_Una_Fra_Por_Albaran,Boolean)
            If (Original_Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Web")
            Else
                Me.Adapter.DeleteCommand.Parameters(96).Value = CType(Original_Web,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(97).Value = CType(Original_Zona,Decimal)
            Me.Adapter.DeleteCommand.Parameters(98).Value = CType(Original_Codigo_Iva,Decimal)
            Me.Adapter.DeleteCommand.Parameters(99).Value = CType(Original_NoEnviar_Documentacion_Email,Boolean)
            If (Original_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Pais")
            Else
                Me.Adapter.DeleteCommand.Parameters(100).Value = CType(Original_Pais,String)
            End If
            If (Original_Persona_QueEfectua_BloqueoVentas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Persona_QueEfectua_BloqueoVentas")
            Else
                Me.Adapter.DeleteCommand.Parameters(101).Value = CType(Original_Persona_QueEfectua_BloqueoVentas,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(102).Value = CType(Original_Porcen_Retencion_Comercial,Decimal)
            Me.Adapter.DeleteCommand.Parameters(103).Value = CType(Original_RiesgoEnEmpresaDeCredito,Decimal)
            Me.Adapter.DeleteCommand.Parameters(104).Value = CType(Original_Tipo_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(105).Value = CType(Original_Tipo_Remesa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(106).Value = CType(Original_Tpv_QueTarifaAplicar,Decimal)
            Me.Adapter.DeleteCommand.Parameters(107).Value = CType(Original_UnaFra_Por_Delegacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(108).Value = CType(Original_UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion,Boolean)
            Me.Adapter.DeleteCommand.Parameters(109).Value = CType(Original_Aplicar_Tarifa_En_Venta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(110).Value = CType(Original_Albaranes_No_Valorados,Boolean)
            Me.Adapter.DeleteCommand.Parameters(111).Value = CType(Original_Aplicar_Ofertas_En_TPV,Boolean)
            Me.Adapter.DeleteCommand.Parameters(112).Value = CType(Original_Cliente_Modificado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(113).Value = CType(Original_Tarifa_Cliente,Decimal)
            Me.Adapter.DeleteCommand.Parameters(114).Value = CType(Original_Opcion_Documentos_Tpv,Decimal)
            If (Original_Serie_Venta_Tpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Venta_Tpv")
            Else
                Me.Adapter.DeleteCommand.Parameters(115).Value = CType(Original_Serie_Venta_Tpv,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(116).Value = CType(Original_Relaciones_Publicas,Decimal)
            Me.Adapter.DeleteCommand.Parameters(117).Value = CType(Original_ClienteDePago_EnTicketsPendientes,Decimal)
            Me.Adapter.DeleteCommand.Parameters(118).Value = CType(Original_Fecha_Nacimiento,Date)
            Me.Adapter.DeleteCommand.Parameters(119).Value = CType(Original_Ficha_Entrada1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(120).Value = CType(Original_Ficha_Entrada2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(121).Value = CType(Original_Ficha_Entrada3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(122).Value = CType(Original_Ficha_Entrada4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(123).Value = CType(Original_Ficha_Entrada5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(124).Value = CType(Original_Hombre_Mujer,Decimal)
            If (Original_Recordatorio_DescDia1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_DescDia1")
            Else
                Me.Adapter.DeleteCommand.Parameters(125).Value = CType(Original_Recordatorio_DescDia1,String)
            End If
            If (Original_Recordatorio_DescDia2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_DescDia2")
            Else
                Me.Adapter.DeleteCommand.Parameters(126).Value = CType(Original_Recordatorio_DescDia2,String)
            End If
            If (Original_Recordatorio_DescDia3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_DescDia3")
            Else
                Me.Adapter.DeleteCommand.Parameters(127).Value = CType(Original_Recordatorio_DescDia3,String)
            End If
            If (Original_Recordatorio_DescDiaMes1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_DescDiaMes1")
            Else
                Me.Adapter.DeleteCommand.Parameters(128).Value = CType(Original_Recordatorio_DescDiaMes1,String)
            End If
            If (Original_Recordatorio_DescDiaMes2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_DescDiaMes2")
            Else
                Me.Adapter.DeleteCommand.Parameters(129).Value = CType(Original_Recordatorio_DescDiaMes2,String)
            End If
            If (Original_Recordatorio_DescDiaMes3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_DescDiaMes3")
            Else
                Me.Adapter.DeleteCommand.Parameters(130).Value = CType(Original_Recordatorio_DescDiaMes3,String)
            End If
            If (Original_Recordatorio_Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_Descripcion1")
            Else
                Me.Adapter.DeleteCommand.Parameters(131).Value = CType(Original_Recordatorio_Descripcion1,String)
            End If
            If (Original_Recordatorio_Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_Descripcion2")
            Else
                Me.Adapter.DeleteCommand.Parameters(132).Value = CType(Original_Recordatorio_Descripcion2,String)
            End If
            If (Original_Recordatorio_Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Recordatorio_Descripcion3")
            Else
                Me.Adapter.DeleteCommand.Parameters(133).Value = CType(Original_Recordatorio_Descripcion3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(134).Value = CType(Original_Recordatorio_Dia1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(135).Value = CType(Original_Recordatorio_Dia2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(136).Value = CType(Original_Recordatorio_Dia3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(137).Value = CType(Original_Recordatorio_DiaMes1,Decimal)
            Me.Adapter.DeleteCommand.Parameters(138).Value = CType(Original_Recordatorio_DiaMes2,Decimal)
            Me.Adapter.DeleteCommand.Parameters(139).Value = CType(Original_Recordatorio_DiaMes3,Decimal)
            Me.Adapter.DeleteCommand.Parameters(140).Value = CType(Original_Recordatorio_DiaMes4,Decimal)
            Me.Adapter.DeleteCommand.Parameters(141).Value = CType(Original_Recordatorio_DiaMes5,Decimal)
            Me.Adapter.DeleteCommand.Parameters(142).Value = CType(Original_Recordatorio_DiaMes6,Decimal)
            Me.Adapter.DeleteCommand.Parameters(143).Value = CType(Original_Recordatorio_Fecha1,Date)
            Me.Adapter.DeleteCommand.Parameters(144).Value = CType(Original_Recordatorio_Fecha2,Date)
            Me.Adapter.DeleteCommand.Parameters(145).Value = CType(Original_Recordatorio_Fecha3,Date)
            If (Original_Ruta_Foto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Ruta_Foto")
            Else
                Me.Adapter.DeleteCommand.Parameters(146).Value = CType(Original_Ruta_Foto,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(147).Value = CType(Original_Enviar_Email_Publicidad,Boolean)
            Me.Adapter.DeleteCommand.Parameters(148).Value = CType(Original_Fecha_Fusion,Date)
            Me.Adapter.DeleteCommand.Parameters(149).Value = CType(Original_Puntos_Fusion,Decimal)
            Me.Adapter.DeleteCommand.Parameters(150).Value = CType(Original_Deshabilitar_Sin_Empleado,Boolean)
            Me.Adapter.DeleteCommand.Parameters(151).Value = CType(Original_Importe_Cobrado_Albaranes,Decimal)
            If (Original_SEPA_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SEPA_BIC")
            Else
                Me.Adapter.DeleteCommand.Parameters(152).Value = CType(Original_SEPA_BIC,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(153).Value = CType(Original_SEPA_Estado_Recibos,Decimal)
            If (Original_SEPA_IBAM_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SEPA_IBAM_Anterior")
            Else
                Me.Adapter.DeleteCommand.Parameters(154).Value = CType(Original_SEPA_IBAM_Anterior,String)
            End If
            If (Original_SEPA_Cta_Corriente_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SEPA_Cta_Corriente_Anterior")
            Else
                Me.Adapter.DeleteCommand.Parameters(155).Value = CType(Original_SEPA_Cta_Corriente_Anterior,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(156).Value = CType(Original_SEPA_Notificar_Cambio_Cuenta,Boolean)
            Me.Adapter.DeleteCommand.Parameters(157).Value = CType(Original_SEPA_Notificar_cambio_Banco,Boolean)
            If (Original_SEPA_Codigo_Mandato Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SEPA_Codigo_Mandato")
            Else
                Me.Adapter.DeleteCommand.Parameters(158).Value = CType(Original_SEPA_Codigo_Mandato,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(159).Value = CType(Original_SEPA_Fecha_Mandato,Date)
            Me.Adapter.DeleteCommand.Parameters(160).Value = CType(Original_SEPA_Comunicar_Ref_Mandato,Boolean)
            If (Original_SEPA_Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SEPA_Codigo_Pais")
            Else
                Me.Adapter.DeleteCommand.Parameters(161).Value = CType(Original_SEPA_Codigo_Pais,String)
            End If
            If (Original_Codigo_Pulsera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Pulsera")
            Else
                Me.Adapter.DeleteCommand.Parameters(162).Value = CType(Original_Codigo_Pulsera,String)
            End If
            If (Original_AvisosEnAlbaranes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_AvisosEnAlbaranes")
            Else
                Me.Adapter.DeleteCommand.Parameters(163).Value = CType(Original_AvisosEnAlbaranes,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(164).Value = CType(Original_Codigo_Calle_SDO,Decimal)
            If (Original_Numero_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(165).Value = CType(Original_Numero_SDO,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(166).Value = CType(Original_Codigo_Calle_Envio_SDO,Decimal)
            If (Original_Direccion_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Direccion_Envio_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(167).Value = CType(Original_Direccion_Envio_SDO,String)
            End If
            If (Original_Numero_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Envio_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(168).Value = CType(Original_Numero_Envio_SDO,String)
            End If
            If (Original_Codigo_Postal_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Codigo_Postal_Envio_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(169).Value = CType(Original_Codigo_Postal_Envio_SDO,String)
            End If
            If (Original_Poblacion_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Poblacion_Envio_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(170).Value = CType(Original_Poblacion_Envio_SDO,String)
            End If
            If (Original_Tel_Fijo_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Fijo_Envio_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(171).Value = CType(Original_Tel_Fijo_Envio_SDO,String)
            End If
            If (Original_Tel_Movil_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Tel_Movil_Envio_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(172).Value = CType(Original_Tel_Movil_Envio_SDO,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(173).Value = CType(Original_Entrega_Cliente_SDO,Decimal)
            If (Original_Nota_Ultimo_Pedido1_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido1_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(174).Value = CType(Original_Nota_Ultimo_Pedido1_SDO,String)
            End If
            If (Original_Nota_Ultimo_Pedido2_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido2_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(175).Value = CType(Original_Nota_Ultimo_Pedido2_SDO,String)
            End If
            If (Original_Nota_Ultimo_Pedido3_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido3_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(176).Value = CType(Original_Nota_Ultimo_Pedido3_SDO,String)
            End If
            If (Original_Nota_Ultimo_Pedido4_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nota_Ultimo_Pedido4_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(177).Value = CType(Original_Nota_Ultimo_Pedido4_SDO,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(178).Value = CType(Original_Tipo_Ultimo_Consumo_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(179).Value = CType(Original_Numero_Ultimo_Consumo_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(180).Value = CType(Original_Terminal_Ultimo_Consumo_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(181).Value = CType(Original_Fecha_Ultimo_Consumo_SDO,Date)
            Me.Adapter.DeleteCommand.Parameters(182).Value = CType(Original_Importe_Ultimo_Consumo_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(183).Value = CType(Original_Total_Ventas_Mes_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(184).Value = CType(Original_Numero_Ventas_Mes_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(185).Value = CType(Original_Mes_Ventas_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(186).Value = CType(Original_Total_ventas_Anyo_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(187).Value = CType(Original_Numero_Ventas_Anyo_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(188).Value = CType(Original_Anyo_Ventas_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(189).Value = CType(Original_Total_Ventas_SDO,Decimal)
            Me.Adapter.DeleteCommand.Parameters(190).Value = CType(Original_Numero_Ventas_SDO,Decimal)
            If (Original_Serie_Venta_Tpv2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Venta_Tpv2")
            Else
                Me.Adapter.DeleteCommand.Parameters(191).Value = CType(Original_Serie_Venta_Tpv2,String)
            End If
            If (Original_Serie_Venta_Tpv3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Venta_Tpv3")
            Else
                Me.Adapter.DeleteCommand.Parameters(192).Value = CType(Original_Serie_Venta_Tpv3,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(193).Value = CType(Original_Perfil_Plus,Decimal)
            Me.Adapter.DeleteCommand.Parameters(194).Value = CType(Original_Fecha_CaducidadTarjeta,Date)
            Me.Adapter.DeleteCommand.Parameters(195).Value = CType(Original_SubTarjeta_Activa,Decimal)
            Me.Adapter.DeleteCommand.Parameters(196).Value = CType(Original_Cliente_Inactivo,Boolean)
            If (Original_Motivo_Cliente_Inactivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Motivo_Cliente_Inactivo")
            Else
                Me.Adapter.DeleteCommand.Parameters(197).Value = CType(Original_Motivo_Cliente_Inactivo,String)
            End If
            If (Original_Numero_Identificacion_Local_TarjetasPrepago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Numero_Identificacion_Local_TarjetasPrepago")
            Else
                Me.Adapter.DeleteCommand.Parameters(198).Value = CType(Original_Numero_Identificacion_Local_TarjetasPrepago,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(199).Value = CType(Original_TipoDocumento_Cliente,Decimal)
            If (Original_CodigoAlternativoCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodigoAlternativoCliente")
            Else
                Me.Adapter.DeleteCommand.Parameters(200).Value = CType(Original_CodigoAlternativoCliente,String)
            End If
            If (Original_Serie_Ultimo_Consumo_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Serie_Ultimo_Consumo_SDO")
            Else
                Me.Adapter.DeleteCommand.Parameters(201).Value = CType(Original_Serie_Ultimo_Consumo_SDO,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(202).Value = CType(Original_CodigoPaisResidencia_Cliente,Integer)
            If (Original_Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Nombre_Fiscal_Largo")
            Else
                Me.Adapter.DeleteCommand.Parameters(203).Value = CType(Original_Nombre_Fiscal_Largo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(204).Value = CType(Original_BloquearCargaTarjetaPrepago_EnVending,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
