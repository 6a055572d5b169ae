Namespace DsClientesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Tpv_ClientesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Tpv_Clientes"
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
            tableMapping.ColumnMappings.Add("Albaranes_No_Valorados", "Albaranes_No_Valorados")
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
            tableMapping.ColumnMappings.Add("Persona_QueEfectua_BloqueoVentas", "Persona_QueEfectua_BloqueoVentas")
            tableMapping.ColumnMappings.Add("Porcen_Retencion_Comercial", "Porcen_Retencion_Comercial")
            tableMapping.ColumnMappings.Add("UnaFra_Por_Delegacion", "UnaFra_Por_Delegacion")
            tableMapping.ColumnMappings.Add("UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion", "UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion")
            tableMapping.ColumnMappings.Add("Tipo_Cliente", "Tipo_Cliente")
            tableMapping.ColumnMappings.Add("Tpv_QueTarifaAplicar", "Tpv_QueTarifaAplicar")
            tableMapping.ColumnMappings.Add("RiesgoEnEmpresaDeCredito", "RiesgoEnEmpresaDeCredito")
            tableMapping.ColumnMappings.Add("Tipo_Remesa", "Tipo_Remesa")
            tableMapping.ColumnMappings.Add("Aplicar_Tarifa_En_Venta", "Aplicar_Tarifa_En_Venta")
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
            tableMapping.ColumnMappings.Add("Codigo_Zona_Envio", "Codigo_Zona_Envio")
            tableMapping.ColumnMappings.Add("Descripcion_Zona_Envio", "Descripcion_Zona_Envio")
            tableMapping.ColumnMappings.Add("Tipo_Oferta_Calle", "Tipo_Oferta_Calle")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Oferta_Calle", "Tipo_Precio_Oferta_Calle")
            tableMapping.ColumnMappings.Add("Dto_Oferta_Calle", "Dto_Oferta_Calle")
            tableMapping.ColumnMappings.Add("Tipo_Oferta_Zona", "Tipo_Oferta_Zona")
            tableMapping.ColumnMappings.Add("Tipo_Precio_Oferta_Zona", "Tipo_Precio_Oferta_Zona")
            tableMapping.ColumnMappings.Add("Dto_Oferta_Zona", "Dto_Oferta_Zona")
            tableMapping.ColumnMappings.Add("Codigo_Zona", "Codigo_Zona")
            tableMapping.ColumnMappings.Add("Serie_Venta_Tpv2", "Serie_Venta_Tpv2")
            tableMapping.ColumnMappings.Add("Serie_Venta_Tpv3", "Serie_Venta_Tpv3")
            tableMapping.ColumnMappings.Add("Perfil_Plus", "Perfil_Plus")
            tableMapping.ColumnMappings.Add("Fecha_CaducidadTarjeta", "Fecha_CaducidadTarjeta")
            tableMapping.ColumnMappings.Add("EnviarDocumentacionPorEmail", "EnviarDocumentacionPorEmail")
            tableMapping.ColumnMappings.Add("TipoDocumento_Cliente", "TipoDocumento_Cliente")
            tableMapping.ColumnMappings.Add("Serie_Ultimo_Consumo_SDO", "Serie_Ultimo_Consumo_SDO")
            tableMapping.ColumnMappings.Add("CodigoPaisResidencia_Cliente", "CodigoPaisResidencia_Cliente")
            tableMapping.ColumnMappings.Add("Nombre_Fiscal_Largo", "Nombre_Fiscal_Largo")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.CapaDatosConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Nombre_Fiscal, Nombre_Comercial, Alias, Direccion, Codigo_Postal, Poblacion, Provincia, Tel_Fijo, Tel_Movil, Nif, E_Mail, Observaciones, Descuento, Cliente_Habitu" &
                "al, Tipo_Precio, Forma_Pago, Recargo_Equiv, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Dia_Pago1, Dia_Pago2, Cuenta_Corriente, Albaranes"& _ 
                "_No_Valorados, Credito, Facturar_Desde_Tpv_Que_Hacer, Terminal_Facturar, Pedir_Cobro_Facturar_Tpv, Imp_Pendiente_Cobrar, Imp_Pendiente_Facturar, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                     Total_Credito_Pendiente, Imp_Max_Credito, Avisar_Credito_Superado, No_Pend_Si_Credito_Superado, Emitir_Fra_Por_Empleado, Cuenta_PGC, Fecha_Alta, Direccion2, "& _ 
                "Telefono2, Fax, Web, Direccion1_Envio, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Direccion2_Envio, Codigo_Postal_Envio, Poblacion_Envi"& _ 
                "o, Provincia_Envio, Telefono1_Envio, Telefono2_Envio, Fax_Envio, EMail_Envio, Forma_Envio, Codigo_Agencia_Transporte, Retencion, Porcen_Retencion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                       Num_Copias_Fra, Importe_Pendiente_Pedidos, Importe_Pendiente_Albaranes, Importe_Pendiente_Facturas, Total_Credito_Disponible, Bloquear_Si_Credito_Superado, Inicio_Cta_IBAN, Nombre_Banco, "& _ 
                "Direccion_Banco, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Poblacion_Banco, Telefono_Banco, EMail_Banco, Representante, Porcen_Comision, Zona, Bloquear_Ventas, Motivo"& _ 
                "_Bloqueo, Fecha_Inicio_Bloqueo, Fecha_Final_Bloqueo, Una_Fra_Por_Albaran, Minimo_A_Facturar, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Fecha_Inicio_Vacaciones1, Fecha_Inicio_Vacaciones2, Fecha_Inicio_Vacaciones3, Fecha_Inicio_Vacaciones4, Fecha_Final_Vacaciones1, Fecha_Final_Vacaciones2, Fecha_Final_Vacaciones3, Fecha_Final_Vacaciones4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                  Fecha_Vto_Vacaciones1, Fecha_Vto_Vacaciones2, Fecha_Vto_Vacaciones3, Fecha_Vto_Vacaciones4, Dias_Vto_Vacaciones1, Dias_Vto_Vacaciones2, Dias_Vto_Vacaciones3, Dias_Vto_Vacaciones4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         En"& _ 
                "_Vacaciones_No_Pedidos, En_Vacaciones_No_Albaranes, En_Vacaciones_No_Facturas, Responsable_Trazabilidad, Direccion_Trazabilidad, Codigo_Postal_Trazabilidad, Poblacion_Trazabilidad, Telefono1_Trazabilidad, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          Telefono2_Trazabilidad, EMail_Trazabilidad, Codigo_Iva, Pais, Persona_QueEfectua_BloqueoVentas, Porcen_Retencion_Comercial, UnaFra_Por_Delegacion, UsarDirecEnviodelegacion_CuandoSeFactura_PorDelegacion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    "& _ 
                "                     Tipo_Cliente, Tpv_QueTarifaAplicar, RiesgoEnEmpresaDeCredito, Tipo_Remesa, Aplicar_Tarifa_En_Venta, Cliente_Modificado, Aplicar_Ofertas_En_TPV, Tarifa_Cliente, Serie_Venta_Tpv, Opcion_Document"& _ 
                "os_Tpv, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Relaciones_Publicas, ClienteDePago_EnTicketsPendientes, Ruta_Foto, Fecha_Nacimiento, Hombre_Mujer, Recordatorio_"& _ 
                "Fecha1, Recordatorio_Fecha2, Recordatorio_Fecha3, Recordatorio_Descripcion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Recordatorio_Descripcion2, Recordatorio_Descripcion3, Recordatorio_Dia1, Recordatorio_Dia2, Recordatorio_Dia3, Recordatorio_DescDia1, Recordatorio_DescDia2, Recordatorio_DescDia3, Recordatorio_DiaMes1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Recordatorio_DiaMes2, Recordatorio_DiaMes3, Recordatorio_DiaMes4, Recordatorio_DiaMes5, Recordatorio_DiaMes6, Recordatorio_DescDiaMes1, Recordatorio_DescDiaMes2, Recordatorio_DescDiaMes3, Ficha_Entrada1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Ficha_Entrada2, Ficha_Entrada3, Ficha_Entrada4, Ficha_Entrada5, Enviar_Email_Publicidad, Puntos_Fusion, Fecha_Fusion, Deshabilitar_Sin_Empleado, Importe_Cobrado_Albaranes, SEPA_BIC, SEPA_Estado_Recibos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      "& _ 
                "   SEPA_IBAM_Anterior, SEPA_Cta_Corriente_Anterior, SEPA_Notificar_Cambio_Cuenta, SEPA_Notificar_cambio_Banco, SEPA_Codigo_Mandato, SEPA_Fecha_Mandato, SEPA_Comunicar_Ref_Mandato, SEPA_Codigo_Pais, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                     "& _ 
                "    Codigo_Pulsera, AvisosEnAlbaranes, Codigo_Calle_SDO, Numero_SDO, Codigo_Calle_Envio_SDO, Direccion_Envio_SDO, Numero_Envio_SDO, Codigo_Postal_Envio_SDO, Poblacion_Envio_SDO, Tel_"& _ 
                "Fijo_Envio_SDO, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Tel_Movil_Envio_SDO, Entrega_Cliente_SDO, Nota_Ultimo_Pedido1_SDO, Nota_Ultimo_Pedido2_SDO, Nota_Ultimo_Pedido3_"& _ 
                "SDO, Nota_Ultimo_Pedido4_SDO, Tipo_Ultimo_Consumo_SDO, Numero_Ultimo_Consumo_SDO, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "Terminal_Ultimo_Consumo_SDO, Fecha_Ultimo_Consumo_SDO, Importe_Ultimo_Consumo_SDO, Total_Ventas_Mes_SDO, Numero_Ventas_Mes_SDO, Mes_Ventas_SDO, Total_ventas_Anyo_SDO, Numero_Ventas_Anyo_SDO, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  Anyo_Ventas_SDO, Total_Ventas_SDO, Numero_Ventas_SDO, Codigo_Zona_Envio, Descripcion_Zona_Envio, Tipo_Oferta_Calle, Tipo_Precio_Oferta_Calle, Dto_Oferta_Calle, Tipo_Oferta_Zona, Tipo_Precio_Oferta_Zona, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  Dto_Oferta_Zona, Codigo_Zona, Serie_Venta_Tpv2, Serie_Venta_Tpv3, Perfil_Plus, Fecha_CaducidadTarjeta, EnviarDocumentacionPorEmail, TipoDocumento_Cliente, Serie_Ultimo_Consumo_SDO, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "          CodigoPaisResidencia_Cliente, Nombre_Fiscal_Largo"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Tpv_Clientes"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsClientes.Tpv_ClientesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsClientes.Tpv_ClientesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsClientes.Tpv_ClientesDataTable = New DsClientes.Tpv_ClientesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
