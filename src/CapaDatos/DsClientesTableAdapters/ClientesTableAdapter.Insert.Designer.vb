Option Strict Off
Option Explicit On

Namespace DsClientesTableAdapters
    
    Partial Public Class ClientesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public overridable Overloads Function Insert( _
                    ByVal Codigo As Decimal,  _
                    ByVal Nombre_Fiscal As String,  _
                    ByVal Nombre_Comercial As String,  _
                    ByVal _Alias As String,  _
                    ByVal Direccion As String,  _
                    ByVal Codigo_Postal As String,  _
                    ByVal Poblacion As String,  _
                    ByVal Provincia As String,  _
                    ByVal Tel_Fijo As String,  _
                    ByVal Tel_Movil As String,  _
                    ByVal Nif As String,  _
                    ByVal E_Mail As String,  _
                    ByVal Observaciones As String,  _
                    ByVal Descuento As Decimal,  _
                    ByVal Cliente_Habitual As Boolean,  _
                    ByVal Tipo_Precio As Decimal,  _
                    ByVal Forma_Pago As Decimal,  _
                    ByVal Recargo_Equiv As Boolean,  _
                    ByVal Dia_Pago1 As Decimal,  _
                    ByVal Dia_Pago2 As Decimal,  _
                    ByVal Cuenta_Corriente As String,  _
                    ByVal Credito As Boolean,  _
                    ByVal Facturar_Desde_Tpv_Que_Hacer As Decimal,  _
                    ByVal Terminal_Facturar As Decimal,  _
                    ByVal Pedir_Cobro_Facturar_Tpv As Boolean,  _
                    ByVal Imp_Pendiente_Cobrar As Decimal,  _
                    ByVal Imp_Pendiente_Facturar As Decimal,  _
                    ByVal Total_Credito_Pendiente As Decimal,  _
                    ByVal Imp_Max_Credito As Decimal,  _
                    ByVal Avisar_Credito_Superado As Boolean,  _
                    ByVal No_Pend_Si_Credito_Superado As Boolean,  _
                    ByVal Emitir_Fra_Por_Empleado As Boolean,  _
                    ByVal Cuenta_PGC As String,  _
                    ByVal Bloquear_Si_Credito_Superado As Boolean,  _
                    ByVal Bloquear_Ventas As Boolean,  _
                    ByVal Codigo_Agencia_Transporte As Decimal,  _
                    ByVal Codigo_Postal_Envio As String,  _
                    ByVal Codigo_Postal_Trazabilidad As String,  _
                    ByVal Dias_Vto_Vacaciones1 As Decimal,  _
                    ByVal Dias_Vto_Vacaciones2 As Decimal,  _
                    ByVal Dias_Vto_Vacaciones3 As Decimal,  _
                    ByVal Dias_Vto_Vacaciones4 As Decimal,  _
                    ByVal Direccion1_Envio As String,  _
                    ByVal Direccion2 As String,  _
                    ByVal Direccion2_Envio As String,  _
                    ByVal Direccion_Banco As String,  _
                    ByVal Direccion_Trazabilidad As String,  _
                    ByVal EMail_Banco As String,  _
                    ByVal EMail_Envio As String,  _
                    ByVal EMail_Trazabilidad As String,  _
                    ByVal En_Vacaciones_No_Albaranes As Boolean,  _
                    ByVal En_Vacaciones_No_Facturas As Boolean,  _
                    ByVal En_Vacaciones_No_Pedidos As Boolean,  _
                    ByVal Fax As String,  _
                    ByVal Fax_Envio As String,  _
                    ByVal Fecha_Alta As Date,  _
                    ByVal Fecha_Final_Bloqueo As Date,  _
                    ByVal Fecha_Final_Vacaciones1 As Date,  _
                    ByVal Fecha_Final_Vacaciones2 As Date,  _
                    ByVal Fecha_Final_Vacaciones3 As Date,  _
                    ByVal Fecha_Final_Vacaciones4 As Date,  _
                    ByVal Fecha_Inicio_Bloqueo As Date,  _
                    ByVal Fecha_Inicio_Vacaciones1 As Date,  _
                    ByVal Fecha_Inicio_Vacaciones2 As Date,  _
                    ByVal Fecha_Inicio_Vacaciones3 As Date,  _
                    ByVal Fecha_Inicio_Vacaciones4 As Date,  _
                    ByVal Fecha_Vto_Vacaciones1 As Date,  _
                    ByVal Fecha_Vto_Vacaciones2 As Date,  _
                    ByVal Fecha_Vto_Vacaciones3 As Date,  _
                    ByVal Fecha_Vto_Vacaciones4 As Date,  _
                    ByVal Forma_Envio As String,  _
                    ByVal Importe_Pendiente_Albaranes As Decimal,  _
                    ByVal Importe_Pendiente_Facturas As Decimal,  _
                    ByVal Importe_Pendiente_Pedidos As Decimal,  _
                    ByVal Inicio_Cta_IBAN As String,  _
                    ByVal Minimo_A_Facturar As Decimal,  _
                    ByVal Motivo_Bloqueo As String,  _
                    ByVal Nombre_Banco As String,  _
                    ByVal Num_Copias_Fra As Decimal,  _
                    ByVal Poblacion_Banco As String,  _
                    ByVal Poblacion_Envio As String,  _
                    ByVal Poblacion_Trazabilidad As String,  _
                    ByVal Porcen_Comision As Decimal,  _
                    ByVal Porcen_Retencion As Decimal,  _
                    ByVal Provincia_Envio As String,  _
                    ByVal Representante As Decimal,  _
                    ByVal Responsable_Trazabilidad As String,  _
                    ByVal Retencion As Boolean,  _
                    ByVal Telefono1_Envio As String,  _
                    ByVal Telefono1_Trazabilidad As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal Telefono2_Envio As String,  _
                    ByVal Telefono2_Trazabilidad As String,  _
                    ByVal Telefono_Banco As String,  _
                    ByVal Total_Credito_Disponible As Decimal,  _
                    ByVal Una_Fra_Por_Albaran As Boolean,  _
                    ByVal Web As String,  _
                    ByVal Zona As Decimal,  _
                    ByVal Codigo_Iva As Decimal,  _
                    ByVal NoEnviar_Documentacion_Email As Boolean,  _
                    ByVal Pais As String,  _
                    ByVal Persona_QueEfectua_BloqueoVentas As String,  _
                    ByVal Porcen_Retencion_Comercial As Decimal,  _
                    ByVal RiesgoEnEmpresaDeCredito As Decimal,  _
                    ByVal Tipo_Cliente As Decimal,  _
                    ByVal Tipo_Remesa As Decimal,  _
                    ByVal Tpv_QueTarifaAplicar As Decimal,  _
                    ByVal UnaFra_Por_Delegacion As Boolean,  _
                    ByVal UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion As Boolean,  _
                    ByVal Aplicar_Tarifa_En_Venta As Boolean,  _
                    ByVal Albaranes_No_Valorados As Boolean,  _
                    ByVal Aplicar_Ofertas_En_TPV As Boolean,  _
                    ByVal Cliente_Modificado As Boolean,  _
                    ByVal Tarifa_Cliente As Decimal,  _
                    ByVal Opcion_Documentos_Tpv As Decimal,  _
                    ByVal Serie_Venta_Tpv As String,  _
                    ByVal Relaciones_Publicas As Decimal,  _
                    ByVal ClienteDePago_EnTicketsPendientes As Decimal,  _
                    ByVal Fecha_Nacimiento As Date,  _
                    ByVal Ficha_Entrada1 As Decimal,  _
                    ByVal Ficha_Entrada2 As Decimal,  _
                    ByVal Ficha_Entrada3 As Decimal,  _
                    ByVal Ficha_Entrada4 As Decimal,  _
                    ByVal Ficha_Entrada5 As Decimal,  _
                    ByVal Hombre_Mujer As Decimal,  _
                    ByVal Recordatorio_DescDia1 As String,  _
                    ByVal Recordatorio_DescDia2 As String,  _
                    ByVal Recordatorio_DescDia3 As String,  _
                    ByVal Recordatorio_DescDiaMes1 As String,  _
                    ByVal Recordatorio_DescDiaMes2 As String,  _
                    ByVal Recordatorio_DescDiaMes3 As String,  _
                    ByVal Recordatorio_Descripcion1 As String,  _
                    ByVal Recordatorio_Descripcion2 As String,  _
                    ByVal Recordatorio_Descripcion3 As String,  _
                    ByVal Recordatorio_Dia1 As Decimal,  _
                    ByVal Recordatorio_Dia2 As Decimal,  _
                    ByVal Recordatorio_Dia3 As Decimal,  _
                    ByVal Recordatorio_DiaMes1 As Decimal,  _
                    ByVal Recordatorio_DiaMes2 As Decimal,  _
                    ByVal Recordatorio_DiaMes3 As Decimal,  _
                    ByVal Recordatorio_DiaMes4 As Decimal,  _
                    ByVal Recordatorio_DiaMes5 As Decimal,  _
                    ByVal Recordatorio_DiaMes6 As Decimal,  _
                    ByVal Recordatorio_Fecha1 As Date,  _
                    ByVal Recordatorio_Fecha2 As Date,  _
                    ByVal Recordatorio_Fecha3 As Date,  _
                    ByVal Ruta_Foto As String,  _
                    ByVal Enviar_Email_Publicidad As Boolean,  _
                    ByVal Fecha_Fusion As Date,  _
                    ByVal Puntos_Fusion As Decimal,  _
                    ByVal Deshabilitar_Sin_Empleado As Boolean,  _
                    ByVal Importe_Cobrado_Albaranes As Decimal,  _
                    ByVal SEPA_BIC As String,  _
                    ByVal SEPA_Estado_Recibos As Decimal,  _
                    ByVal SEPA_IBAM_Anterior As String,  _
                    ByVal SEPA_Cta_Corriente_Anterior As String,  _
                    ByVal SEPA_Notificar_Cambio_Cuenta As Boolean,  _
                    ByVal SEPA_Notificar_cambio_Banco As Boolean,  _
                    ByVal SEPA_Codigo_Mandato As String,  _
                    ByVal SEPA_Fecha_Mandato As Date,  _
                    ByVal SEPA_Comunicar_Ref_Mandato As Boolean,  _
                    ByVal SEPA_Codigo_Pais As String,  _
                    ByVal Codigo_Pulsera As String,  _
                    ByVal AvisosEnAlbaranes As String,  _
                    ByVal Codigo_Calle_SDO As Decimal,  _
                    ByVal Numero_SDO As String,  _
                    ByVal Codigo_Calle_Envio_SDO As Decimal,  _
                    ByVal Direccion_Envio_SDO As String,  _
                    ByVal Numero_Envio_SDO As String,  _
                    ByVal Codigo_Postal_Envio_SDO As String,  _
                    ByVal Poblacion_Envio_SDO As String,  _
                    ByVal Tel_Fijo_Envio_SDO As String,  _
                    ByVal Tel_Movil_Envio_SDO As String,  _
                    ByVal Entrega_Cliente_SDO As Decimal,  _
                    ByVal Nota_Ultimo_Pedido1_SDO As String,  _
                    ByVal Nota_Ultimo_Pedido2_SDO As String,  _
                    ByVal Nota_Ultimo_Pedido3_SDO As String,  _
                    ByVal Nota_Ultimo_Pedido4_SDO As String,  _
                    ByVal Tipo_Ultimo_Consumo_SDO As Decimal,  _
                    ByVal Numero_Ultimo_Consumo_SDO As Decimal,  _
                    ByVal Terminal_Ultimo_Consumo_SDO As Decimal,  _
                    ByVal Fecha_Ultimo_Consumo_SDO As Date,  _
                    ByVal Importe_Ultimo_Consumo_SDO As Decimal,  _
                    ByVal Total_Ventas_Mes_SDO As Decimal,  _
                    ByVal Numero_Ventas_Mes_SDO As Decimal,  _
                    ByVal Mes_Ventas_SDO As Decimal,  _
                    ByVal Total_ventas_Anyo_SDO As Decimal,  _
                    ByVal Numero_Ventas_Anyo_SDO As Decimal,  _
                    ByVal Anyo_Ventas_SDO As Decimal,  _
                    ByVal Total_Ventas_SDO As Decimal,  _
                    ByVal Numero_Ventas_SDO As Decimal,  _
                    ByVal Serie_Venta_Tpv2 As String,  _
                    ByVal Serie_Venta_Tpv3 As String,  _
                    ByVal Perfil_Plus As Decimal,  _
                    ByVal Fecha_CaducidadTarjeta As Date,  _
                    ByVal SubTarjeta_Activa As Decimal,  _
                    ByVal Cliente_Inactivo As Boolean,  _
                    ByVal Motivo_Cliente_Inactivo As String,  _
                    ByVal Numero_Identificacion_Local_TarjetasPrepago As String,  _
                    ByVal TipoDocumento_Cliente As Decimal,  _
                    ByVal CodigoAlternativoCliente As String,  _
                    ByVal Serie_Ultimo_Consumo_SDO As String,  _
                    ByVal CodigoPaisResidencia_Cliente As Integer,  _
                    ByVal Nombre_Fiscal_Largo As String,  _
                    ByVal BloquearCargaTarjetaPrepago_EnVending As Boolean) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(Codigo,Decimal)
            If (Nombre_Fiscal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Nombre_Fiscal,String)
            End If
            If (Nombre_Comercial Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Comercial")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Nombre_Comercial,String)
            End If
            If (_Alias Is Nothing) Then
                Throw New Global.System.ArgumentNullException("_Alias")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(_Alias,String)
            End If
            If (Direccion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Direccion,String)
            End If
            If (Codigo_Postal Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Codigo_Postal,String)
            End If
            If (Poblacion Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Poblacion,String)
            End If
            If (Provincia Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Provincia,String)
            End If
            If (Tel_Fijo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Tel_Fijo,String)
            End If
            If (Tel_Movil Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Tel_Movil,String)
            End If
            If (Nif Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nif")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Nif,String)
            End If
            If (E_Mail Is Nothing) Then
                Throw New Global.System.ArgumentNullException("E_Mail")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(E_Mail,String)
            End If
            If (Observaciones Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Observaciones")
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Observaciones,String)
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Descuento,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Cliente_Habitual,Boolean)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(Tipo_Precio,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(Forma_Pago,Decimal)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(Recargo_Equiv,Boolean)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(Dia_Pago1,Decimal)
            Me.Adapter.InsertCommand.Parameters(19).Value = CType(Dia_Pago2,Decimal)
            If (Cuenta_Corriente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_Corriente")
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(Cuenta_Corriente,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CType(Credito,Boolean)
            Me.Adapter.InsertCommand.Parameters(22).Value = CType(Facturar_Desde_Tpv_Que_Hacer,Decimal)
            Me.Adapter.InsertCommand.Parameters(23).Value = CType(Terminal_Facturar,Decimal)
            Me.Adapter.InsertCommand.Parameters(24).Value = CType(Pedir_Cobro_Facturar_Tpv,Boolean)
            Me.Adapter.InsertCommand.Parameters(25).Value = CType(Imp_Pendiente_Cobrar,Decimal)
            Me.Adapter.InsertCommand.Parameters(26).Value = CType(Imp_Pendiente_Facturar,Decimal)
            Me.Adapter.InsertCommand.Parameters(27).Value = CType(Total_Credito_Pendiente,Decimal)
            Me.Adapter.InsertCommand.Parameters(28).Value = CType(Imp_Max_Credito,Decimal)
            Me.Adapter.InsertCommand.Parameters(29).Value = CType(Avisar_Credito_Superado,Boolean)
            Me.Adapter.InsertCommand.Parameters(30).Value = CType(No_Pend_Si_Credito_Superado,Boolean)
            Me.Adapter.InsertCommand.Parameters(31).Value = CType(Emitir_Fra_Por_Empleado,Boolean)
            If (Cuenta_PGC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Cuenta_PGC")
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(Cuenta_PGC,String)
            End If
            Me.Adapter.InsertCommand.Parameters(33).Value = CType(Bloquear_Si_Credito_Superado,Boolean)
            Me.Adapter.InsertCommand.Parameters(34).Value = CType(Bloquear_Ventas,Boolean)
            Me.Adapter.InsertCommand.Parameters(35).Value = CType(Codigo_Agencia_Transporte,Decimal)
            If (Codigo_Postal_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(Codigo_Postal_Envio,String)
            End If
            If (Codigo_Postal_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(Codigo_Postal_Trazabilidad,String)
            End If
            Me.Adapter.InsertCommand.Parameters(38).Value = CType(Dias_Vto_Vacaciones1,Decimal)
            Me.Adapter.InsertCommand.Parameters(39).Value = CType(Dias_Vto_Vacaciones2,Decimal)
            Me.Adapter.InsertCommand.Parameters(40).Value = CType(Dias_Vto_Vacaciones3,Decimal)
            Me.Adapter.InsertCommand.Parameters(41).Value = CType(Dias_Vto_Vacaciones4,Decimal)
            If (Direccion1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion1_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(Direccion1_Envio,String)
            End If
            If (Direccion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2")
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(Direccion2,String)
            End If
            If (Direccion2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion2_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(Direccion2_Envio,String)
            End If
            If (Direccion_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Banco")
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(Direccion_Banco,String)
            End If
            If (Direccion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(Direccion_Trazabilidad,String)
            End If
            If (EMail_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Banco")
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(EMail_Banco,String)
            End If
            If (EMail_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(EMail_Envio,String)
            End If
            If (EMail_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EMail_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(EMail_Trazabilidad,String)
            End If
            Me.Adapter.InsertCommand.Parameters(50).Value = CType(En_Vacaciones_No_Albaranes,Boolean)
            Me.Adapter.InsertCommand.Parameters(51).Value = CType(En_Vacaciones_No_Facturas,Boolean)
            Me.Adapter.InsertCommand.Parameters(52).Value = CType(En_Vacaciones_No_Pedidos,Boolean)
            If (Fax Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax")
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(Fax,String)
            End If
            If (Fax_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Fax_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(Fax_Envio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(55).Value = CType(Fecha_Alta,Date)
            Me.Adapter.InsertCommand.Parameters(56).Value = CType(Fecha_Final_Bloqueo,Date)
            Me.Adapter.InsertCommand.Parameters(57).Value = CType(Fecha_Final_Vacaciones1,Date)
            Me.Adapter.InsertCommand.Parameters(58).Value = CType(Fecha_Final_Vacaciones2,Date)
            Me.Adapter.InsertCommand.Parameters(59).Value = CType(Fecha_Final_Vacaciones3,Date)
            Me.Adapter.InsertCommand.Parameters(60).Value = CType(Fecha_Final_Vacaciones4,Date)
            Me.Adapter.InsertCommand.Parameters(61).Value = CType(Fecha_Inicio_Bloqueo,Date)
            Me.Adapter.InsertCommand.Parameters(62).Value = CType(Fecha_Inicio_Vacaciones1,Date)
            Me.Adapter.InsertCommand.Parameters(63).Value = CType(Fecha_Inicio_Vacaciones2,Date)
            Me.Adapter.InsertCommand.Parameters(64).Value = CType(Fecha_Inicio_Vacaciones3,Date)
            Me.Adapter.InsertCommand.Parameters(65).Value = CType(Fecha_Inicio_Vacaciones4,Date)
            Me.Adapter.InsertCommand.Parameters(66).Value = CType(Fecha_Vto_Vacaciones1,Date)
            Me.Adapter.InsertCommand.Parameters(67).Value = CType(Fecha_Vto_Vacaciones2,Date)
            Me.Adapter.InsertCommand.Parameters(68).Value = CType(Fecha_Vto_Vacaciones3,Date)
            Me.Adapter.InsertCommand.Parameters(69).Value = CType(Fecha_Vto_Vacaciones4,Date)
            If (Forma_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Forma_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(70).Value = CType(Forma_Envio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(71).Value = CType(Importe_Pendiente_Albaranes,Decimal)
            Me.Adapter.InsertCommand.Parameters(72).Value = CType(Importe_Pendiente_Facturas,Decimal)
            Me.Adapter.InsertCommand.Parameters(73).Value = CType(Importe_Pendiente_Pedidos,Decimal)
            If (Inicio_Cta_IBAN Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Inicio_Cta_IBAN")
            Else
                Me.Adapter.InsertCommand.Parameters(74).Value = CType(Inicio_Cta_IBAN,String)
            End If
            Me.Adapter.InsertCommand.Parameters(75).Value = CType(Minimo_A_Facturar,Decimal)
            If (Motivo_Bloqueo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Bloqueo")
            Else
                Me.Adapter.InsertCommand.Parameters(76).Value = CType(Motivo_Bloqueo,String)
            End If
            If (Nombre_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Banco")
            Else
                Me.Adapter.InsertCommand.Parameters(77).Value = CType(Nombre_Banco,String)
            End If
            Me.Adapter.InsertCommand.Parameters(78).Value = CType(Num_Copias_Fra,Decimal)
            If (Poblacion_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Banco")
            Else
                Me.Adapter.InsertCommand.Parameters(79).Value = CType(Poblacion_Banco,String)
            End If
            If (Poblacion_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(80).Value = CType(Poblacion_Envio,String)
            End If
            If (Poblacion_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(81).Value = CType(Poblacion_Trazabilidad,String)
            End If
            Me.Adapter.InsertCommand.Parameters(82).Value = CType(Porcen_Comision,Decimal)
            Me.Adapter.InsertCommand.Parameters(83).Value = CType(Porcen_Retencion,Decimal)
            If (Provincia_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Provincia_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(84).Value = CType(Provincia_Envio,String)
            End If
            Me.Adapter.InsertCommand.Parameters(85).Value = CType(Representante,Decimal)
            If (Responsable_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Responsable_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(86).Value = CType(Responsable_Trazabilidad,String)
            End If
            Me.Adapter.InsertCommand.Parameters(87).Value = CType(Retencion,Boolean)
            If (Telefono1_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(88).Value = CType(Telefono1_Envio,String)
            End If
            If (Telefono1_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono1_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(89).Value = CType(Telefono1_Trazabilidad,String)
            End If
            If (Telefono2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2")
            Else
                Me.Adapter.InsertCommand.Parameters(90).Value = CType(Telefono2,String)
            End If
            If (Telefono2_Envio Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Envio")
            Else
                Me.Adapter.InsertCommand.Parameters(91).Value = CType(Telefono2_Envio,String)
            End If
            If (Telefono2_Trazabilidad Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono2_Trazabilidad")
            Else
                Me.Adapter.InsertCommand.Parameters(92).Value = CType(Telefono2_Trazabilidad,String)
            End If
            If (Telefono_Banco Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Telefono_Banco")
            Else
                Me.Adapter.InsertCommand.Parameters(93).Value = CType(Telefono_Banco,String)
            End If
            Me.Adapter.InsertCommand.Parameters(94).Value = CType(Total_Credito_Disponible,Decimal)
            Me.Adapter.InsertCommand.Parameters(95).Value = CType(Una_Fra_Por_Albaran,Boolean)
            If (Web Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Web")
            Else
                Me.Adapter.InsertCommand.Parameters(96).Value = CType(Web,String)
            End If
            Me.Adapter.InsertCommand.Parameters(97).Value = CType(Zona,Decimal)
            Me.Adapter.InsertCommand.Parameters(98).Value = CType(Codigo_Iva,Decimal)
            Me.Adapter.InsertCommand.Parameters(99).Value = CType(NoEnviar_Documentacion_Email,Boolean)
            If (Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Pais")
            Else
                Me.Adapter.InsertCommand.Parameters(100).Value = CType(Pais,String)
            End If
            If (Persona_QueEfectua_BloqueoVentas Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Persona_QueEfectua_BloqueoVentas")
            Else
                Me.Adapter.InsertCommand.Parameters(101).Value = CType(Persona_QueEfectua_BloqueoVentas,String)
            End If
            Me.Adapter.InsertCommand.Parameters(102).Value = CType(Porcen_Retencion_Comercial,Decimal)
            Me.Adapter.InsertCommand.Parameters(103).Value = CType(RiesgoEnEmpresaDeCredito,Decimal)
            Me.Adapter.InsertCommand.Parameters(104).Value = CType(Tipo_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(105).Value = CType(Tipo_Remesa,Decimal)
            Me.Adapter.InsertCommand.Parameters(106).Value = CType(Tpv_QueTarifaAplicar,Decimal)
            Me.Adapter.InsertCommand.Parameters(107).Value = CType(UnaFra_Por_Delegacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(108).Value = CType(UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion,Boolean)
            Me.Adapter.InsertCommand.Parameters(109).Value = CType(Aplicar_Tarifa_En_Venta,Boolean)
            Me.Adapter.InsertCommand.Parameters(110).Value = CType(Albaranes_No_Valorados,Boolean)
            Me.Adapter.InsertCommand.Parameters(111).Value = CType(Aplicar_Ofertas_En_TPV,Boolean)
            Me.Adapter.InsertCommand.Parameters(112).Value = CType(Cliente_Modificado,Boolean)
            Me.Adapter.InsertCommand.Parameters(113).Value = CType(Tarifa_Cliente,Decimal)
            Me.Adapter.InsertCommand.Parameters(114).Value = CType(Opcion_Documentos_Tpv,Decimal)
            If (Serie_Venta_Tpv Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Venta_Tpv")
            Else
                Me.Adapter.InsertCommand.Parameters(115).Value = CType(Serie_Venta_Tpv,String)
            End If
            Me.Adapter.InsertCommand.Parameters(116).Value = CType(Relaciones_Publicas,Decimal)
            Me.Adapter.InsertCommand.Parameters(117).Value = CType(ClienteDePago_EnTicketsPendientes,Decimal)
            Me.Adapter.InsertCommand.Parameters(118).Value = CType(Fecha_Nacimiento,Date)
            Me.Adapter.InsertCommand.Parameters(119).Value = CType(Ficha_Entrada1,Decimal)
            Me.Adapter.InsertCommand.Parameters(120).Value = CType(Ficha_Entrada2,Decimal)
            Me.Adapter.InsertCommand.Parameters(121).Value = CType(Ficha_Entrada3,Decimal)
            Me.Adapter.InsertCommand.Parameters(122).Value = CType(Ficha_Entrada4,Decimal)
            Me.Adapter.InsertCommand.Parameters(123).Value = CType(Ficha_Entrada5,Decimal)
            Me.Adapter.InsertCommand.Parameters(124).Value = CType(Hombre_Mujer,Decimal)
            If (Recordatorio_DescDia1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_DescDia1")
            Else
                Me.Adapter.InsertCommand.Parameters(125).Value = CType(Recordatorio_DescDia1,String)
            End If
            If (Recordatorio_DescDia2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_DescDia2")
            Else
                Me.Adapter.InsertCommand.Parameters(126).Value = CType(Recordatorio_DescDia2,String)
            End If
            If (Recordatorio_DescDia3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_DescDia3")
            Else
                Me.Adapter.InsertCommand.Parameters(127).Value = CType(Recordatorio_DescDia3,String)
            End If
            If (Recordatorio_DescDiaMes1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_DescDiaMes1")
            Else
                Me.Adapter.InsertCommand.Parameters(128).Value = CType(Recordatorio_DescDiaMes1,String)
            End If
            If (Recordatorio_DescDiaMes2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_DescDiaMes2")
            Else
                Me.Adapter.InsertCommand.Parameters(129).Value = CType(Recordatorio_DescDiaMes2,String)
            End If
            If (Recordatorio_DescDiaMes3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_DescDiaMes3")
            Else
                Me.Adapter.InsertCommand.Parameters(130).Value = CType(Recordatorio_DescDiaMes3,String)
            End If
            If (Recordatorio_Descripcion1 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_Descripcion1")
            Else
                Me.Adapter.InsertCommand.Parameters(131).Value = CType(Recordatorio_Descripcion1,String)
            End If
            If (Recordatorio_Descripcion2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_Descripcion2")
            Else
                Me.Adapter.InsertCommand.Parameters(132).Value = CType(Recordatorio_Descripcion2,String)
            End If
            If (Recordatorio_Descripcion3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Recordatorio_Descripcion3")
            Else
                Me.Adapter.InsertCommand.Parameters(133).Value = CType(Recordatorio_Descripcion3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(134).Value = CType(Recordatorio_Dia1,Decimal)
            Me.Adapter.InsertCommand.Parameters(135).Value = CType(Recordatorio_Dia2,Decimal)
            Me.Adapter.InsertCommand.Parameters(136).Value = CType(Recordatorio_Dia3,Decimal)
            Me.Adapter.InsertCommand.Parameters(137).Value = CType(Recordatorio_DiaMes1,Decimal)
            Me.Adapter.InsertCommand.Parameters(138).Value = CType(Recordatorio_DiaMes2,Decimal)
            Me.Adapter.InsertCommand.Parameters(139).Value = CType(Recordatorio_DiaMes3,Decimal)
            Me.Adapter.InsertCommand.Parameters(140).Value = CType(Recordatorio_DiaMes4,Decimal)
            Me.Adapter.InsertCommand.Parameters(141).Value = CType(Recordatorio_DiaMes5,Decimal)
            Me.Adapter.InsertCommand.Parameters(142).Value = CType(Recordatorio_DiaMes6,Decimal)
            Me.Adapter.InsertCommand.Parameters(143).Value = CType(Recordatorio_Fecha1,Date)
            Me.Adapter.InsertCommand.Parameters(144).Value = CType(Recordatorio_Fecha2,Date)
            Me.Adapter.InsertCommand.Parameters(145).Value = CType(Recordatorio_Fecha3,Date)
            If (Ruta_Foto Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Ruta_Foto")
            Else
                Me.Adapter.InsertCommand.Parameters(146).Value = CType(Ruta_Foto,String)
            End If
            Me.Adapter.InsertCommand.Parameters(147).Value = CType(Enviar_Email_Publicidad,Boolean)
            Me.Adapter.InsertCommand.Parameters(148).Value = CType(Fecha_Fusion,Date)
            Me.Adapter.InsertCommand.Parameters(149).Value = CType(Puntos_Fusion,Decimal)
            Me.Adapter.InsertCommand.Parameters(150).Value = CType(Deshabilitar_Sin_Empleado,Boolean)
            Me.Adapter.InsertCommand.Parameters(151).Value = CType(Importe_Cobrado_Albaranes,Decimal)
            If (SEPA_BIC Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SEPA_BIC")
            Else
                Me.Adapter.InsertCommand.Parameters(152).Value = CType(SEPA_BIC,String)
            End If
            Me.Adapter.InsertCommand.Parameters(153).Value = CType(SEPA_Estado_Recibos,Decimal)
            If (SEPA_IBAM_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SEPA_IBAM_Anterior")
            Else
                Me.Adapter.InsertCommand.Parameters(154).Value = CType(SEPA_IBAM_Anterior,String)
            End If
            If (SEPA_Cta_Corriente_Anterior Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SEPA_Cta_Corriente_Anterior")
            Else
                Me.Adapter.InsertCommand.Parameters(155).Value = CType(SEPA_Cta_Corriente_Anterior,String)
            End If
            Me.Adapter.InsertCommand.Parameters(156).Value = CType(SEPA_Notificar_Cambio_Cuenta,Boolean)
            Me.Adapter.InsertCommand.Parameters(157).Value = CType(SEPA_Notificar_cambio_Banco,Boolean)
            If (SEPA_Codigo_Mandato Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SEPA_Codigo_Mandato")
            Else
                Me.Adapter.InsertCommand.Parameters(158).Value = CType(SEPA_Codigo_Mandato,String)
            End If
            Me.Adapter.InsertCommand.Parameters(159).Value = CType(SEPA_Fecha_Mandato,Date)
            Me.Adapter.InsertCommand.Parameters(160).Value = CType(SEPA_Comunicar_Ref_Mandato,Boolean)
            If (SEPA_Codigo_Pais Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SEPA_Codigo_Pais")
            Else
                Me.Adapter.InsertCommand.Parameters(161).Value = CType(SEPA_Codigo_Pais,String)
            End If
            If (Codigo_Pulsera Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Pulsera")
            Else
                Me.Adapter.InsertCommand.Parameters(162).Value = CType(Codigo_Pulsera,String)
            End If
            If (AvisosEnAlbaranes Is Nothing) Then
                Throw New Global.System.ArgumentNullException("AvisosEnAlbaranes")
            Else
                Me.Adapter.InsertCommand.Parameters(163).Value = CType(AvisosEnAlbaranes,String)
            End If
            Me.Adapter.InsertCommand.Parameters(164).Value = CType(Codigo_Calle_SDO,Decimal)
            If (Numero_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(165).Value = CType(Numero_SDO,String)
            End If
            Me.Adapter.InsertCommand.Parameters(166).Value = CType(Codigo_Calle_Envio_SDO,Decimal)
            If (Direccion_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Direccion_Envio_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(167).Value = CType(Direccion_Envio_SDO,String)
            End If
            If (Numero_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Envio_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(168).Value = CType(Numero_Envio_SDO,String)
            End If
            If (Codigo_Postal_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Codigo_Postal_Envio_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(169).Value = CType(Codigo_Postal_Envio_SDO,String)
            End If
            If (Poblacion_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Poblacion_Envio_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(170).Value = CType(Poblacion_Envio_SDO,String)
            End If
            If (Tel_Fijo_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Fijo_Envio_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(171).Value = CType(Tel_Fijo_Envio_SDO,String)
            End If
            If (Tel_Movil_Envio_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Tel_Movil_Envio_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(172).Value = CType(Tel_Movil_Envio_SDO,String)
            End If
            Me.Adapter.InsertCommand.Parameters(173).Value = CType(Entrega_Cliente_SDO,Decimal)
            If (Nota_Ultimo_Pedido1_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido1_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(174).Value = CType(Nota_Ultimo_Pedido1_SDO,String)
            End If
            If (Nota_Ultimo_Pedido2_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido2_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(175).Value = CType(Nota_Ultimo_Pedido2_SDO,String)
            End If
            If (Nota_Ultimo_Pedido3_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido3_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(176).Value = CType(Nota_Ultimo_Pedido3_SDO,String)
            End If
            If (Nota_Ultimo_Pedido4_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nota_Ultimo_Pedido4_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(177).Value = CType(Nota_Ultimo_Pedido4_SDO,String)
            End If
            Me.Adapter.InsertCommand.Parameters(178).Value = CType(Tipo_Ultimo_Consumo_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(179).Value = CType(Numero_Ultimo_Consumo_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(180).Value = CType(Terminal_Ultimo_Consumo_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(181).Value = CType(Fecha_Ultimo_Consumo_SDO,Date)
            Me.Adapter.InsertCommand.Parameters(182).Value = CType(Importe_Ultimo_Consumo_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(183).Value = CType(Total_Ventas_Mes_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(184).Value = CType(Numero_Ventas_Mes_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(185).Value = CType(Mes_Ventas_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(186).Value = CType(Total_ventas_Anyo_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(187).Value = CType(Numero_Ventas_Anyo_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(188).Value = CType(Anyo_Ventas_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(189).Value = CType(Total_Ventas_SDO,Decimal)
            Me.Adapter.InsertCommand.Parameters(190).Value = CType(Numero_Ventas_SDO,Decimal)
            If (Serie_Venta_Tpv2 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Venta_Tpv2")
            Else
                Me.Adapter.InsertCommand.Parameters(191).Value = CType(Serie_Venta_Tpv2,String)
            End If
            If (Serie_Venta_Tpv3 Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Venta_Tpv3")
            Else
                Me.Adapter.InsertCommand.Parameters(192).Value = CType(Serie_Venta_Tpv3,String)
            End If
            Me.Adapter.InsertCommand.Parameters(193).Value = CType(Perfil_Plus,Decimal)
            Me.Adapter.InsertCommand.Parameters(194).Value = CType(Fecha_CaducidadTarjeta,Date)
            Me.Adapter.InsertCommand.Parameters(195).Value = CType(SubTarjeta_Activa,Decimal)
            Me.Adapter.InsertCommand.Parameters(196).Value = CType(Cliente_Inactivo,Boolean)
            If (Motivo_Cliente_Inactivo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Motivo_Cliente_Inactivo")
            Else
                Me.Adapter.InsertCommand.Parameters(197).Value = CType(Motivo_Cliente_Inactivo,String)
            End If
            If (Numero_Identificacion_Local_TarjetasPrepago Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Numero_Identificacion_Local_TarjetasPrepago")
            Else
                Me.Adapter.InsertCommand.Parameters(198).Value = CType(Numero_Identificacion_Local_TarjetasPrepago,String)
            End If
            Me.Adapter.InsertCommand.Parameters(199).Value = CType(TipoDocumento_Cliente,Decimal)
            If (CodigoAlternativoCliente Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodigoAlternativoCliente")
            Else
                Me.Adapter.InsertCommand.Parameters(200).Value = CType(CodigoAlternativoCliente,String)
            End If
            If (Serie_Ultimo_Consumo_SDO Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Serie_Ultimo_Consumo_SDO")
            Else
                Me.Adapter.InsertCommand.Parameters(201).Value = CType(Serie_Ultimo_Consumo_SDO,String)
            End If
            Me.Adapter.InsertCommand.Parameters(202).Value = CType(CodigoPaisResidencia_Cliente,Integer)
            If (Nombre_Fiscal_Largo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Nombre_Fiscal_Largo")
            Else
                Me.Adapter.InsertCommand.Parameters(203).Value = CType(Nombre_Fiscal_Largo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(204).Value = CType(BloquearCargaTarjetaPrepago_EnVending,Boolean)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = CType(Me.Adapter.InsertCommand.ExecuteNonQuery,Integer)
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
