Option Strict Off
Option Explicit On

Namespace DsParamGeneralesTableAdapters
    
    Partial Public Class ParamGeneralesTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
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
            Me._commandCollection(0).CommandText = "SELECT        Codigo, Tipo_Precio_Desglose_Almacen, Abc_Plus, Plus_Dtos, Plus_Empl"& _
                "eados, Departamento_Ventas, Departamentos_Personal, Departamentos_General, Depart"& _
                "amentos_Desglosado, Plus_Venta, Plus_Personal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Plus_General, Plus_Depar_Venta,"& _
                " Plus_Depar_Personal, Plus_Depar_General, Plus_Desglosado, Nombre_Impuesto_Largo,"& _
                " Nombre_Impuesto_Corto, Apuntes_Caja, Tickets_Barra, Tickets_Mesas, Facturas_Alba"& _
                "ranes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Resumen_Total, InfDepar_Ventas, InfDep"& _
                "ar_Personal, InfDepar_General, InfPlus_Venta, InfPlus_Personal, InfPlus_General, "& _
                "InfPlus_Depar_Ventas, InfPlus_Depar_Personal, InfPlus_Depar_General, Horas, Deta"& _
                "lle_Horas, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Articulos_Horas, Seguimiento_Articulo, Anul"& _
                "aciones, Empleados, Resumen_Diario, Total_Ventas, Arqueo_Caja, Abonos, Comisiones"& _
                ", Comisiones_Plus, Traspaso_Hotel, Mesas, Facturas_Pendientes, Invitaciones, Pers"& _
                "onal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Propinas, Invitaciones_Mesas, Menus, FastFood"& _
                ", Tickedts_Agrupados, Descuentos, Resumen_Iva, InfPlus_Empleados, Plus_Descuentos"& _
                ", Tickets_Empleados, InfAbc_Plus, Combinados, Agrupacion_Plus, Packs, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Inf"& _
                "Depar_Desglosado, InfPlus_Desglosados, Dias_Semana, Anulaciones_Mesas, Caja_Por_C"& _
                "onceptos, Albaranes, Caja_Fra_Detallado, Tiempo_Apertura_Mesas_Anterior, Tiempo_C"& _
                "ierre_Mesas, Impresora_Informes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Impresora_Cajon, Informes_Codigo_"& _
                "Desc, Hora_Informes, Impresora_CintaControl, Usar_ParamGeneral_ParamTerminal, Num"& _
                "ero_Cocina, Digitos_Numero_Cocina, Agrupacion1, Agrupacion2, Agrupacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _
                "                 Omitir_Unid_Act_Almacen, Tipo_Control_Stock, Act_Stock_Recibir_Comu"& _
                "nicaciones, Activar_Fidelizacion, Facturas_Rectificativas, Num_Comanda_SDO, Tipo"& _
                "_Oferta_SDO, Tipo_Precio_Oferta, Dto_Oferta, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Aplicar_OfertaSDO_En"& _
                "_Tickets, Usar_DirecTel_En_Comandas_SDO, Al_Cerrar_Dia_Con_Turno, Al_Cerrar_Dia_S"& _
                "in_Turno, Precio_Mitades_Fastfood, Inicio_Cta_Clientes, Digitos_Cta_Clientes, Ini"& _
                "cio_Cta_Proveedores, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Digitos_Cta_Proveedores, Abonos_Documento"& _
                "s, Activar_Trazabilidad, Punto_Verde_En_Compras, Punto_Verde_En_Ventas, PrecioCos"& _
                "teBeneficio_PorArticulo_PorAlmacen, PrecioCosteAlbaCompra_PorArticulo_PorAlmacen,"& _
                " "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Num_Decimales_Precio_Venta, Num_Decimales_Unidade"& _
                "s_Venta, Control_Numeracion_Vales, SerieFacturacion_Por_Defecto, SerieCompras_Por"& _
                "_Defecto, Plu_Entregas_Cta_Encargos, Activar_NumerosDeSerie, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Nume"& _
                "ro_Consumiciones, Tipo_Impresion_Informes, CierreCentralizado_ImpresionDINA4, Cie"& _
                "rreCentralizado_ImpresoraInformes, CierreCentralizado_HoraInformes, CierreCentral"& _
                "izado_ListarInformesPor, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Entradas_RelacionesPublicas, Consumicio"& _
                "nes, Suplementos, Aperturas_Cajon, Proporciones, Margenes, Doc_Empleado_Resumido,"& _
                " Opc_Consumiciones, Visualizar_Coste_EnVenta, Visualizar_Beneficio_EnVenta, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _
                "                 Visualizar_Unidades_EnComprobacionStock, Avisar_Salida_Handy, Con"& _
                "trol_Acceso_Clientes, Plus_Productos_Servicios, Exportar_ComprobacionStock, Deta"& _
                "lle_PlusTyC, Plus_Por_Salones, Num_Plus_por_Salon, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Num"& _
                "_AperturasCajon_Detallado, Num_DiasSemana, TotalVentas, IvaAbonos, Activar_Idioma"& _
                "_Venta_Carta, Descripcion_Idioma1, Descripcion_Idioma2, Descripcion_Idioma3, Des"& _
                "cripcion_Idioma4, Idioma1_Activo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Idioma2_Activo, Idioma3_Ac"& _
                "tivo, Idioma4_Activo, Ruta_Bandera_Idioma1, Ruta_Bandera_Idioma2, Ruta_Bandera_Idioma"& _
                "3, Ruta_Bandera_Idioma4, CajaTerminales, InvitacionesMotivos, Activar_Idiomas_EnD"& _
                "ocumentos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AvisarEnTpv_StockNegativo, InvitacionesMotivosA"& _
                "grupado, Productos_Servicios_Empleados, NoSumarImporteEnCaja_ValesRecibidos, Depa"& _
                "rtamentos_Empleados, InfDepartamentos_Empleados, DiferenciaPrecios, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _
                "                 Opcion_Buscador, Comisiones_Repartidores, Comisiones_Plus_Repartid"& _
                "ores, Activar_Demo_Vending, MultiCajon, NoVerderBonos_SinClienteAsignado, Entrada"& _
                "CiegaAlbaC, PedirFechaEncargosPan, UnificarClientesSDO, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Acti"& _
                "var_Demo_Jalsavelnda, Diseno_Reservas_Hosteleria, EnPlus_HeredarColorDepar, Traspa"& _
                "sos, Traspasos_Mesas, Descripcion_ACuenta, LineasDetalle_CajonAutom, Color_Tecla_"& _
                "Base, Color_Tecla_Texto, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         NoAbrirCaja_SiFechaSiatemaD"& _
                "iferente, EmpleadosCierres, PreguntarEnviarEmail_AlCrearCliente_Pel, DocumentosCo"& _
                "nComprobante, EnSeparacionDeMesas_Tpv, EnDivisionDeMesas_Tpv, ActivarReservas, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _
                "                 Opciones_NumeracionInformes, NumeroReferenciaAnulaciones, Sincroniz"& _
                "acion_NombreMaquinaAgente, Sincronizacion_IPAgenteRemoto, Sincronizacion_PuertoAg"& _
                "enteRemoto, Sincronizacion_IDBaseDatos, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         Sincronizacion_Activar,"& _
                " Sincronizacion_TokenAcceso, Sincronizacion_IntervaloEnvio, Sincronizacion_Interv"& _
                "aloRecepcion, Sincronizacion_DescripcionBD, NumComandaWeblink, ControlFiscalActiv"& _
                "o, NuevaNumeracionInformes, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ABC_PlusDepartamentos, NuevaConfigInf"& _
                "ormes, ImporteMaximoFacturarComanda, NoHacerFacturasGestion_SiFechaSistemaDiferen"& _
                "te, TipoActualizacionAutomaticaDatosRed, TipoActualizacionDocumentosComu, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"        "& _
                "                 ControlFiscalTipo, NIF_EmisorPorDefecto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            ParamGenera"& _
                "les"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsParamGenerales.ParamGeneralesDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As DsParamGenerales.ParamGeneralesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsParamGenerales.ParamGeneralesDataTable = New DsParamGenerales.ParamGeneralesDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsParamGenerales.ParamGeneralesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsParamGenerales) As Integer
            Return Me.Adapter.Update(dataSet, "ParamGenerales")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
