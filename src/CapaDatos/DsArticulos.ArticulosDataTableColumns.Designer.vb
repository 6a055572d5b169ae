Option Strict Off
Option Explicit On

Partial Public Class DsArticulos
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ArticulosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ArticulosRow)
        
        Private columnCodigo As Global.System.Data.DataColumn
        
        Private columnDescripcion As Global.System.Data.DataColumn
        
        Private columnCodFamilia As Global.System.Data.DataColumn
        
        Private columnCodSubfamilia As Global.System.Data.DataColumn
        
        Private columnEs_Inventariable As Global.System.Data.DataColumn
        
        Private columnCod_IVA_Compra As Global.System.Data.DataColumn
        
        Private columnUds_Iniciales As Global.System.Data.DataColumn
        
        Private columnImporte_Inicial As Global.System.Data.DataColumn
        
        Private columnUds_Compra As Global.System.Data.DataColumn
        
        Private columnImporte_Compra As Global.System.Data.DataColumn
        
        Private columnPMC As Global.System.Data.DataColumn
        
        Private columnUPC As Global.System.Data.DataColumn
        
        Private columnProveedor_Por_Defecto As Global.System.Data.DataColumn
        
        Private columnTipo_Envase_Unidad As Global.System.Data.DataColumn
        
        Private columnUds_Por_Caja As Global.System.Data.DataColumn
        
        Private columnPrecio_Por_Caja As Global.System.Data.DataColumn
        
        Private columnEmitir_Etiqueta As Global.System.Data.DataColumn
        
        Private columnDescrip_Etiqueta_1 As Global.System.Data.DataColumn
        
        Private columnDescrip_Etiqueta_2 As Global.System.Data.DataColumn
        
        Private columnDescrip_Etiqueta_3 As Global.System.Data.DataColumn
        
        Private columnProporcion_Ud_Superior As Global.System.Data.DataColumn
        
        Private columnPrecio_Venta_Ud_Superior As Global.System.Data.DataColumn
        
        Private columnEs_Escandallado As Global.System.Data.DataColumn
        
        Private columnEs_Autoescandallado As Global.System.Data.DataColumn
        
        Private columnUds_Escandalladas As Global.System.Data.DataColumn
        
        Private columnTotal_Escandallo_A_PMC As Global.System.Data.DataColumn
        
        Private columnTotal_Escandallo_A_UPC As Global.System.Data.DataColumn
        
        Private columnCambiar_PVP_Entrar_AlbaC As Global.System.Data.DataColumn
        
        Private columnPor_Increm_Precio_1 As Global.System.Data.DataColumn
        
        Private columnPor_Increm_Precio_2 As Global.System.Data.DataColumn
        
        Private columnPor_Increm_Precio_3 As Global.System.Data.DataColumn
        
        Private columnPor_Increm_Precio_4 As Global.System.Data.DataColumn
        
        Private columnPor_Increm_Precio_5 As Global.System.Data.DataColumn
        
        Private columnTipo_Redondeo As Global.System.Data.DataColumn
        
        Private columnMultiplo_Redondeo As Global.System.Data.DataColumn
        
        Private columnNo_Dto_Compra_Calculo_Coste As Global.System.Data.DataColumn
        
        Private columnCambiar_Precio_Si_Result_Mayor_Actual As Global.System.Data.DataColumn
        
        Private columnEs_Coeficientes As Global.System.Data.DataColumn
        
        Private columnCod_Depto_Venta As Global.System.Data.DataColumn
        
        Private columnRuta_Grafico As Global.System.Data.DataColumn
        
        Private columnDescripcion_Abreviada As Global.System.Data.DataColumn
        
        Private columnDescripcion_Ticket As Global.System.Data.DataColumn
        
        Private columnDescripcion_Display As Global.System.Data.DataColumn
        
        Private columnDescripcion_Cocina As Global.System.Data.DataColumn
        
        Private columnDescripcion_Graf_Lin_1 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Graf_Lin_2 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Graf_Lin_3 As Global.System.Data.DataColumn
        
        Private columnColor_Fondo As Global.System.Data.DataColumn
        
        Private columnColor_Letra As Global.System.Data.DataColumn
        
        Private columnCodigo_IVA_Venta As Global.System.Data.DataColumn
        
        Private columnImpresora_Aux As Global.System.Data.DataColumn
        
        Private columnEs_Vendible As Global.System.Data.DataColumn
        
        Private columnEs_Descripcion_Libre As Global.System.Data.DataColumn
        
        Private columnEs_Confirmacion_Precio As Global.System.Data.DataColumn
        
        Private columnEs_Peso As Global.System.Data.DataColumn
        
        Private columnEs_Comisionable As Global.System.Data.DataColumn
        
        Private columnEs_Articulo_Dos_Por_Uno As Global.System.Data.DataColumn
        
        Private columnEs_No_Imprimir_Ticket_Si_Cero As Global.System.Data.DataColumn
        
        Private columnEs_No_Avisar_Si_Precio_O_Uds_Cero As Global.System.Data.DataColumn
        
        Private columnEs_Avisar_Modific_Precio_Peso As Global.System.Data.DataColumn
        
        Private columnPVP1 As Global.System.Data.DataColumn
        
        Private columnPVP2 As Global.System.Data.DataColumn
        
        Private columnPVP3 As Global.System.Data.DataColumn
        
        Private columnPVP4 As Global.System.Data.DataColumn
        
        Private columnPVP5 As Global.System.Data.DataColumn
        
        Private columnPor_Comision1 As Global.System.Data.DataColumn
        
        Private columnPor_Comision2 As Global.System.Data.DataColumn
        
        Private columnPor_Comision3 As Global.System.Data.DataColumn
        
        Private columnPor_Comision4 As Global.System.Data.DataColumn
        
        Private columnPor_Comision5 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_1 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnCantidad_Descontar_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnDescripcion_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP1_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP2_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP3_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP4_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPVP5_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_2 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_3 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_4 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_5 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_6 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_7 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_8 As Global.System.Data.DataColumn
        
        Private columnPLU_Descontar_Proporcion_9 As Global.System.Data.DataColumn
        
        Private columnCodigo_Perfil_Comentario As Global.System.Data.DataColumn
        
        Private columnEs_Combinable As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_3 As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_4 As Global.System.Data.DataColumn
        
        Private columnPrecio_Base_Combinado_5 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_3 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_4 As Global.System.Data.DataColumn
        
        Private columnPrecio_Aux_Combinado_5 As Global.System.Data.DataColumn
        
        Private columnEs_Activar_Siempre_Combinado As Global.System.Data.DataColumn
        
        Private columnObligatoriedad_Combinado As Global.System.Data.DataColumn
        
        Private columnTipo_Asociacion_Combinado As Global.System.Data.DataColumn
        
        Private columnCodigo_Depto_Asoc_Combinado As Global.System.Data.DataColumn
        
        Private columnCodigo_Maxipantalla_Asoc_Combinado As Global.System.Data.DataColumn
        
        Private columnEs_Articulo_Con_Puntos As Global.System.Data.DataColumn
        
        Private columnPuntos_Extra As Global.System.Data.DataColumn
        
        Private columnPuntos_Por_Cada_X_Importe As Global.System.Data.DataColumn
        
        Private columnPuntos_Regalar_Y_Puntos As Global.System.Data.DataColumn
        
        Private columnEs_Articulo_Regalo As Global.System.Data.DataColumn
        
        Private columnPuntos_Necesarios_Articulo_Regalo As Global.System.Data.DataColumn
        
        Private columnEs_Modificado_Etiquetas As Global.System.Data.DataColumn
        
        Private columnEs_PlatoDeMenu As Global.System.Data.DataColumn
        
        Private columnCodigoAsocMenu As Global.System.Data.DataColumn
        
        Private columnCodigoAsocFastFood As Global.System.Data.DataColumn
        
        Private columnDescripcion_Combinado As Global.System.Data.DataColumn
        
        Private columnUltimaFechaUPC As Global.System.Data.DataColumn
        
        Private columnActivarComentAuto As Global.System.Data.DataColumn
        
        Private columnPrecio_Modificable As Global.System.Data.DataColumn
        
        Private columnSDO_Por_Cada_Unidad As Global.System.Data.DataColumn
        
        Private columnSDO_Aplicar_x_Unidades As Global.System.Data.DataColumn
        
        Private columnSDO_Tipo_Aplicar As Global.System.Data.DataColumn
        
        Private columnSDO_Plu_Aplicar As Global.System.Data.DataColumn
        
        Private columnSDO_Depar_Aplicar As Global.System.Data.DataColumn
        
        Private columnSDO_Tipo_Precio_Aplicar As Global.System.Data.DataColumn
        
        Private columnSDO_Desc_Texto_Oferta As Global.System.Data.DataColumn
        
        Private columnTipo_Escandallo As Global.System.Data.DataColumn
        
        Private columnArticulo_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnPerfil_Trazabilidad As Global.System.Data.DataColumn
        
        Private columnCodigo_Marca As Global.System.Data.DataColumn
        
        Private columnCodigo_TipoArticulo As Global.System.Data.DataColumn
        
        Private columnBloqueo_Compras As Global.System.Data.DataColumn
        
        Private columnMotivo_Bloqueo_Compras As Global.System.Data.DataColumn
        
        Private columnBloqueo_Ventas As Global.System.Data.DataColumn
        
        Private columnMotivo_Bloqueo_Ventas As Global.System.Data.DataColumn
        
        Private columnObservaciones_Factur As Global.System.Data.DataColumn
        
        Private columnEs_Articulo_Vendible_TPV As Global.System.Data.DataColumn
        
        Private columnEs_Articulo_Vendible_Gestion As Global.System.Data.DataColumn
        
        Private columnPuntoVerde_Por_Importe_Porcentaje As Global.System.Data.DataColumn
        
        Private columnPuntoVerde_Importe As Global.System.Data.DataColumn
        
        Private columnPuntoVerde_Porcentaje As Global.System.Data.DataColumn
        
        Private columnPuntoVerde_IncluirEnElPrecio As Global.System.Data.DataColumn
        
        Private columnActivar_Coste_Manual_En_Ventas As Global.System.Data.DataColumn
        
        Private columnCoste_Manual As Global.System.Data.DataColumn
        
        Private columnFecha_Inicial_Oferta As Global.System.Data.DataColumn
        
        Private columnFecha_Final_Oferta As Global.System.Data.DataColumn
        
        Private columnTipo_Oferta_Activa As Global.System.Data.DataColumn
        
        Private columnOferta1_Precio As Global.System.Data.DataColumn
        
        Private columnOferta1_Dto As Global.System.Data.DataColumn
        
        Private columnOferta2_Cada_x_Uds As Global.System.Data.DataColumn
        
        Private columnOferta2_x_Uds_Regalo As Global.System.Data.DataColumn
        
        Private columnOferta2_Plu_Regalo As Global.System.Data.DataColumn
        
        Private columnOferta2_Descrip_Regalo As Global.System.Data.DataColumn
        
        Private columnOferta3_Primeras_x_Uds As Global.System.Data.DataColumn
        
        Private columnOferta3_TipoPrecio_Primeras As Global.System.Data.DataColumn
        
        Private columnOferta3_Precio_Primeras As Global.System.Data.DataColumn
        
        Private columnOferta3_Siguientes_x_Uds As Global.System.Data.DataColumn
        
        Private columnOferta3_Precio_Siguientes As Global.System.Data.DataColumn
        
        Private columnOferta4_Cada_x_Uds As Global.System.Data.DataColumn
        
        Private columnOferta4_Precio As Global.System.Data.DataColumn
        
        Private columnTara As Global.System.Data.DataColumn
        
        Private columnArticuloModificado As Global.System.Data.DataColumn
        
        Private columnArticulo_Entrada As Global.System.Data.DataColumn
        
        Private columnAdulto_Menos As Global.System.Data.DataColumn
        
        Private columnTipo_Precio_Consumicion As Global.System.Data.DataColumn
        
        Private columnNumero_Consumiciones_Entrada As Global.System.Data.DataColumn
        
        Private columnArticulo_Apto_Menores As Global.System.Data.DataColumn
        
        Private columnArticulo_Con_Num_Serie As Global.System.Data.DataColumn
        
        Private columnComentario_TipoEntrada1 As Global.System.Data.DataColumn
        
        Private columnComentario_TipoEntrada2 As Global.System.Data.DataColumn
        
        Private columnComentario_TipoEntrada3 As Global.System.Data.DataColumn
        
        Private columnPedir_Relaciones_Publicas As Global.System.Data.DataColumn
        
        Private columnOpcion_Impresion_Entradas As Global.System.Data.DataColumn
        
        Private columnDisenyo_Entradas As Global.System.Data.DataColumn
        
        Private columnOpcion_Impresion_Consumiciones As Global.System.Data.DataColumn
        
        Private columnDisenyo_Consumiciones As Global.System.Data.DataColumn
        
        Private columnNumero_Prendas As Global.System.Data.DataColumn
        
        Private columnEs_Guardarropa As Global.System.Data.DataColumn
        
        Private columnNum_Impresiones_Guardarropa As Global.System.Data.DataColumn
        
        Private columnCodigo_ConfigGuardarropa As Global.System.Data.DataColumn
        
        Private columnCodigoAsocTratamiento As Global.System.Data.DataColumn
        
        Private columnCodigoAsocBono As Global.System.Data.DataColumn
        
        Private columnProducto_Servicio As Global.System.Data.DataColumn
        
        Private columnDescrip_Etiqueta_4 As Global.System.Data.DataColumn
        
        Private columnDescrip_Etiqueta_5 As Global.System.Data.DataColumn
        
        Private columnDescrip_Etiqueta_6 As Global.System.Data.DataColumn
        
        Private columnSumar_Restar_AlFinal As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_1 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_2 As Global.System.Data.DataColumn
        
        Private columnPrecio_Rebajas_3 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_1 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_2 As Global.System.Data.DataColumn
        
        Private columnDto_Rebajas_3 As Global.System.Data.DataColumn
        
        Private columnTemporada As Global.System.Data.DataColumn
        
        Private columnArticulo_ConRebajas As Global.System.Data.DataColumn
        
        Private columnArticulo_TyC As Global.System.Data.DataColumn
        
        Private columnAplicar_Precio_PorTyc As Global.System.Data.DataColumn
        
        Private columnActivar_DefinicionTyC_1 As Global.System.Data.DataColumn
        
        Private columnActivar_DefinicionTyC_2 As Global.System.Data.DataColumn
        
        Private columnActivar_DefinicionTyC_3 As Global.System.Data.DataColumn
        
        Private columnNombre_DefinicionTyC_1 As Global.System.Data.DataColumn
        
        Private columnNombre_DefinicionTyC_2 As Global.System.Data.DataColumn
        
        Private columnNombre_DefinicionTyC_3 As Global.System.Data.DataColumn
        
        Private columnControl_Precios_Albaranes As Global.System.Data.DataColumn
        
        Private columnModelo As Global.System.Data.DataColumn
        
        Private columnLibre1 As Global.System.Data.DataColumn
        
        Private columnLibre2 As Global.System.Data.DataColumn
        
        Private columnLibre3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Desde_x_Uds_1 As Global.System.Data.DataColumn
        
        Private columnOferta5_Hasta_x_Uds_1 As Global.System.Data.DataColumn
        
        Private columnOferta5_Precio_1 As Global.System.Data.DataColumn
        
        Private columnOferta5_Descuento_1 As Global.System.Data.DataColumn
        
        Private columnOferta5_Desde_x_Uds_2 As Global.System.Data.DataColumn
        
        Private columnOferta5_Hasta_x_Uds_2 As Global.System.Data.DataColumn
        
        Private columnOferta5_Precio_2 As Global.System.Data.DataColumn
        
        Private columnOferta5_Descuento_2 As Global.System.Data.DataColumn
        
        Private columnOferta5_Desde_x_Uds_3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Hasta_x_Uds_3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Precio_3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Descuento_3 As Global.System.Data.DataColumn
        
        Private columnOferta5_Desde_x_Uds_4 As Global.System.Data.DataColumn
        
        Private columnOferta5_Hasta_x_Uds_4 As Global.System.Data.DataColumn
        
        Private columnOferta5_Precio_4 As Global.System.Data.DataColumn
        
        Private columnOferta5_Descuento_4 As Global.System.Data.DataColumn
        
        Private columnCodigoAsocSugerencias As Global.System.Data.DataColumn
        
        Private columnArticulo_Inactivo As Global.System.Data.DataColumn
        
        Private columnAnyadir_Incremento_IVA As Global.System.Data.DataColumn
        
        Private columnTrazabilidad_en_TPV As Global.System.Data.DataColumn
        
        Private columnCoeficiente_PrePedidos As Global.System.Data.DataColumn
        
        Private columnTipo_Redondeo_PrePedidos As Global.System.Data.DataColumn
        
        Private columnCodigoAsocPack As Global.System.Data.DataColumn
        
        Private columnCodigoAsocPerfilSuplementos As Global.System.Data.DataColumn
        
        Private columnPrefijo_Texto_Oferta As Global.System.Data.DataColumn
        
        Private columnArticulo_Web As Global.System.Data.DataColumn
        
        Private columnArticuloDestacable_Web As Global.System.Data.DataColumn
        
        Private columnPerfilComentarios_Jalsavelnda As Global.System.Data.DataColumn
        
        Private columnPerfilSuplementos_Jalsavelnda As Global.System.Data.DataColumn
        
        Private columnArticulo_Con_Alergias As Global.System.Data.DataColumn
        
        Private columnDto1 As Global.System.Data.DataColumn
        
        Private columnDto2 As Global.System.Data.DataColumn
        
        Private columnDto3 As Global.System.Data.DataColumn
        
        Private columnDto4 As Global.System.Data.DataColumn
        
        Private columnDto5 As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Proporciones As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Combinados As Global.System.Data.DataColumn
        
        Private columnAplicarDtosDelArticuloEn_Tyc As Global.System.Data.DataColumn
        
        Private columnCuenta_PGC_Ventas As Global.System.Data.DataColumn
        
        Private columnCuenta_PGC_Compras As Global.System.Data.DataColumn
        
        Private columnEs_Modificado_Etiquetas_PrecioDto_1 As Global.System.Data.DataColumn
        
        Private columnEs_Modificado_Etiquetas_PrecioDto_2 As Global.System.Data.DataColumn
        
        Private columnEs_Modificado_Etiquetas_PrecioDto_3 As Global.System.Data.DataColumn
        
        Private columnEs_Modificado_Etiquetas_PrecioDto_4 As Global.System.Data.DataColumn
        
        Private columnEs_Modificado_Etiquetas_PrecioDto_5 As Global.System.Data.DataColumn
        
        Private columnProducto_Outlet As Global.System.Data.DataColumn
        
        Private columnKeyWords As Global.System.Data.DataColumn
        
        Private columnDescAmpliada_Etiquetas As Global.System.Data.DataColumn
        
        Private columnOferta2_Dep_Regalo As Global.System.Data.DataColumn
        
        Private columnDescripcion_Ampliada As Global.System.Data.DataColumn
        
        Private columnDescripcion_Adicional As Global.System.Data.DataColumn
        
        Private columnPerfilComentarios_SyleNex As Global.System.Data.DataColumn
        
        Private columnRutaGrafico_SyleNex As Global.System.Data.DataColumn
        
        Private columnForzarComentarioLibre_SyleNex As Global.System.Data.DataColumn
        
        Private columnNO_VenderComoInvitacion As Global.System.Data.DataColumn
        
        Private columnOferta2_TipoPrecio_Primeras As Global.System.Data.DataColumn
        
        Private columnRegimenIvaForzado As Global.System.Data.DataColumn
        
        Private columnFechaUltimaModificacion As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ArticulosRowChanging As ArticulosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ArticulosRowChanged As ArticulosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ArticulosRowDeleting As ArticulosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event ArticulosRowDeleted As ArticulosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Articulos"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property DescripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property CodSubfamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodSubfamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Es_InventariableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEs_Inventariable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Cod_IVA_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_IVA_Compra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Uds_InicialesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Iniciales
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Inicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Uds_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Compra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Importe_CompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImporte_Compra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PMCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property UPCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Proveedor_Por_DefectoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedor_Por_Defecto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Tipo_Envase_UnidadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo_Envase_Unidad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Uds_Por_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUds_Por_Caja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Precio_Por_CajaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Por_Caja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Emitir_EtiquetaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmitir_Etiqueta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Descrip_Etiqueta_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrip_Etiqueta_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Descrip_Etiqueta_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrip_Etiqueta_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Descrip_Etiqueta_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrip_Etiqueta_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Proporcion_Ud_SuperiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProporcion_Ud_Superior
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Precio_Venta_Ud_SuperiorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio_Venta_Ud_Superior
            End Get
        End Property
        
    End Class
    
End Class
