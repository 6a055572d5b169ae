Option Strict Off
Option Explicit On

Partial Public Class DsPassWords
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PassWordsDataTable
        Inherits Global.System.Data.TypedTableBase(Of PassWordsRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PassWordsRowDeleting As PassWordsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event PassWordsRowDeleted As PassWordsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub AddPassWordsRow(ByVal row As PassWordsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function AddPassWordsRow( _
                    ByVal Usuario As Decimal,  _
                    ByVal PassWord As String,  _
                    ByVal General_AccesoSoloTpv As Boolean,  _
                    ByVal General_AccesoTotal As Boolean,  _
                    ByVal Ficheros_Iva As Boolean,  _
                    ByVal Ficheros_FormasPago As Boolean,  _
                    ByVal Ficheros_Impresoras As Boolean,  _
                    ByVal Ficheros_Locales As Boolean,  _
                    ByVal Ficheros_TiposMoneda As Boolean,  _
                    ByVal Ficheros_Turnos As Boolean,  _
                    ByVal Ficheros_Poblaciones As Boolean,  _
                    ByVal Ficheros_Empleados As Boolean,  _
                    ByVal Ficheros_Salones As Boolean,  _
                    ByVal Ficheros_DisenoSalones As Boolean,  _
                    ByVal Ficheros_Clientes As Boolean,  _
                    ByVal Ficheros_ParamGenerales As Boolean,  _
                    ByVal DepArt_Departamentos As Boolean,  _
                    ByVal DepArt_PerfilComentarios As Boolean,  _
                    ByVal DepArt_Articulos As Boolean,  _
                    ByVal DepArt_PerfilDepArt As Boolean,  _
                    ByVal DepArt_GruposComentarios As Boolean,  _
                    ByVal DepArt_Comentarios As Boolean,  _
                    ByVal DepArt_GruposMenu As Boolean,  _
                    ByVal DepArt_Menus As Boolean,  _
                    ByVal DepArt_FastFood As Boolean,  _
                    ByVal DepArt_MaxiPantallas As Boolean,  _
                    ByVal Tpv_TpvTactil As Boolean,  _
                    ByVal Comunic_Config_Central As Boolean,  _
                    ByVal Comunic_Config_Terminal As Boolean,  _
                    ByVal Comunic_Config_Plantilla As Boolean,  _
                    ByVal Comunic_Envio_Ventas As Boolean,  _
                    ByVal Comunic_Envio_Datos As Boolean,  _
                    ByVal Comunic_Recepcion As Boolean,  _
                    ByVal Comunic_Envio_Prog As Boolean,  _
                    ByVal Comunic_Recepcion_Progra As Boolean,  _
                    ByVal ConfigTPV_ParamTerminal As Boolean,  _
                    ByVal ConfigTPV_EmpleadoTerm As Boolean,  _
                    ByVal ConfigTPV_HoraFeliz As Boolean,  _
                    ByVal ConfigTPV_ImpAuxiliares As Boolean,  _
                    ByVal ConfigTPV_Botonera As Boolean,  _
                    ByVal Stock_Proveedores As Boolean,  _
                    ByVal Stock_Almacenes As Boolean,  _
                    ByVal Stock_MotivosTraspaso As Boolean,  _
                    ByVal Stock_Familias As Boolean,  _
                    ByVal Stock_SubFamilias As Boolean,  _
                    ByVal Stock_Articulos As Boolean,  _
                    ByVal Stock_TraspasoAlmacen As Boolean,  _
                    ByVal Stock_Regularizacion As Boolean,  _
                    ByVal Stock_Fabricacion As Boolean,  _
                    ByVal Stock_ResumenVentas As Boolean,  _
                    ByVal Stock_TraspasoVentas As Boolean,  _
                    ByVal Stock_Pedidos As Boolean,  _
                    ByVal Stock_Albaranes As Boolean,  _
                    ByVal Stock_Facturas As Boolean,  _
                    ByVal Stock_PlantillaPedidos As Boolean,  _
                    ByVal Stock_BorradorTotal As Boolean,  _
                    ByVal Stock_Regenerador As Boolean,  _
                    ByVal Utilidades_Configuracion_Basica As Boolean,  _
                    ByVal Utilidades_Configuracion_Avanzada As Boolean,  _
                    ByVal Utilidades_Conectar_a As Boolean,  _
                    ByVal Utilidades_Conexiones_OffLine As Boolean,  _
                    ByVal Utilidades_TermDefecto As Boolean,  _
                    ByVal Utilidades_DisImpDriver As Boolean,  _
                    ByVal Utilidades_DisImpMatricial As Boolean,  _
                    ByVal Utilidades_ReabrirTurnos As Boolean,  _
                    ByVal Utilidades_Passwords As Boolean,  _
                    ByVal Utilidades_Borradores As Boolean,  _
                    ByVal Utilidades_ParamCC As Boolean,  _
                    ByVal Utilidades_CintaControl As Boolean,  _
                    ByVal Utilidades_CopiasSeguridad As Boolean,  _
                    ByVal Utilidades_ActivarLicencia As Boolean,  _
                    ByVal Utilidades_EnvLocalTaC As Boolean,  _
                    ByVal Utilidades_EnvLocalCaT As Boolean,  _
                    ByVal Factur_Facturacion As Boolean,  _
                    ByVal Factur_ConsultaDocumentos As Boolean,  _
                    ByVal Factur_Listados As Boolean,  _
                    ByVal Utilidades_ConfBalanzas As Boolean,  _
                    ByVal Utilidades_ConfGrabadoras As Boolean,  _
                    ByVal Utilidades_ConfPulseras As Boolean,  _
                    ByVal Utilidades_ConfHuella As Boolean,  _
                    ByVal Utilidades_GrabacionTarjetas As Boolean,  _
                    ByVal Utilidades_Fidelizacion_Puntos As Boolean,  _
                    ByVal Utilidades_Config_Importacion As Boolean,  _
                    ByVal Stock_Desactualizar_Ventas As Boolean,  _
                    ByVal Stock_Tipos_Albaran As Boolean,  _
                    ByVal Stock_Entrada_Inicial As Boolean,  _
                    ByVal Stock_Comprobacion As Boolean,  _
                    ByVal Stock_Inventario As Boolean,  _
                    ByVal Stock_Entrada As Boolean,  _
                    ByVal Stock_Modif_Precios_Fichero As Boolean,  _
                    ByVal Ficheros_TipoEmpleado As Boolean,  _
                    ByVal Utilidades_CP_Entrada_Salida As Boolean,  _
                    ByVal Utilidades_CP_Listados As Boolean,  _
                    ByVal Utilidades_Config_Galvonia As Boolean,  _
                    ByVal Utilidades_ImporExpor_Datos As Boolean,  _
                    ByVal DepArt_Modif_Masiva_Plus As Boolean,  _
                    ByVal DepArt_Modif_Masiva_PerfilesPlus As Boolean,  _
                    ByVal Ficheros_Calles_SDO As Boolean,  _
                    ByVal Ficheros_Repartidores_SDO As Boolean,  _
                    ByVal Ficheros_Zonas_SDO As Boolean,  _
                    ByVal Ficheros_Clientes_SDO As Boolean,  _
                    ByVal Ficheros_Config_SDO As Boolean,  _
                    ByVal Comunic_Envio_Instan As Boolean,  _
                    ByVal Comunic_Recepcion_Instan As Boolean,  _
                    ByVal Comunic_Conectar_a As Boolean,  _
                    ByVal Comunic_Raport_Envio As Boolean,  _
                    ByVal Comunic_Raport_Recepcion As Boolean,  _
                    ByVal Stock_PrePedidos As Boolean,  _
                    ByVal Stock_VisorRapports As Boolean,  _
                    ByVal Utilidades_Config_PDA As Boolean,  _
                    ByVal Utilidades_Config_PGC As Boolean,  _
                    ByVal Utilidades_Traspaso_PGC As Boolean,  _
                    ByVal Utilidades_FusionCortesRed As Boolean,  _
                    ByVal Utilidades_ConfigLabware As Boolean,  _
                    ByVal Stock_PedidosCentral As Boolean,  _
                    ByVal Utilidades_ConectarBdpClassic As Boolean,  _
                    ByVal Utilidades_ActualizarDatosDelCalT As Boolean,  _
                    ByVal DepArt_PerfilPlusGrafico As Boolean,  _
                    ByVal Ficheros_Series As Boolean,  _
                    ByVal Factur_SelecAlba As Boolean,  _
                    ByVal Utilidades_ConfigPossControl As Boolean,  _
                    ByVal Gestion_AgenciasTransporte As Boolean,  _
                    ByVal Gestion_Zonas As Boolean,  _
                    ByVal Gestion_Representantes As Boolean,  _
                    ByVal Gestion_TiposRemesas As Boolean,  _
                    ByVal Gestion_TiposClientes As Boolean,  _
                    ByVal Gestion_MediosCobros As Boolean,  _
                    ByVal Gestion_Tarifas As Boolean,  _
                    ByVal Gestion_TiposArticulos As Boolean,  _
                    ByVal Gestion_Marcas As Boolean,  _
                    ByVal Gestion_Clientes As Boolean,  _
                    ByVal Gestion_Albaranes As Boolean,  _
                    ByVal Gestion_Pedidos As Boolean,  _
                    ByVal Gestion_Facturas As Boolean,  _
                    ByVal Gestion_Presupuestos As Boolean,  _
                    ByVal Gestion_PedidosProgramados As Boolean,  _
                    ByVal Gestion_FacturacionFechas As Boolean,  _
                    ByVal Gestion_FacturacionSeleccion As Boolean,  _
                    ByVal Gestion_Remesas As Boolean,  _
                    ByVal Gestion_Cobros As Boolean,  _
                    ByVal Gestion_CtaCorriente As Boolean,  _
                    ByVal Stock_Trazabilidad As Boolean,  _
                    ByVal Utilidades_NumeracionClientes As Boolean,  _
                    ByVal Gestion_Listados As Boolean,  _
                    ByVal Utilidades_Multiempresa As Boolean,  _
                    ByVal Gestion_EnviosPDF As Boolean,  _
                    ByVal Stock_Etiquetas As Boolean,  _
                    ByVal Comunic_ReenvioDatosGestion As Boolean,  _
                    ByVal DepArt_ModifTarifas As Boolean,  _
                    ByVal Utilidades_PasarelaPago As Boolean,  _
                    ByVal Utilidades_ConfigSMS As Boolean,  _
                    ByVal Utilidades_Segunda_Pantalla As Boolean,  _
                    ByVal Utilidades_ListadosEspeciales As Boolean,  _
                    ByVal Comunic_PlantillaRecepcion As Boolean,  _
                    ByVal Ficheros_RelacionesPublicas As Boolean,  _
                    ByVal Utilidades_ListadosExternos As Boolean,  _
                    ByVal DepArt_ModMasivaOfertas As Boolean,  _
                    ByVal Gestion_ModMasivaClientes As Boolean,  _
                    ByVal Utilidades_CopiasProgramadas As Boolean,  _
                    ByVal Ficheros_ConfigGuardarropa As Boolean,  _
                    ByVal Utilidades_ConfigPuestaACero As Boolean,  _
                    ByVal Ficheros_DefinicionPlanning As Boolean,  _
                    ByVal DepArt_Bonos As Boolean,  _
                    ByVal DepArt_Tratamientos As Boolean,  _
                    ByVal Ficheros_FichaSalud As Boolean,  _
                    ByVal Ficheros_Consulta_Planning As Boolean,  _
                    ByVal Ficheros_Historial As Boolean,  _
                    ByVal Utilidades_Acceso_Clientes As Boolean,  _
                    ByVal Stocks_Num_Series As Boolean,  _
                    ByVal Stocks_Fabricacion_NSeries As Boolean,  _
                    ByVal Utilidades_TeclasTPV As Boolean,  _
                    ByVal DepArt_Temporadas As Boolean,  _
                    ByVal DepArt_DefinicionPlantillas As Boolean,  _
                    ByVal DepArt_ActivarRebajas As Boolean,  _
                    ByVal Factur_ConfigRemesas As Boolean,  _
                    ByVal Factur_Remesas As Boolean,  _
                    ByVal Utilidades_ConfigLectorTarjetas As Boolean,  _
                    ByVal Utilidades_ConfigRecargaMovil As Boolean,  _
                    ByVal Comunic_ConsultaStockOnLine As Boolean,  _
                    ByVal Ficheros_Modistas As Boolean,  _
                    ByVal Stock_ConsultaStockOnLine As Boolean,  _
                    ByVal Stock_VisualizHistComprobacion As Boolean,  _
                    ByVal Stock_ModifMasivaStockMinMax As Boolean,  _
                    ByVal Utilidades_ConfigCajonAut As Boolean,  _
                    ByVal Utilidades_DevuloIVA As Boolean,  _
                    ByVal Utilidades_PerfilListados As Boolean,  _
                    ByVal ConfigTPV_GruposTerminales As Boolean,  _
                    ByVal Utilidades_ConfigAndroid As Boolean,  _
                    ByVal Utilidades_ConfigCartaElectronica As Boolean,  _
                    ByVal DepArt_ArticulosCartaElectronica As Boolean,  _
                    ByVal Stock_CopiarStockMinMax As Boolean,  _
                    ByVal Stock_PlantillaPedCentral As Boolean,  _
                    ByVal DepArt_ComentAbonosAnulaciones As Boolean,  _
                    ByVal DepArt_ConfigPreciosProg As Boolean,  _
                    ByVal Utilidades_Config_Jalterix As Boolean,  _
                    ByVal Utilidades_Config_SegurWifi As Boolean,  _
                    ByVal Utilidades_Config_BalAutoventa As Boolean,  _
                    ByVal Utilidades_ConfigBalEmpaquetado As Boolean,  _
                    ByVal Tpv_Empaquetado As Boolean,  _
                    ByVal Tpv_Autoventa As Boolean,  _
                    ByVal General_AccesoSoloEmpaquetado As Boolean,  _
                    ByVal General_AccesoSoloAutoventa As Boolean,  _
                    ByVal Utilidades_ConfigMensajeria As Boolean,  _
                    ByVal DepArt_Sugerencias As Boolean,  _
                    ByVal DepArt_ArticulosIdiomas As Boolean,  _
                    ByVal Ficheros_Idiomas As Boolean,  _
                    ByVal ConfigTPV_FacturacionPorDepar As Boolean,  _
                    ByVal Factur_ReimpresionFra As Boolean,  _
                    ByVal Utilidades_LineReport As Boolean,  _
                    ByVal Utilidades_ResolucionPantalla As Boolean,  _
                    ByVal DepArt_AvisosCocina As Boolean,  _
                    ByVal DepArt_Packs As Boolean,  _
                    ByVal Utilidades_Config_Vending As Boolean,  _
                    ByVal Utilidades_Est_castaElectronica As Boolean,  _
                    ByVal DepArt_ModManualOfertas As Boolean,  _
                    ByVal DepArt_PerfilSuplementos As Boolean,  _
                    ByVal DepArt_EntradaRapidaPlus As Boolean,  _
                    ByVal DepArt_ModifPreciosPlus As Boolean,  _
                    ByVal DepArt_EntradaRapidaCodAlt As Boolean,  _
                    ByVal DepArt_Alergias As Boolean,  _
                    ByVal Utilidades_ConfigSuTurno As Boolean,  _
                    ByVal Utilidades_ConfigContadorInformes As Boolean,  _
                    ByVal Stock_ActPreciosAlbaranes As Boolean,  _
                    ByVal Utilidades_EnvioSMSAniversarios As Boolean,  _
                    ByVal Utilidades_ConfigJalsavelnda As Boolean,  _
                    ByVal Utilidades_ArrancarPararJalsavelnda As Boolean,  _
                    ByVal Ficheros_ConfigEncargos As Boolean,  _
                    ByVal Utilidades_ConfigNoMasTickets As Boolean,  _
                    ByVal DepArt_Almacenes_Virtuales As Boolean,  _
                    ByVal ConfigTPV_TeclasMacro As Boolean,  _
                    ByVal Utilidades_Config_WinHandy As Boolean,  _
                    ByVal Utilidades_WebLink As Boolean,  _
                    ByVal General_Bloquear_Minimizar As Boolean,  _
                    ByVal Utilidades_ConfigLapsopay As Boolean,  _
                    ByVal ConfigTPV_ColoresTPV As Boolean,  _
                    ByVal DepArt_Perfil_FastFoods As Boolean,  _
                    ByVal ConfigTPV_EnvioInformesPorEmail As Boolean,  _
                    ByVal Stock_InactivadorArticulos As Boolean,  _
                    ByVal Comunic_Visualizador As Boolean,  _
                    ByVal Ficheros_PerfilReservas As Boolean,  _
                    ByVal Ficheros_CalendarioReservas As Boolean,  _
                    ByVal Utilidades_DatosEmpresa_CP As Boolean,  _
                    ByVal Utilidades_MotivosModificacion_CP As Boolean,  _
                    ByVal Conectividad_Sincronizacion As Boolean,  _
                    ByVal DepArt_ModifGraficos As Boolean,  _
                    ByVal Utilidades_ConfigRecever As Boolean,  _
                    ByVal Comunic_Config_Capturador As Boolean,  _
                    ByVal DepArt_ModifOfertasTda As Boolean,  _
                    ByVal Utilidades_ConfigSubscripcion As Boolean,  _
                    ByVal Utilidades_ConfiguracionTicketBAI As Boolean,  _
                    ByVal Utilidades_DocumnetosTicketBAI As Boolean,  _
                    ByVal Utilidades_VisorTicketBAI As Boolean,  _
                    ByVal ConfigTPV_SeriesTpv As Boolean,  _
                    ByVal Utilidades_ConfigSyleNex As Boolean,  _
                    ByVal Utilidades_VisorBorradosBD As Boolean,  _
                    ByVal ConfigTpv_BloqueoAperturaCaja As Boolean,  _
                    ByVal Utilidades_Gstock As Boolean,  _
                    ByVal Utilidades_CoverManager As Boolean,  _
                    ByVal Utilidades_FacturasSustitutivas As Boolean,  _
                    ByVal Utilidades_ConfigWebHooks As Boolean,  _
                    ByVal General_AccesoSoloEntradaSalidas As Boolean,  _
                    ByVal Stock_PagoFacturasCompra As Boolean,  _
                    ByVal Gastos_MediosPagos As Boolean,  _
                    ByVal Gastos_TiposGastos As Boolean,  _
                    ByVal Gastos_Facturas As Boolean,  _
                    ByVal Gastos_Transferencias As Boolean,  _
                    ByVal DepArt_ModifPrecioUNArticulo As Boolean,  _
                    ByVal Gestion_PlantillasRecurrentes As Boolean,  _
                    ByVal Utilidades_ConfigAutoFactura As Boolean,  _
                    ByVal Utilidades_PublicarAutoFactura As Boolean,  _
                    ByVal Utilidades_ProcesarAutoFactura As Boolean,  _
                    ByVal Utilidades_VisorErroresAutoFactura As Boolean,  _
                    ByVal Utilidades_ConfigAdhoc As Boolean) As PassWordsRow
            Dim rowPassWordsRow As PassWordsRow = CType(Me.NewRow,PassWordsRow)
            Dim columnValuesArray() As Object = New Object() {Usuario, PassWord, General_AccesoSoloTpv, General_AccesoTotal, Ficheros_Iva, Ficheros_FormasPago, Ficheros_Impresoras, Ficheros_Locales, Ficheros_TiposMoneda, Ficheros_Turnos, Ficheros_Poblaciones, Ficheros_Empleados, Ficheros_Salones, Ficheros_DisenoSalones, Ficheros_Clientes, Ficheros_ParamGenerales, DepArt_Departamentos, DepArt_PerfilComentarios, DepArt_Articulos, DepArt_PerfilDepArt, DepArt_GruposComentarios, DepArt_Comentarios, DepArt_GruposMenu, DepArt_Menus, DepArt_FastFood, DepArt_MaxiPantallas, Tpv_TpvTactil, Comunic_Config_Central, Comunic_Config_Terminal, Comunic_Config_Plantilla, Comunic_Envio_Ventas, Comunic_Envio_Datos, Comunic_Recepcion, Comunic_Envio_Prog, Comunic_Recepcion_Progra, ConfigTPV_ParamTerminal, ConfigTPV_EmpleadoTerm, ConfigTPV_HoraFeliz, ConfigTPV_ImpAuxiliares, ConfigTPV_Botonera, Stock_Proveedores, Stock_Almacenes, Stock_MotivosTraspaso, Stock_Familias, Stock_SubFamilias, Stock_Articulos, Stock_TraspasoAlmacen, Stock_Regularizacion, Stock_Fabricacion, Stock_ResumenVentas, Stock_TraspasoVentas, Stock_Pedidos, Stock_Albaranes, Stock_Facturas, Stock_PlantillaPedidos, Stock_BorradorTotal, Stock_Regenerador, Utilidades_Configuracion_Basica, Utilidades_Configuracion_Avanzada, Utilidades_Conectar_a, Utilidades_Conexiones_OffLine, Utilidades_TermDefecto, Utilidades_DisImpDriver, Utilidades_DisImpMatricial, Utilidades_ReabrirTurnos, Utilidades_Passwords, Utilidades_Borradores, Utilidades_ParamCC, Utilidades_CintaControl, Utilidades_CopiasSeguridad, Utilidades_ActivarLicencia, Utilidades_EnvLocalTaC, Utilidades_EnvLocalCaT, Factur_Facturacion, Factur_ConsultaDocumentos, Factur_Listados, Utilidades_ConfBalanzas, Utilidades_ConfGrabadoras, Utilidades_ConfPulseras, Utilidades_ConfHuella, Utilidades_GrabacionTarjetas, Utilidades_Fidelizacion_Puntos, Utilidades_Config_Importacion, Stock_Desactualizar_Ventas, Stock_Tipos_Albaran, Stock_Entrada_Inicial, Stock_Comprobacion, Stock_Inventario, Stock_Entrada, Stock_Modif_Precios_Fichero, Ficheros_TipoEmpleado, Utilidades_CP_Entrada_Salida, Utilidades_CP_Listados, Utilidades_Config_Galvonia, Utilidades_ImporExpor_Datos, DepArt_Modif_Masiva_Plus, DepArt_Modif_Masiva_PerfilesPlus, Ficheros_Calles_SDO, Ficheros_Repartidores_SDO, Ficheros_Zonas_SDO, Ficheros_Clientes_SDO, Ficheros_Config_SDO, Comunic_Envio_Instan, Comunic_Recepcion_Instan, Comunic_Conectar_a, Comunic_Raport_Envio, Comunic_Raport_Recepcion, Stock_PrePedidos, Stock_VisorRapports, Utilidades_Config_PDA, Utilidades_Config_PGC, Utilidades_Traspaso_PGC, Utilidades_FusionCortesRed, Utilidades_ConfigLabware, Stock_PedidosCentral, Utilidades_ConectarBdpClassic, Utilidades_ActualizarDatosDelCalT, DepArt_PerfilPlusGrafico, Ficheros_Series, Factur_SelecAlba, Utilidades_ConfigPossControl, Gestion_AgenciasTransporte, Gestion_Zonas, Gestion_Representantes, Gestion_TiposRemesas, Gestion_TiposClientes, Gestion_MediosCobros, Gestion_Tarifas, Gestion_TiposArticulos, Gestion_Marcas, Gestion_Clientes, Gestion_Albaranes, Gestion_Pedidos, Gestion_Facturas, Gestion_Presupuestos, Gestion_PedidosProgramados, Gestion_FacturacionFechas, Gestion_FacturacionSeleccion, Gestion_Remesas, Gestion_Cobros, Gestion_CtaCorriente, Stock_Trazabilidad, Utilidades_NumeracionClientes, Gestion_Listados, Utilidades_Multiempresa, Gestion_EnviosPDF, Stock_Etiquetas, Comunic_ReenvioDatosGestion, DepArt_ModifTarifas, Utilidades_PasarelaPago, Utilidades_ConfigSMS, Utilidades_Segunda_Pantalla, Utilidades_ListadosEspeciales, Comunic_PlantillaRecepcion, Ficheros_RelacionesPublicas, Utilidades_ListadosExternos, DepArt_ModMasivaOfertas, Gestion_ModMasivaClientes, Utilidades_CopiasProgramadas, Ficheros_ConfigGuardarropa, Utilidades_ConfigPuestaACero, Ficheros_DefinicionPlanning, DepArt_Bonos, DepArt_Tratamientos, Ficheros_FichaSalud, Ficheros_Consulta_Planning, Ficheros_Historial, Utilidades_Acceso_Clientes, Stocks_Num_Series, Stocks_Fabricacion_NSeries, Utilidades_TeclasTPV, DepArt_Temporadas, DepArt_DefinicionPlantillas, DepArt_ActivarRebajas, Factur_ConfigRemesas, Factur_Remesas, Utilidades_ConfigLectorTarjetas, Utilidades_ConfigRecargaMovil, Comunic_ConsultaStockOnLine, Ficheros_Modistas, Stock_ConsultaStockOnLine, Stock_VisualizHistComprobacion, Stock_ModifMasivaStockMinMax, Utilidades_ConfigCajonAut, Utilidades_DevuloIVA, Utilidades_PerfilListados, ConfigTPV_GruposTerminales, Utilidades_ConfigAndroid, Utilidades_ConfigCartaElectronica, DepArt_ArticulosCartaElectronica, Stock_CopiarStockMinMax, Stock_PlantillaPedCentral, DepArt_ComentAbonosAnulaciones, DepArt_ConfigPreciosProg, Utilidades_Config_Jalterix, Utilidades_Config_SegurWifi, Utilidades_Config_BalAutoventa, Utilidades_ConfigBalEmpaquetado, Tpv_Empaquetado, Tpv_Autoventa, General_AccesoSoloEmpaquetado, General_AccesoSoloAutoventa, Utilidades_ConfigMensajeria, DepArt_Sugerencias, DepArt_ArticulosIdiomas, Ficheros_Idiomas, ConfigTPV_FacturacionPorDepar, Factur_ReimpresionFra, Utilidades_LineReport, Utilidades_ResolucionPantalla, DepArt_AvisosCocina, DepArt_Packs, Utilidades_Config_Vending, Utilidades_Est_castaElectronica, DepArt_ModManualOfertas, DepArt_PerfilSuplementos, DepArt_EntradaRapidaPlus, DepArt_ModifPreciosPlus, DepArt_EntradaRapidaCodAlt, DepArt_Alergias, Utilidades_ConfigSuTurno, Utilidades_ConfigContadorInformes, Stock_ActPreciosAlbaranes, Utilidades_EnvioSMSAniversarios, Utilidades_ConfigJalsavelnda, Utilidades_ArrancarPararJalsavelnda, Ficheros_ConfigEncargos, Utilidades_ConfigNoMasTickets, DepArt_Almacenes_Virtuales, ConfigTPV_TeclasMacro, Utilidades_Config_WinHandy, Utilidades_WebLink, General_Bloquear_Minimizar, Utilidades_ConfigLapsopay, ConfigTPV_ColoresTPV, DepArt_Perfil_FastFoods, ConfigTPV_EnvioInformesPorEmail, Stock_InactivadorArticulos, Comunic_Visualizador, Ficheros_PerfilReservas, Ficheros_CalendarioReservas, Utilidades_DatosEmpresa_CP, Utilidades_MotivosModificacion_CP, Conectividad_Sincronizacion, DepArt_ModifGraficos, Utilidades_ConfigRecever, Comunic_Config_Capturador, DepArt_ModifOfertasTda, Utilidades_ConfigSubscripcion, Utilidades_ConfiguracionTicketBAI, Utilidades_DocumnetosTicketBAI, Utilidades_VisorTicketBAI, ConfigTPV_SeriesTpv, Utilidades_ConfigSyleNex, Utilidades_VisorBorradosBD, ConfigTpv_BloqueoAperturaCaja, Utilidades_Gstock, Utilidades_CoverManager, Utilidades_FacturasSustitutivas, Utilidades_ConfigWebHooks, General_AccesoSoloEntradaSalidas, Stock_PagoFacturasCompra, Gastos_MediosPagos, Gastos_TiposGastos, Gastos_Facturas, Gastos_Transferencias, DepArt_ModifPrecioUNArticulo, Gestion_PlantillasRecurrentes, Utilidades_ConfigAutoFactura, Utilidades_PublicarAutoFactura, Utilidades_ProcesarAutoFactura, Utilidades_VisorErroresAutoFactura, Utilidades_ConfigAdhoc}
            rowPassWordsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPassWordsRow)
            Return rowPassWordsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByUsuario(ByVal Usuario As Decimal) As PassWordsRow
            Return CType(Me.Rows.Find(New Object() {Usuario}),PassWordsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PassWordsDataTable = CType(MyBase.Clone,PassWordsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PassWordsDataTable()
        End Function
        
    End Class
    
End Class
