Partial Public Class DsClientes
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ClientesDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddClientesRow( _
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
                    ByVal Fecha_Alta As Date,  _
                    ByVal Direccion2 As String,  _
                    ByVal Telefono2 As String,  _
                    ByVal Fax As String,  _
                    ByVal Web As String,  _
                    ByVal Direccion1_Envio As String,  _
                    ByVal Direccion2_Envio As String,  _
                    ByVal Codigo_Postal_Envio As String,  _
                    ByVal Poblacion_Envio As String,  _
                    ByVal Provincia_Envio As String,  _
                    ByVal Telefono1_Envio As String,  _
                    ByVal Telefono2_Envio As String,  _
                    ByVal Fax_Envio As String,  _
                    ByVal EMail_Envio As String,  _
                    ByVal Forma_Envio As String,  _
                    ByVal Codigo_Agencia_Transporte As Decimal,  _
                    ByVal Retencion As Boolean,  _
                    ByVal Porcen_Retencion As Decimal,  _
                    ByVal Num_Copias_Fra As Decimal,  _
                    ByVal Importe_Pendiente_Pedidos As Decimal,  _
                    ByVal Importe_Pendiente_Albaranes As Decimal,  _
                    ByVal Importe_Pendiente_Facturas As Decimal,  _
                    ByVal Total_Credito_Disponible As Decimal,  _
                    ByVal Bloquear_Si_Credito_Superado As Boolean,  _
                    ByVal Inicio_Cta_IBAN As String,  _
                    ByVal Nombre_Banco As String,  _
                    ByVal Direccion_Banco As String,  _
                    ByVal Poblacion_Banco As String,  _
                    ByVal Telefono_Banco As String,  _
                    ByVal EMail_Banco As String,  _
                    ByVal Representante As Decimal,  _
                    ByVal Porcen_Comision As Decimal,  _
                    ByVal Zona As Decimal,  _
                    ByVal Bloquear_Ventas As Boolean,  _
                    ByVal Motivo_Bloqueo As String,  _
                    ByVal Fecha_Inicio_Bloqueo As Date,  _
                    ByVal Fecha_Final_Bloqueo As Date,  _
                    ByVal Una_Fra_Por_Albaran As Boolean,  _
                    ByVal Minimo_A_Facturar As Decimal,  _
                    ByVal Fecha_Inicio_Vacaciones1 As Date,  _
                    ByVal Fecha_Inicio_Vacaciones2 As Date,  _
                    ByVal Fecha_Inicio_Vacaciones3 As Date,  _
                    ByVal Fecha_Inicio_Vacaciones4 As Date,  _
                    ByVal Fecha_Final_Vacaciones1 As Date,  _
                    ByVal Fecha_Final_Vacaciones2 As Date,  _
                    ByVal Fecha_Final_Vacaciones3 As Date,  _
                    ByVal Fecha_Final_Vacaciones4 As Date,  _
                    ByVal Fecha_Vto_Vacaciones1 As Date,  _
                    ByVal Fecha_Vto_Vacaciones2 As Date,  _
                    ByVal Fecha_Vto_Vacaciones3 As Date,  _
                    ByVal Fecha_Vto_Vacaciones4 As Date,  _
                    ByVal Dias_Vto_Vacaciones1 As Decimal,  _
                    ByVal Dias_Vto_Vacaciones2 As Decimal,  _
                    ByVal Dias_Vto_Vacaciones3 As Decimal,  _
                    ByVal Dias_Vto_Vacaciones4 As Decimal,  _
                    ByVal En_Vacaciones_No_Pedidos As Boolean,  _
                    ByVal En_Vacaciones_No_Albaranes As Boolean,  _
                    ByVal En_Vacaciones_No_Facturas As Boolean,  _
                    ByVal Responsable_Trazabilidad As String,  _
                    ByVal Direccion_Trazabilidad As String,  _
                    ByVal Codigo_Postal_Trazabilidad As String,  _
                    ByVal Poblacion_Trazabilidad As String,  _
                    ByVal Telefono1_Trazabilidad As String,  _
                    ByVal Telefono2_Trazabilidad As String,  _
                    ByVal EMail_Trazabilidad As String,  _
                    ByVal Codigo_Iva As Decimal,  _
                    ByVal Pais As String,  _
                    ByVal NoEnviar_Documentacion_Email As Boolean,  _
                    ByVal Persona_QueEfectua_BloqueoVentas As String,  _
                    ByVal Porcen_Retencion_Comercial As Decimal,  _
                    ByVal UnaFra_Por_Delegacion As Boolean,  _
                    ByVal UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion As Boolean,  _
                    ByVal Tipo_Cliente As Decimal,  _
                    ByVal Tpv_QueTarifaAplicar As Decimal,  _
                    ByVal RiesgoEnEmpresaDeCredito As Decimal,  _
                    ByVal Tipo_Remesa As Decimal,  _
                    ByVal Aplicar_Tarifa_En_Venta As Boolean,  _
                    ByVal Albaranes_No_Valorados As Boolean,  _
                    ByVal Cliente_Modificado As Boolean,  _
                    ByVal Aplicar_Ofertas_En_TPV As Boolean,  _
                    ByVal Tarifa_Cliente As Decimal,  _
                    ByVal Serie_Venta_Tpv As String,  _
                    ByVal Opcion_Documentos_Tpv As Decimal,  _
                    ByVal Relaciones_Publicas As Decimal,  _
                    ByVal ClienteDePago_EnTicketsPendientes As Decimal,  _
                    ByVal Ruta_Foto As String,  _
                    ByVal Fecha_Nacimiento As Date,  _
                    ByVal Hombre_Mujer As Decimal,  _
                    ByVal Recordatorio_Fecha1 As Date,  _
                    ByVal Recordatorio_Fecha2 As Date,  _
                    ByVal Recordatorio_Fecha3 As Date,  _
                    ByVal Recordatorio_Descripcion1 As String,  _
                    ByVal Recordatorio_Descripcion2 As String,  _
                    ByVal Recordatorio_Descripcion3 As String,  _
                    ByVal Recordatorio_Dia1 As Decimal,  _
                    ByVal Recordatorio_Dia2 As Decimal,  _
                    ByVal Recordatorio_Dia3 As Decimal,  _
                    ByVal Recordatorio_DescDia1 As String,  _
                    ByVal Recordatorio_DescDia2 As String,  _
                    ByVal Recordatorio_DescDia3 As String,  _
                    ByVal Recordatorio_DiaMes1 As Decimal,  _
                    ByVal Recordatorio_DiaMes2 As Decimal,  _
                    ByVal Recordatorio_DiaMes3 As Decimal,  _
                    ByVal Recordatorio_DiaMes4 As Decimal,  _
                    ByVal Recordatorio_DiaMes5 As Decimal,  _
                    ByVal Recordatorio_DiaMes6 As Decimal,  _
                    ByVal Recordatorio_DescDiaMes1 As String,  _
                    ByVal Recordatorio_DescDiaMes2 As String,  _
                    ByVal Recordatorio_DescDiaMes3 As String,  _
                    ByVal Ficha_Entrada1 As Decimal,  _
                    ByVal Ficha_Entrada2 As Decimal,  _
                    ByVal Ficha_Entrada3 As Decimal,  _
                    ByVal Ficha_Entrada4 As Decimal,  _
                    ByVal Ficha_Entrada5 As Decimal,  _
                    ByVal Enviar_Email_Publicidad As Boolean,  _
                    ByVal Puntos_Fusion As Decimal,  _
                    ByVal Fecha_Fusion As Date,  _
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
                    ByVal BloquearCargaTarjetaPrepago_EnVending As Boolean) As ClientesRow
            Dim rowClientesRow As ClientesRow = CType(Me.NewRow,ClientesRow)
            Dim columnValuesArray() As Object = New Object() {Codigo, Nombre_Fiscal, Nombre_Comercial, _Alias, Direccion, Codigo_Postal, Poblacion, Provincia, Tel_Fijo, Tel_Movil, Nif, E_Mail, Observaciones, Descuento, Cliente_Habitual, Tipo_Precio, Forma_Pago, Recargo_Equiv, Dia_Pago1, Dia_Pago2, Cuenta_Corriente, Credito, Facturar_Desde_Tpv_Que_Hacer, Terminal_Facturar, Pedir_Cobro_Facturar_Tpv, Imp_Pendiente_Cobrar, Imp_Pendiente_Facturar, Total_Credito_Pendiente, Imp_Max_Credito, Avisar_Credito_Superado, No_Pend_Si_Credito_Superado, Emitir_Fra_Por_Empleado, Cuenta_PGC, Fecha_Alta, Direccion2, Telefono2, Fax, Web, Direccion1_Envio, Direccion2_Envio, Codigo_Postal_Envio, Poblacion_Envio, Provincia_Envio, Telefono1_Envio, Telefono2_Envio, Fax_Envio, EMail_Envio, Forma_Envio, Codigo_Agencia_Transporte, Retencion, Porcen_Retencion, Num_Copias_Fra, Importe_Pendiente_Pedidos, Importe_Pendiente_Albaranes, Importe_Pendiente_Facturas, Total_Credito_Disponible, Bloquear_Si_Credito_Superado, Inicio_Cta_IBAN, Nombre_Banco, Direccion_Banco, Poblacion_Banco, Telefono_Banco, EMail_Banco, Representante, Porcen_Comision, Zona, Bloquear_Ventas, Motivo_Bloqueo, Fecha_Inicio_Bloqueo, Fecha_Final_Bloqueo, Una_Fra_Por_Albaran, Minimo_A_Facturar, Fecha_Inicio_Vacaciones1, Fecha_Inicio_Vacaciones2, Fecha_Inicio_Vacaciones3, Fecha_Inicio_Vacaciones4, Fecha_Final_Vacaciones1, Fecha_Final_Vacaciones2, Fecha_Final_Vacaciones3, Fecha_Final_Vacaciones4, Fecha_Vto_Vacaciones1, Fecha_Vto_Vacaciones2, Fecha_Vto_Vacaciones3, Fecha_Vto_Vacaciones4, Dias_Vto_Vacaciones1, Dias_Vto_Vacaciones2, Dias_Vto_Vacaciones3, Dias_Vto_Vacaciones4, En_Vacaciones_No_Pedidos, En_Vacaciones_No_Albaranes, En_Vacaciones_No_Facturas, Responsable_Trazabilidad, Direccion_Trazabilidad, Codigo_Postal_Trazabilidad, Poblacion_Trazabilidad, Telefono1_Trazabilidad, Telefono2_Trazabilidad, EMail_Trazabilidad, Codigo_Iva, Pais, NoEnviar_Documentacion_Email, Persona_QueEfectua_BloqueoVentas, Porcen_Retencion_Comercial, UnaFra_Por_Delegacion, UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion, Tipo_Cliente, Tpv_QueTarifaAplicar, RiesgoEnEmpresaDeCredito, Tipo_Remesa, Aplicar_Tarifa_En_Venta, Albaranes_No_Valorados, Cliente_Modificado, Aplicar_Ofertas_En_TPV, Tarifa_Cliente, Serie_Venta_Tpv, Opcion_Documentos_Tpv, Relaciones_Publicas, ClienteDePago_EnTicketsPendientes, Ruta_Foto, Fecha_Nacimiento, Hombre_Mujer, Recordatorio_Fecha1, Recordatorio_Fecha2, Recordatorio_Fecha3, Recordatorio_Descripcion1, Recordatorio_Descripcion2, Recordatorio_Descripcion3, Recordatorio_Dia1, Recordatorio_Dia2, Recordatorio_Dia3, Recordatorio_DescDia1, Recordatorio_DescDia2, Recordatorio_DescDia3, Recordatorio_DiaMes1, Recordatorio_DiaMes2, Recordatorio_DiaMes3, Recordatorio_DiaMes4, Recordatorio_DiaMes5, Recordatorio_DiaMes6, Recordatorio_DescDiaMes1, Recordatorio_DescDiaMes2, Recordatorio_DescDiaMes3, Ficha_Entrada1, Ficha_Entrada2, Ficha_Entrada3, Ficha_Entrada4, Ficha_Entrada5, Enviar_Email_Publicidad, Puntos_Fusion, Fecha_Fusion, Deshabilitar_Sin_Empleado, Importe_Cobrado_Albaranes, SEPA_BIC, SEPA_Estado_Recibos, SEPA_IBAM_Anterior, SEPA_Cta_Corriente_Anterior, SEPA_Notificar_Cambio_Cuenta, SEPA_Notificar_cambio_Banco, SEPA_Codigo_Mandato, SEPA_Fecha_Mandato, SEPA_Comunicar_Ref_Mandato, SEPA_Codigo_Pais, Codigo_Pulsera, AvisosEnAlbaranes, Codigo_Calle_SDO, Numero_SDO, Codigo_Calle_Envio_SDO, Direccion_Envio_SDO, Numero_Envio_SDO, Codigo_Postal_Envio_SDO, Poblacion_Envio_SDO, Tel_Fijo_Envio_SDO, Tel_Movil_Envio_SDO, Entrega_Cliente_SDO, Nota_Ultimo_Pedido1_SDO, Nota_Ultimo_Pedido2_SDO, Nota_Ultimo_Pedido3_SDO, Nota_Ultimo_Pedido4_SDO, Tipo_Ultimo_Consumo_SDO, Numero_Ultimo_Consumo_SDO, Terminal_Ultimo_Consumo_SDO, Fecha_Ultimo_Consumo_SDO, Importe_Ultimo_Consumo_SDO, Total_Ventas_Mes_SDO, Numero_Ventas_Mes_SDO, Mes_Ventas_SDO, Total_ventas_Anyo_SDO, Numero_Ventas_Anyo_SDO, Anyo_Ventas_SDO, Total_Ventas_SDO, Numero_Ventas_SDO, Serie_Venta_Tpv2, Serie_Venta_Tpv3, Perfil_Plus, Fecha_CaducidadTarjeta, SubTarjeta_Activa, Cliente_Inactivo, Motivo_Cliente_Inactivo, Numero_Identificacion_Local_TarjetasPrepago, TipoDocumento_Cliente, CodigoAlternativoCliente, Serie_Ultimo_Consumo_SDO, CodigoPaisResidencia_Cliente, Nombre_Fiscal_Largo, BloquearCargaTarjetaPrepago_EnVending}
            rowClientesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowClientesRow)
            Return rowClientesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByCodigo(ByVal Codigo As Decimal) As ClientesRow
            Return CType(Me.Rows.Find(New Object() {Codigo}),ClientesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientesDataTable = CType(MyBase.Clone,ClientesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientesDataTable()
        End Function
        
    End Class
    
End Class
